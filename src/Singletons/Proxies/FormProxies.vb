' One-line helpers that the screens call to reach their own controls and data and to set one
' property of them. Each forwards one plain member access, late bound because the screens and the
' DevExpress stand-in hand them in as their own types. Which member each ScreenMembers reader
' reads is not known: each reads the screen's member that the setter it feeds and the screen's
' fields fit.
Imports System.Reflection

Namespace Singletons
    ' --- setters on a control, an item or an options object -------------------------------------
    Friend NotInheritable Class Captions
        ''' <summary>
        ''' Every member access in this file except FormMember's is late bound. The call resolves at
        ''' run time on the object's actual type and matches the member name without regard to case.
        ''' It throws a MissingMemberException when the object has no public member of that name.
        ''' SetCaption writes Caption, and SetText writes Text.
        ''' </summary>
        Friend Shared Sub SetCaption(ByVal item As Object, ByVal value As String)
            item.Caption = value
        End Sub

        Friend Shared Sub SetText(ByVal control As Object, ByVal value As String)
            control.Text = value
        End Sub
    End Class

    Friend NotInheritable Class EditValues
        ''' <summary>
        ''' Writes the value as an Object, so the editor's own type decides how it is converted or
        ''' shown.
        ''' </summary>
        Friend Shared Sub SetEditValue(ByVal editor As Object, ByVal value As Object)
            editor.EditValue = value
        End Sub

        ''' <summary>
        ''' Returns the editor's current value as an Object; the caller converts it to the type it
        ''' needs.
        ''' </summary>
        Friend Shared Function GetEditValue(ByVal editor As Object) As Object
            Return editor.EditValue
        End Function
    End Class

    Friend NotInheritable Class EnabledStateSetter
        ''' <summary>
        ''' A disabled control stays on screen but takes no input.
        ''' </summary>
        Friend Shared Sub SetEnabled(ByVal control As Object, ByVal value As Boolean)
            control.Enabled = value
        End Sub
    End Class

    Friend NotInheritable Class GridFlagSetter
        ''' <summary>
        ''' Sets Enabled exactly as EnabledStateSetter.SetEnabled does.
        ''' </summary>
        Friend Shared Sub Apply(ByVal control As Object, ByVal value As Boolean)
            control.Enabled = value
        End Sub
    End Class

    Friend NotInheritable Class LoggerOptions
        ''' <summary>
        ''' The member is spelled LogOnlyIFAdmin here; late binding ignores case, so a member
        ''' spelled LogOnlyIfAdmin also matches.
        ''' </summary>
        Friend Shared Sub SetLogOnlyIfAdmin(ByVal logger As Object, ByVal value As Boolean)
            logger.LogOnlyIFAdmin = value
        End Sub
    End Class

    Friend NotInheritable Class VisibilitySetter
        Friend Shared Sub SetVisible(ByVal target As Object, ByVal value As Boolean)
            target.Visible = value
        End Sub

        ''' <summary>
        ''' Visibility is passed as Object so that a value of the item's own enum type can be handed
        ''' through; SetVisible covers the plain Boolean Visible.
        ''' </summary>
        Friend Shared Sub SetVisibility(ByVal item As Object, ByVal value As Object)
            item.Visibility = value
        End Sub
    End Class

    Friend NotInheritable Class GridOptions
        ''' <summary>
        ''' Each getter returns an options object of the view or the column, itself late bound. The
        ''' setters below take such an options object, not the view or the column, so one change is
        ''' a getter call followed by a setter call.
        ''' </summary>
        Friend Shared Function GetOptionsBehavior(ByVal view As Object) As Object
            Return view.OptionsBehavior
        End Function

        Friend Shared Sub SetEditable(ByVal options As Object, ByVal value As Boolean)
            options.Editable = value
        End Sub

        Friend Shared Function GetOptionsView(ByVal view As Object) As Object
            Return view.OptionsView
        End Function

        ''' <summary>
        ''' The position is passed as Object so that a value of the grid's own enum type fits.
        ''' </summary>
        Friend Shared Sub SetNewItemRowPosition(ByVal options As Object, ByVal value As Object)
            options.NewItemRowPosition = value
        End Sub

        Friend Shared Function GetOptionsColumn(ByVal column As Object) As Object
            Return column.OptionsColumn
        End Function

        Friend Shared Sub SetAllowEdit(ByVal options As Object, ByVal value As Boolean)
            options.AllowEdit = value
        End Sub
    End Class

    ' --- members of a data set --------------------------------------------------------------------
    Friend NotInheritable Class TableAccessor
        ''' <summary>
        ''' Each accessor reads a typed data set's table property by its name. The result is
        ''' converted to DataTable on return, so a member that is not a table throws an
        ''' InvalidCastException.
        ''' </summary>
        Friend Shared Function GetDocumentsTable(ByVal dataSet As Object) As DataTable
            Return dataSet.Documentos
        End Function

        Friend Shared Function GetDetailsTable(ByVal dataSet As Object) As DataTable
            Return dataSet.DetalleCompras
        End Function

        Friend Shared Function GetNominaInfoTable(ByVal dataSet As Object) As DataTable
            Return dataSet.RRHH_NominaInfo
        End Function

        Friend Shared Function GetNominaPrestacionesTable(ByVal dataSet As Object) As DataTable
            Return dataSet.RRHH_NominaPrestaciones
        End Function

        Friend Shared Function GetProductosTable(ByVal dataSet As Object) As DataTable
            Return dataSet.Productos
        End Function

        Friend Shared Function GetClientesTable(ByVal dataSet As Object) As DataTable
            Return dataSet.Clientes
        End Function
    End Class

    ' --- members of a screen ----------------------------------------------------------------------
    Friend NotInheritable Class FormMember
        ''' <summary>
        ''' Reads a member of a screen by name. The designer declares its controls Friend WithEvents,
        ''' which late binding cannot reach, so the member is read through reflection.
        ''' </summary>
        Friend Shared Function Read(ByVal owner As Object, ByVal name As String) As Object
            ' IgnoreCase lets "gridcontrol1" find GridControl1. NonPublic together with Instance
            ' reaches the Friend and Private members that late binding skips.
            Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase
            Dim member As PropertyInfo = owner.GetType().GetProperty(name, flags)
            ' A property of that name wins over a field of the same name.
            If member IsNot Nothing Then Return member.GetValue(owner, Nothing)
            ' When the type has neither a property nor a field of that name, GetField returns
            ' Nothing and this line throws a NullReferenceException rather than a missing-member
            ' error.
            Return owner.GetType().GetField(name, flags).GetValue(owner)
        End Function
    End Class

    ''' <summary>
    ''' Each reader hands a fixed name to FormMember.Read, so a control renamed on a screen makes
    ''' its reader fail with the NullReferenceException that FormMember.Read throws.
    ''' </summary>
    Friend NotInheritable Class ScreenMembers
        Friend Shared Function GetSYSAVIA(ByVal form As Object) As Object
            Return FormMember.Read(form, "SYSAVIA")
        End Function

        Friend Shared Function GetSYSAVIA_RRHH(ByVal form As Object) As Object
            Return FormMember.Read(form, "SYSAVIA_RRHH")
        End Function

        Friend Shared Function GetNumSucLookUpEdit(ByVal form As Object) As Object
            Return FormMember.Read(form, "NumSucLookUpEdit")
        End Function

        Friend Shared Function GetTipoMovimientoLookUpEdit(ByVal form As Object) As Object
            Return FormMember.Read(form, "TipoMovimientoLookUpEdit")
        End Function

        Friend Shared Function GetAlmacenLookUpEdit(ByVal form As Object) As Object
            Return FormMember.Read(form, "AlmacenLookUpEdit")
        End Function

        Friend Shared Function GetGridControl1(ByVal form As Object) As Object
            Return FormMember.Read(form, "GridControl1")
        End Function

        Friend Shared Function GetDataLayoutControl1(ByVal form As Object) As Object
            Return FormMember.Read(form, "DataLayoutControl1")
        End Function

        Friend Shared Function GetGridView1(ByVal form As Object) As Object
            Return FormMember.Read(form, "GridView1")
        End Function

        Friend Shared Function GetRibbonControl(ByVal form As Object) As Object
            Return FormMember.Read(form, "RibbonControl")
        End Function

        Friend Shared Function GetPanelControl1(ByVal form As Object) As Object
            Return FormMember.Read(form, "PanelControl1")
        End Function

        Friend Shared Function GetColMostrarEstadoFinanciero(ByVal form As Object) As Object
            Return FormMember.Read(form, "colMostrarEstadoFinanciero")
        End Function

        Friend Shared Function GetColCantidad(ByVal form As Object) As Object
            Return FormMember.Read(form, "colCantidad")
        End Function

        Friend Shared Function GetColPrecioVenta(ByVal form As Object) As Object
            Return FormMember.Read(form, "colPrecioVenta")
        End Function

        Friend Shared Function GetColPrecioCosto(ByVal form As Object) As Object
            Return FormMember.Read(form, "colPrecioCosto")
        End Function

        Friend Shared Function GetBarStaticItem1(ByVal form As Object) As Object
            Return FormMember.Read(form, "BarStaticItem1")
        End Function

        Friend Shared Function GetBarStaticItem2(ByVal form As Object) As Object
            Return FormMember.Read(form, "BarStaticItem2")
        End Function

        Friend Shared Function GetBarSubItem1(ByVal form As Object) As Object
            Return FormMember.Read(form, "BarSubItem1")
        End Function

        Friend Shared Function GetBarSubItem2(ByVal form As Object) As Object
            Return FormMember.Read(form, "BarSubItem2")
        End Function

        Friend Shared Function GetBarEditItem4(ByVal form As Object) As Object
            Return FormMember.Read(form, "BarEditItem4")
        End Function

        Friend Shared Function GetSubTotalLbl(ByVal form As Object) As Object
            Return FormMember.Read(form, "SubTotalLbl")
        End Function

        Friend Shared Function GetImporteLbl(ByVal form As Object) As Object
            Return FormMember.Read(form, "ImporteLbl")
        End Function

        Friend Shared Function GetDescuentoLbl(ByVal form As Object) As Object
            Return FormMember.Read(form, "DescuentoLbl")
        End Function

        Friend Shared Function GetStatus(ByVal form As Object) As Object
            Return FormMember.Read(form, "Status")
        End Function

        Friend Shared Function GetStatusA(ByVal form As Object) As DevExpress.XtraBars.BarEditItem
            ' CType throws an InvalidCastException when StatusA holds anything other than a
            ' BarEditItem; a member holding Nothing comes back as Nothing.
            Return CType(FormMember.Read(form, "StatusA"), DevExpress.XtraBars.BarEditItem)
        End Function

        Friend Shared Function GetDocumentTypeLabel(ByVal form As Object) As Object
            Return FormMember.Read(form, "documentTypeLabel")
        End Function

        Friend Shared Function GetInformacionDocumentoPanel(ByVal form As Object) As Object
            Return FormMember.Read(form, "InformacionDocumentoPanel")
        End Function

        Friend Shared Function GetGroupControl1(ByVal form As Object) As Object
            Return FormMember.Read(form, "GroupControl1")
        End Function

        Friend Shared Function GetLabelControl1(ByVal form As Object) As Object
            Return FormMember.Read(form, "LabelControl1")
        End Function

        Friend Shared Function GetTextEdit1(ByVal form As Object) As Object
            Return FormMember.Read(form, "TextEdit1")
        End Function

        Friend Shared Function GetDockPanel1(ByVal form As Object) As Object
            Return FormMember.Read(form, "DockPanel1")
        End Function

        Friend Shared Function GetEjercicioEdit(ByVal form As Object) As Object
            Return FormMember.Read(form, "EjercicioEdit")
        End Function

        Friend Shared Function GetCategoria1TextEdit(ByVal form As Object) As Object
            Return FormMember.Read(form, "Categoria1TextEdit")
        End Function

        Friend Shared Function GetIDCheque(ByVal form As Object) As Integer
            ' The Object value read is converted to Integer on return. Nothing gives 0, a string
            ' such as "12" gives 12, and text that is not a number throws an InvalidCastException.
            Return FormMember.Read(form, "_IDCheque")
        End Function

        Friend Shared Function GetLastNumSuc(ByVal form As Object) As Integer
            ' Applies the same conversion as GetIDCheque, to the member _LastNumSuc.
            Return FormMember.Read(form, "_LastNumSuc")
        End Function
    End Class

    Friend NotInheritable Class ReportTools
        Friend Shared Function GetPrintingSystem(ByVal tool As Object) As Object
            Return tool.PrintingSystem
        End Function
    End Class

    Friend NotInheritable Class PropertyAccessor
        Friend Shared Function GetValue(ByVal layout As Object) As String
            ' Reads NombreTabla, the member that ScreenSettings.SetNombreTabla writes, and
            ' converts it to String on return.
            Return layout.NombreTabla
        End Function
    End Class

    ' --- properties of a screen or class set from its constructor --------------------------------
    Friend NotInheritable Class FormCaptionSetter
        Friend Shared Sub Apply(ByVal form As Object, ByVal value As Integer)
            ' Writes the value to the screen's IDGuia.
            form.IDGuia = value
        End Sub
    End Class

    Friend NotInheritable Class ScreenSettings
        ''' <summary>
        ''' Unlike FormMember.Read, these setters go through late binding, which reaches only public
        ''' members. So _NumSuc, _RFCProveedor, _ImporteTotal, _Concepto and _OnLoadFuncion must be
        ''' public on the screen, or the call throws a MissingMemberException.
        ''' </summary>
        Friend Shared Sub SetTipoMovimiento(ByVal form As Object, ByVal value As Integer)
            form.TipoMovimiento = value
        End Sub

        Friend Shared Sub SetIDEvento(ByVal form As Object, ByVal value As Integer)
            form.IDEvento = value
        End Sub

        Friend Shared Sub SetIDNomina(ByVal form As Object, ByVal value As Integer)
            form.IDNomina = value
        End Sub

        Friend Shared Sub SetIDCorte(ByVal form As Object, ByVal value As Integer)
            form.IDCorte = value
        End Sub

        Friend Shared Sub SetIDCliente(ByVal form As Object, ByVal value As Integer)
            form.IDCliente = value
        End Sub

        Friend Shared Sub SetIDProducto_IMP_Hospedaje(ByVal form As Object, ByVal value As String)
            form.IDProducto_IMP_Hospedaje = value
        End Sub

        Friend Shared Sub SetNumSuc(ByVal form As Object, ByVal value As String)
            form._NumSuc = value
        End Sub

        Friend Shared Sub SetRFCProveedor(ByVal form As Object, ByVal value As String)
            form._RFCProveedor = value
        End Sub

        Friend Shared Sub SetImporteTotal(ByVal form As Object, ByVal value As Object)
            ' The amount is passed as Object. Late binding converts it to the type of the screen's
            ' _ImporteTotal at run time, and a value that does not convert throws.
            form._ImporteTotal = value
        End Sub

        Friend Shared Sub SetConcepto(ByVal form As Object, ByVal value As String)
            form._Concepto = value
        End Sub

        Friend Shared Sub SetDrCliente(ByVal form As Object, ByVal value As DataRow)
            form.drCliente = value
        End Sub

        Friend Shared Sub SetIsActivo(ByVal target As Object, ByVal value As Boolean)
            ' Takes any object with an IsActivo member, not only a screen.
            target.IsActivo = value
        End Sub

        Friend Shared Sub SetModelo(ByVal target As Object, ByVal value As Object)
            ' Modelo is passed as Object; late binding converts it to the target's property type.
            target.Modelo = value
        End Sub

        Friend Shared Sub SetLogHistorial(ByVal tracker As Object, ByVal value As String)
            tracker.LogHistorial = value
        End Sub

        Friend Shared Sub SetMaxLength(ByVal tracker As Object, ByVal value As Integer)
            ' Sets MaxLength on the tracker object, not on a DataColumn as
            ' ColumnSetup.SetMaxLength does.
            tracker.MaxLength = value
        End Sub

        Friend Shared Sub SetNombreTabla(ByVal layout As Object, ByVal value As String)
            layout.NombreTabla = value
        End Sub

        Friend Shared Sub SetLayoutName(ByVal layout As Object, ByVal value As String)
            layout.LayoutName = value
        End Sub

        Friend Shared Sub SetEntry(ByVal store As Object, ByVal key As String, ByVal value As Object)
            ' Uses the store's default indexer. On a Hashtable or a Dictionary, this adds the key
            ' or replaces the value already under it.
            store(key) = value
        End Sub

        Friend Shared Sub SetOnLoadFuncion(ByVal form As Object, ByVal value As Integer)
            form._OnLoadFuncion = value
        End Sub

        Friend Shared Sub SetCamposValidarDocumentos(ByVal form As Object, ByVal value As Hashtable)
            form.CamposValidarDocumentos = value
        End Sub

        Friend Shared Sub SetTipoMovimientoNuevo(ByVal form As Object, ByVal value As Integer)
            form.TipoMovimientoNuevo = value
        End Sub
    End Class

    Friend NotInheritable Class FormTextLocalizer
        Friend Shared Sub Apply(ByVal form As Object, ByVal value As Integer)
            ' Writes the value to the screen's IDAutorizado.
            form.IDAutorizado = value
        End Sub
    End Class

    Friend NotInheritable Class FormSettings
        Friend Shared Sub Apply(ByVal form As Object, ByVal value As Integer)
            ' Writes the value to the screen's IDLineaSelected.
            form.IDLineaSelected = value
        End Sub
    End Class

    Public NotInheritable Class FormLocalizer
        Friend Shared Sub Apply(ByVal form As Object, ByVal value As Integer)
            ' Writes the value to the screen's IDCheque through late binding, while
            ' ScreenMembers.GetIDCheque reads the member _IDCheque by reflection.
            form.IDCheque = value
        End Sub
    End Class

    Friend NotInheritable Class FormTagSetter
        Friend Shared Sub Apply(ByVal form As Object, ByVal value As String)
            ' Writes the value to the screen's _ProveedorName, which late binding reaches only
            ' when it is public.
            form._ProveedorName = value
        End Sub
    End Class

    Friend NotInheritable Class ValueHelper
        Friend Shared Sub Apply(ByVal target As Object, ByVal value As Integer)
            ' Writes the value to the target's SincronizarCadaMin.
            target.SincronizarCadaMin = value
        End Sub
    End Class

    Friend NotInheritable Class FlagHelper
        Friend Shared Sub Apply(ByVal target As Object, ByVal value As Boolean)
            ' Writes the flag to the target's BorrarLogsDispositivo.
            target.BorrarLogsDispositivo = value
        End Sub
    End Class

    ' --- event hook-ups -----------------------------------------------------------------------------

    Friend NotInheritable Class FormEvents
        Friend Shared Sub AttachLoad(ByVal form As Form, ByVal handler As EventHandler)
            ' Each call adds the handler once more, so attaching the same handler twice makes it
            ' run twice per Load; nothing here removes it.
            AddHandler form.Load, handler
        End Sub

        Friend Shared Sub AttachShown(ByVal form As Form, ByVal handler As EventHandler)
            AddHandler form.Shown, handler
        End Sub

        Friend Shared Sub AttachCurrentChanged(ByVal source As BindingSource, ByVal handler As EventHandler)
            AddHandler source.CurrentChanged, handler
        End Sub

        Friend Shared Sub AttachEditValueChanged(ByVal editor As Object, ByVal handler As [Delegate])
            ' The event is found by reflection, so only a public event named EditValueChanged
            ' matches. A type without one makes GetEvent return Nothing and the call throw a
            ' NullReferenceException. A handler whose delegate type differs from the event's
            ' throws an ArgumentException.
            editor.GetType().GetEvent("EditValueChanged").AddEventHandler(editor, handler)
        End Sub

        Friend Shared Sub AttachItemDoubleClick(ByVal item As Object, ByVal handler As [Delegate])
            ' Uses the same reflection hook-up as AttachEditValueChanged, for ItemDoubleClick; the
            ' handler must have that event's exact delegate type.
            item.GetType().GetEvent("ItemDoubleClick").AddEventHandler(item, handler)
        End Sub

        Friend Shared Sub AttachColumnFilterChanged(ByVal view As Object, ByVal handler As [Delegate])
            ' Uses the same reflection hook-up and failures as AttachEditValueChanged, for
            ' ColumnFilterChanged.
            view.GetType().GetEvent("ColumnFilterChanged").AddEventHandler(view, handler)
        End Sub

        Friend Shared Sub AttachDataSourceChanged(ByVal view As Object, ByVal handler As [Delegate])
            ' Uses the same reflection hook-up and failures as AttachEditValueChanged, for
            ' DataSourceChanged.
            view.GetType().GetEvent("DataSourceChanged").AddEventHandler(view, handler)
        End Sub

        Friend Shared Sub AttachSelectedPageChanged(ByVal ribbon As Object, ByVal handler As [Delegate])
            ' Uses the same reflection hook-up and failures as AttachEditValueChanged, for the
            ' ribbon's SelectedPageChanged.
            ribbon.GetType().GetEvent("SelectedPageChanged").AddEventHandler(ribbon, handler)
        End Sub

        Friend Shared Sub AttachButtonPressed(ByVal item As Object, ByVal handler As [Delegate])
            ' Uses the same reflection hook-up and failures as AttachEditValueChanged, for
            ' ButtonPressed.
            item.GetType().GetEvent("ButtonPressed").AddEventHandler(item, handler)
        End Sub
    End Class
End Namespace
