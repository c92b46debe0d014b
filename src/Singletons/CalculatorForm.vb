' Runs a small adding machine in a form. Digits and the decimal point come from the on-screen
' buttons or the keyboard, and both routes end in PasarNumero, which builds the display text and
' keeps valorActual as its numeric value. Plus and minus go through Operar, which folds
' valorActual into the running total Operacion using the command kept from the previous press,
' then stores the new command. The flag _nuevoNumero links the two: Operar sets it so that the
' next digit replaces the shown result instead of extending it.
Namespace Singletons
Public NotInheritable Class CalculatorForm
    Sub New()

        ' Esta llamada al diseñador es obligatoria.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        AddHandler Me.Shown, AddressOf SobrescribiendoElPresionKY
        AddHandler B3.Click, AddressOf B3_Click
        AddHandler B6.Click, AddressOf A6_Click
        AddHandler B9.Click, AddressOf A9_Click
        AddHandler B2.Click, AddressOf A2_Click
        AddHandler B5.Click, AddressOf A5_Click
        AddHandler B8.Click, AddressOf A8_Click
        AddHandler B1.Click, AddressOf A1_Click
        AddHandler B4.Click, AddressOf A4_Click
        AddHandler B7.Click, AddressOf A7_Click
        AddHandler BDot.Click, AddressOf BDot_Click
        ' B0 is wired to SimpleButton1_Click, which enters 0, while SimpleButton1 itself goes to
        ' Mem_Click, so the handler names do not follow the button names.
        AddHandler B0.Click, AddressOf SimpleButton1_Click
        AddHandler TextEdit1.KeyDown, AddressOf SobrescribiendoElPresionKY
        AddHandler SimpleButton2.Click, AddressOf SimpleButton2_Click
        AddHandler SimpleButton1.Click, AddressOf Mem_Click
        AddHandler BMinus.Click, AddressOf BMinus_Click
        AddHandler BSum.Click, AddressOf BSum_Click
        AddHandler SimpleButton3.Click, AddressOf SimpleButton3_Click_1

    End Sub

    ''' <summary>
    ''' Numeric value of the display, read by Operar as the operand. PasarNumero and SetDisplayValue
    ''' keep it in step with TextEdit1.
    ''' </summary>
    Private valorActual As Double = PrimaryResource.GetDouble(1225560)

    ''' <summary>
    ''' Sets both the value and the text but leaves _nuevoNumero as it is, so a digit typed
    ''' afterwards is appended to the shown value unless Operar ran last.
    ''' </summary>
    Public Sub SetDisplayValue(ByVal value As Double)
        valorActual = value
        Me.TextEdit1.EditValue = valorActual
    End Sub

    Public Function GetDisplayValue() As Double
        Return valorActual
    End Function

    ''' <summary>
    ''' Running total that Operar updates and shows.
    ''' </summary>
    Property Operacion As Double = PrimaryResource.GetDouble(1225568)
    Property Operacion2 As Double = PrimaryResource.GetDouble(1225576)
    Property Memoria As Double = PrimaryResource.GetDouble(1225584)
    ''' <summary>
    ''' Command waiting to be applied at the next operator press; Operar applies this one, not the
    ''' one just pressed.
    ''' </summary>
    Property LastCommand As CalculatorCommand = CType(PrimaryResource.GetConstant(1225592), CalculatorCommand)

    Private etiqueta As String = "8"

    Enum CalculatorCommand
        Sum = 0
        Difference = 1
        Product = 2
    End Enum

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ''''''remplaza el comportamiento de determinada tecla
        ''''''escucha las teclas digitadas
        Select Case keyData
            ' Enter brings the main window forward without closing this form.
            Case Keys.Enter
                frmMain.Show()
            Case Keys.Escape
                Me.Close()
            Case Keys.D0, Keys.NumPad0
                PasarNumero(0)
            Case Keys.D1, Keys.NumPad1
                PasarNumero(1)
            Case Keys.D2, Keys.NumPad2
                PasarNumero(2)
            Case Keys.D3, Keys.NumPad3
                PasarNumero(3)
            Case Keys.D4, Keys.NumPad4
                PasarNumero(4)
            Case Keys.D5, Keys.NumPad5
                PasarNumero(5)
            Case Keys.D6, Keys.NumPad6
                PasarNumero(6)
            Case Keys.D7, Keys.NumPad7
                PasarNumero(7)
            Case Keys.D8, Keys.NumPad8
                PasarNumero(8)
            Case Keys.D9, Keys.NumPad9
                PasarNumero(9)
            Case Keys.Add
                Sumar()
            Case Keys.Subtract
                Restar()
            ' The main-keyboard and keypad period both reach the decimal-point case of PasarNumero
            ' through an empty text.
            Case Keys.Decimal, Keys.OemPeriod
                PasarNumero("")
        End Select

        ' Every key, including those handled above, is still passed on to the base class.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' True once a sum or a difference has been shown: the next digit starts a new number.
    ''' </summary>
    Private _nuevoNumero As Boolean

    ''' <summary>
    ''' The main window that Enter brings forward.
    ''' </summary>
    Private ReadOnly Property frmMain As Form
        Get
            Return Principal
        End Get
    End Property

    ''' <summary>
    ''' Adds a digit to the number on display; an empty text adds the decimal point, once.
    ''' </summary>
    Private Sub PasarNumero(ByVal numero As Object)
        ' After a result is shown, the old text is dropped, so typing starts a fresh number.
        Dim texto As String = If(_nuevoNumero, "", CStr(TextEdit1.EditValue))
        _nuevoNumero = False
        If CStr(numero) = "" Then
            If texto.Contains(".") Then Return
            ' A point on an empty text gets a leading zero: a fresh number gives "0.", and "12"
            ' gives "12.".
            texto &= If(texto = "", "0.", ".")
        Else
            texto &= CStr(numero)
        End If
        TextEdit1.EditValue = texto
        ' Val reads the period as the decimal separator, so "0." gives 0 and "0.5" gives 0.5.
        valorActual = Val(texto)
    End Sub

    Private Sub Sumar()
        Operar(CalculatorCommand.Sum)
    End Sub

    Private Sub Restar()
        Operar(CalculatorCommand.Difference)
    End Sub

    ''' <summary>
    ''' Applies the pending command to the running result with the number on display, shows the
    ''' result and keeps the new command for the next number.
    ''' </summary>
    Private Sub Operar(ByVal comando As CalculatorCommand)
        ' Trace, with Operacion at 0 and LastCommand Sum: enter 5 and press plus, and 0+5 shows 5;
        ' enter 3 and press minus, and the pending Sum gives 8 while Difference is kept; enter 2
        ' and press plus, and 8-2 shows 6.
        Select Case LastCommand
            Case CalculatorCommand.Sum
                Operacion += valorActual
            Case CalculatorCommand.Difference
                Operacion -= valorActual
            ' Product is applied when it is the pending command, though no key or button in this
            ' class selects it.
            Case CalculatorCommand.Product
                Operacion *= valorActual
        End Select
        LastCommand = comando
        ' This also puts the total into valorActual, so pressing an operator again without a new
        ' digit uses the total as the operand: with 8 shown and Difference pending, plus gives 8-8
        ' = 0.
        SetDisplayValue(Operacion)
        _nuevoNumero = True
    End Sub

    Private Sub SobrescribiendoElPresionKY(sender As Object, e As EventArgs)
    End Sub

    Private Sub A1_Click(sender As Object, e As EventArgs)
        PasarNumero(1)
    End Sub

    Private Sub A2_Click(sender As Object, e As EventArgs)
        PasarNumero(2)
    End Sub

    Private Sub A4_Click(sender As Object, e As EventArgs)
        PasarNumero(4)
    End Sub

    Private Sub A5_Click(sender As Object, e As EventArgs)
        PasarNumero(5)
    End Sub

    Private Sub A6_Click(sender As Object, e As EventArgs)
        PasarNumero(6)
    End Sub

    Private Sub A7_Click(sender As Object, e As EventArgs)
        PasarNumero(7)
    End Sub

    Private Sub A8_Click(sender As Object, e As EventArgs)
        PasarNumero(8)
    End Sub

    Private Sub A9_Click(sender As Object, e As EventArgs)
        PasarNumero(9)
    End Sub

    Private Sub B3_Click(sender As Object, e As EventArgs)
        PasarNumero(3)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        PasarNumero(0)
    End Sub

    Private Sub BDot_Click(sender As Object, e As EventArgs)
        PasarNumero("")
    End Sub

    Private Sub BSum_Click(sender As Object, e As EventArgs)
        Sumar()
    End Sub

    Private Sub BMinus_Click(sender As Object, e As EventArgs)
        Restar()
    End Sub

    Private Sub Mem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton3_Click_1(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
