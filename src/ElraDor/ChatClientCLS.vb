' Connects a Windows Forms client to the SignalR hub "MyChatHUB" to send global and private chat
' messages and to receive messages, the connected-user list, and delivery and read receipts. The
' constructor builds the connection, adds identifying headers and registers every hub callback, so
' Conectar only starts it and Desconectar stops it. Hub callbacks are queued onto the form's UI
' thread with BeginInvoke, and there they write rows into the shared Reportes dataset from
' ReportesBlock.GetInstance and raise events. Sends first check the connection state, then raise a
' cancellable Sending event, tag the message with a new GUID and raise a Sent event.
Imports Microsoft.AspNet.SignalR.Client
Imports ConnectionState = Microsoft.AspNet.SignalR.Client.ConnectionState
Imports ElraDor.Ixvibex.Chat
Imports System.Collections.Concurrent
Imports Singletons

Namespace ElraDor
Public Class ChatClientCLS

	''' <summary>
	''' Created once in the constructor and reused by Conectar and Desconectar; headers and hub
	''' proxies must be set up before Start is called.
	''' </summary>
	Public Property connection As HubConnection
	Public Property myHub As IHubProxy
	''' <summary>
	''' Every hub callback is queued through this form's BeginInvoke, so the form's handle must
	''' exist before the first message arrives.
	''' </summary>
	Private FormHandler As Form
	''' <summary>
	''' Raised for every received message whose priority is anything other than Normal, Oculto
	''' included.
	''' </summary>
	Public Event OnMensajePrioritarioRecibido(Mensaje As String, UID As String, Prioridad As PrioridadMensajeEnum)
	Public Property CommandosAdministrador As New List(Of String)
	Sub New(FormHandler_ As Form)
		FormHandler = FormHandler_
		' This callback replaces the process-wide ServicePointManager setting, so it applies to
		' every HTTPS request in the process and not only to this hub; it accepts a certificate
		' only when there are no policy errors.
		Net.ServicePointManager.ServerCertificateValidationCallback = Function(sender, certificado, cadena, errores) errores = Net.Security.SslPolicyErrors.None
		connection = New HubConnection(AppConfig.GetEndpointAddress())

		DP("CREA HubConnection")
		' The MAC address, IP address and host name are joined with "|", then prefixed and encoded
		' to build the APIKEY header value.
		Dim valores As String = String.Join("|", Modules.GetMACAddress, GetIpAddress, Net.Dns.GetHostName)
		valores = B64Encrypt(P("12345678901234567890ABCDEF") + valores)
		myHub = connection.CreateHubProxy("MyChatHUB")
		DP("CREA HubProxy")
		connection.Headers.Add("APIKEY", H("ME:" & valores))
		connection.Headers.Add("SOFTWARE", Applications.My.ApplicationCodeName)
		connection.Headers.Add("VERSION", Applications.My.ApplicationVersion)

		' Each On call binds a server method name to a handler with the same number and types of
		' arguments; the subscriptions it returns are kept only in locals.
		myHub.On(Of String, String, String, String())("RecibeMensajeGlobal", AddressOf RecibeMensajeGlobal)
		Dim RecibeUsuariosConectado = myHub.On(Of ConcurrentDictionary(Of String, UserData))("RecibeUsuariosConectado", AddressOf Me.RecibeUsuarios)
		Dim RecibeMensajePrivadoF = myHub.On(Of String, String, String, String, String())("RecibeMensajePrivado", AddressOf Me.RecibeMensajePrivado)

		Dim MensajeRecibidoF = myHub.On(Of String)("MensajeRecibido", AddressOf Me.LeeMarcaMensajeRecibido)

		Dim MensajeLeidoF = myHub.On(Of String)("MensajeLeido", AddressOf Me.LeeMarcaMensajeLeido)

		' These three connection events are re-raised directly, without FormHandler.BeginInvoke,
		' so subscribers that touch controls must marshal the call themselves.
		AddHandler connection.Closed, AddressOf OnConClosed
		AddHandler connection.StateChanged, AddressOf OnConStateChanged
		AddHandler connection.Error, AddressOf Me.OnConError

		DP("CREA ChatClientCLS ACABADO")
	End Sub
	Private Sub OnConClosed()
		RaiseEvent OnConClosedEvent()
	End Sub
	Public Event OnConClosedEvent()
	Private Sub OnConStateChanged(obj As StateChange)
		RaiseEvent OnConStateChangedEvent(obj)
	End Sub
	Public Event OnConStateChangedEvent(obj As StateChange)
	Public Sub Desconectar()
		If connection IsNot Nothing Then
			' Any connection that is not already disconnected is stopped, including one that is
			' still connecting or reconnecting.
			If connection.State <> ConnectionState.Disconnected Then
				connection.Stop()
			End If
		End If
	End Sub
	Public Event OnConConnected()
	Public Event OnConConnecting()
	Public Sub Conectar()
		Try
			RaiseEvent OnConConnecting()
			' Start returns a Task that is not waited on. OnConConnected fires on the UI thread
			' once the start completes, and handshake failures arrive through the Error and
			' StateChanged handlers instead of this Catch.
			connection.Start().ContinueWith(AddressOf OnStartCompleted)
		Catch ex As Exception
			DPCatchEXC(ex)
			RaiseEvent OnErrorEvent("Conectar", ex)
			DPit()
		End Try
	End Sub
	''' <summary>
	''' Only a start that ran to completion raises OnConConnected; a faulted or cancelled start
	''' raises nothing here.
	''' </summary>
	Private Sub OnStartCompleted(t As Task)
		If t.Status = TaskStatus.RanToCompletion Then
			FormHandler.BeginInvoke(New Action(Sub() RaiseEvent OnConConnected()))
		End If
	End Sub

	''' <summary>
	''' The receive handlers compare these values only against Normal; the numeric value travels as
	''' the second element of Valores.
	''' </summary>
	Public Enum PrioridadMensajeEnum
		Oculto = 0
		Normal = 1
		Informativo = 500
		Urgente = 1000
	End Enum
	Public Event OnErrorEvent(Lugar As String, ex As Exception)

	Private Sub OnConError(obj As Exception)

		RaiseEvent OnErrorEvent("ConnectionError", obj)
	End Sub
	Public Event OnMensajeGlobalSending(ByRef Cancelar As Boolean)
	Public Event OnMensajeGlobalSent(Mensaje As String, UID As String)
	Public Sub EnviarMensajeGlobal(Mensaje As String, PrioridadMsg As PrioridadMensajeEnum)
		Try
			If connection.State <> ConnectionState.Connected Then
				RaiseEvent OnErrorEvent("EnviarMensajePrivado", New Exception("No hay conexión."))
				Exit Sub
			End If

			' The empty first slot becomes the Valores column on the receiving side, and the
			' second slot is read back as the priority.
			Dim Valores = {"", PrioridadMsg}

			Dim cancelar As Boolean = False
			RaiseEvent OnMensajeGlobalSending(cancelar)
			If cancelar Then Exit Sub
			' A new GUID for each message is passed out through the Sent event so that the caller
			' can match it to later rows and receipts.
			Dim UID = System.Guid.NewGuid.ToString()
			' The Task from Invoke is not awaited, so a failure on the server never reaches this
			' Catch, and OnMensajeGlobalSent fires as soon as the call is issued.
			myHub.Invoke("mensajeGlobal", Mensaje, UID, Valores)
			RaiseEvent OnMensajeGlobalSent(Mensaje, UID)
		Catch ex As Exception
			DPCatchEXC(ex)
			RaiseEvent OnErrorEvent("mensajeGlobal(BUG)", ex)
			DPit()

		End Try
	End Sub

	Public Event OnMensajeGlobalArrived(ds As DataSet)
	''' <summary>
	''' Runs on the UI thread, adds a row to the shared Mensajes table and hands the whole Reportes
	''' dataset to subscribers.
	''' </summary>
	Sub RecibeMensajeGlobal_EndInvoke(DeIDUser As String, Mensaje As String, UID As String, Valores() As String)

		Dim R As Reportes = ReportesBlock.GetInstance
		Dim DBRow As DataRow = R.Mensajes.NewRow

		DBRow.Item("UserSource") = DeIDUser
		DBRow.Item("Fecha") = TICK()
		DBRow.Item("Message") = Mensaje
		DBRow.Item("Tipo") = "MensajeGlobal"
		DBRow.Item("UID") = UID
		DBRow.Item("Valores") = Valores(0)


		R.Mensajes.Rows.Add(DBRow)

		RaiseEvent OnMensajeGlobalArrived(R)

		' The string priority is converted to the enum: "1000" gives Urgente and raises the
		' priority event, while "1" gives Normal and raises nothing. A Valores array with fewer
		' than two elements throws here, after the row has already been added.
		Dim PrioridadMsg As PrioridadMensajeEnum = Valores(1)
		If PrioridadMsg <> PrioridadMensajeEnum.Normal Then
			RaiseEvent OnMensajePrioritarioRecibido(Mensaje, UID, PrioridadMsg)
		End If

	End Sub

	Sub RecibeMensajeGlobal(DeIDUser As String, Mensaje As String, UID As String, Valores() As String)
		' BeginInvoke returns at once; the object array must match the delegate's parameters in
		' order and count.
		FormHandler.BeginInvoke(New WriteMessage_Delegate(AddressOf RecibeMensajeGlobal_EndInvoke), New Object() _
														 {DeIDUser, Mensaje, UID, Valores})
	End Sub
	Public Event OnUsuariosChanged(ds As DataSet)
	Sub RecibeUsuarios_End(Usuarios As ConcurrentDictionary(Of String, UserData))
		Dim R As Reportes = ReportesBlock.GetInstance

		' Each list received replaces the rows from earlier lists.
		R.Usuarios.Clear()
		' Key order in a ConcurrentDictionary is not guaranteed, so row order can differ from one
		' list to the next.
		For Each UserID As String In Usuarios.Keys
			Dim selUser As UserData = Usuarios.Item(UserID)
			Dim DBRow As DataRow = R.Usuarios.NewRow

			DBRow.Item("UserID") = selUser.UserID
			DBRow.Item("Username") = selUser.Username
			DBRow.Item("Nombres") = selUser.Nombres
			DBRow.Item("Prefijo") = selUser.Prefijo
			DBRow.Item("Numero") = selUser.Numero
			DBRow.Item("Email") = selUser.Email
			DBRow.Item("Celular") = selUser.Celular

			R.Usuarios.Rows.Add(DBRow)
		Next

		RaiseEvent OnUsuariosChanged(R)

	End Sub
	Sub RecibeUsuarios(Usuarios As ConcurrentDictionary(Of String, UserData))
		FormHandler.BeginInvoke(New RecibeUsuarios_Delegate(AddressOf RecibeUsuarios_End), New Object() _
														 {Usuarios})
	End Sub

	Public Event OnMensajePrivadoSending(ByRef Cancelar As Boolean)
	Public Event OnMensajePrivadoSent(ParaIDUser As String, Mensaje As String, UID As String)
	Public Sub EnviarMensajePrivado(ParaIDUser As String, Mensaje As String, PrioridadMsg As PrioridadMensajeEnum)
		Try
			If connection.State <> ConnectionState.Connected Then
				RaiseEvent OnErrorEvent("EnviarMensajePrivado", New Exception("No hay conexión."))
				Exit Sub
			End If

			Dim cancelar As Boolean = False
			RaiseEvent OnMensajePrivadoSending(cancelar)
			' Cancellation is checked before the priority array and the UID are built, so a
			' cancelled send produces no UID and no Sent event.
			If cancelar Then Exit Sub
			Dim Valores = {"", PrioridadMsg}
			Dim UID = System.Guid.NewGuid.ToString()
			myHub.Invoke("mensajePrivado", ParaIDUser, Mensaje, UID, Valores)
			RaiseEvent OnMensajePrivadoSent(ParaIDUser, Mensaje, UID)
		Catch ex As Exception
			DPCatchEXC(ex)
			RaiseEvent OnErrorEvent("EnviarMensajePrivado", ex)
			DPit()
		End Try
	End Sub
	Public Event OnMensajePrivadoArrived(DeUserID As String, ParaUserID As String, ds As DataSet)
	''' <summary>
	''' Runs on the UI thread: it stores the row, reports delivery to the hub, and only then raises
	''' the arrival event and, when needed, the priority event.
	''' </summary>
	Public Sub WriteMessagePrivado(DeUserID As String, ParaUserID As String, Mensaje As String, UID As String, Valores() As String)

		Dim R As Reportes = ReportesBlock.GetInstance
		Dim DBRow As DataRow = R.Mensajes.NewRow
		DBRow.Item("UserSource") = DeUserID
		DBRow.Item("UserDest") = ParaUserID
		DBRow.Item("Fecha") = TICK()
		DBRow.Item("Message") = Mensaje
		DBRow.Item("Tipo") = "MensajePrivado"
		DBRow.Item("UID") = UID
		DBRow.Item("Valores") = Valores(0)

		R.Mensajes.Rows.Add(DBRow)
		' The Task from this Invoke is discarded, so a failed delivery report goes unnoticed and
		' the row stays added.
		MarcaMensajePrivadoRecibido(DeUserID, ParaUserID, UID)

		RaiseEvent OnMensajePrivadoArrived(DeUserID, ParaUserID, R)
		Dim PrioridadMsg As PrioridadMensajeEnum = Valores(1)
		If PrioridadMsg <> PrioridadMensajeEnum.Normal Then
			RaiseEvent OnMensajePrioritarioRecibido(Mensaje, UID, PrioridadMsg)
		End If

	End Sub

	''' <summary>
	''' These typed delegates let BeginInvoke receive argument arrays that match each handler's
	''' signature.
	''' </summary>
	Public Delegate Sub MarcaMensajePrivadoRecibido_Delegate(UID As String)
	Public Delegate Sub WriteMessagePrivado_Delegate(DeUserID As String, ParaUserID As String, Mensaje As String, UID As String, Valores() As String)
	Public Delegate Sub WriteMessage_Delegate(DeIDUser As String, Mensaje As String, UID As String, Valores() As String)
	Public Delegate Sub RecibeUsuarios_Delegate(Usuarios As ConcurrentDictionary(Of String, UserData))

	Sub RecibeMensajePrivado(DeUserID As String, ParaUserID As String, Mensaje As String, UID As String, Valores() As String)

		FormHandler.BeginInvoke(New WriteMessagePrivado_Delegate(AddressOf WriteMessagePrivado), New Object() _
																			 {DeUserID, ParaUserID, Mensaje, UID, Valores})

	End Sub
	Private Sub MarcaMensajePrivadoRecibido(DeUserID As String, ParaUserID As String, UID As String)
		myHub.Invoke("MensajeRecibido", DeUserID, ParaUserID, UID)
	End Sub
	''' <summary>
	''' Hub callback for a delivery receipt; only the UID is passed on to the UI thread.
	''' </summary>
	Private Sub LeeMarcaMensajeRecibido(UID As String)
		FormHandler.BeginInvoke(New MarcaMensajePrivadoRecibido_Delegate(AddressOf LeeMarcaMensajeRecibidoEndInvoke), New Object() {UID})
	End Sub
	Public Event OnMensajePrivadoRecibido(UID As String)


	Public Sub LeeMarcaMensajeRecibidoEndInvoke(UID As String)
		RaiseEvent OnMensajePrivadoRecibido(UID)
	End Sub

	''' <summary>
	''' Must be called by the user of this class when a message is read; unlike the send methods it
	''' does not check the connection state, and the Task kept in T is never awaited.
	''' </summary>
	Public Sub MarcaMensajePrivadoLeido(DeUserID As String, ParaUserID As String, UID As String)
		Dim T As Task = myHub.Invoke("MensajeLeido", DeUserID, ParaUserID, UID)
	End Sub
	Public Delegate Sub MarcaMensajePrivadoLeido_Delegate(UID As String)

	''' <summary>
	''' Read receipts come back by the same route as delivery receipts, from the hub callback
	''' through BeginInvoke to a UI-thread event.
	''' </summary>
	Private Sub LeeMarcaMensajeLeido(UID As String)
		FormHandler.BeginInvoke(New MarcaMensajePrivadoLeido_Delegate(AddressOf LeeMarcaMensajeLeidoEndInvoke), New Object() {UID})
	End Sub

	Public Event OnMensajePrivadoLeido(UID As String)


	Public Sub LeeMarcaMensajeLeidoEndInvoke(UID As String)
		RaiseEvent OnMensajePrivadoLeido(UID)
	End Sub

End Class
End Namespace
