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
        AddHandler B0.Click, AddressOf SimpleButton1_Click
        ' This handler also serves Shown, so its parameters must fit plain EventArgs and cannot
        ' read key data.
        AddHandler TextEdit1.KeyDown, AddressOf SobrescribiendoElPresionKY
        AddHandler SimpleButton2.Click, AddressOf SimpleButton2_Click
        AddHandler SimpleButton1.Click, AddressOf Mem_Click
        AddHandler BMinus.Click, AddressOf BMinus_Click
        AddHandler BSum.Click, AddressOf BSum_Click
        AddHandler SimpleButton3.Click, AddressOf SimpleButton3_Click_1

    End Sub

    Private valorActual As Double = 1225560

    Public Sub SetDisplayValue(ByVal value As Double)
        valorActual = value
        Me.TextEdit1.EditValue = valorActual
    End Sub

    ''' <summary>
    ''' Returns the field, not TextEdit1's text. The two agree only when writers go through
    ''' SetDisplayValue.
    ''' </summary>
    Public Function GetDisplayValue() As Double
        Return valorActual
    End Function

    Property Operacion As Double = 1225568
    Property Operacion2 As Double = 1225576
    Property Memoria As Double = 1225584
    Property LastCommand As CalculatorCommand = CType(1225592, CalculatorCommand)

    Private etiqueta As String = "8"

    Enum CalculatorCommand
        Sum = 0
        Difference = 1
        Product = 2
    End Enum

    ''' <summary>
    ''' Runs before the focused control gets the key. Every key, handled or not, still goes on to
    ''' the base call, so Enter and Escape also get the default dialog handling.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ''''''remplaza el comportamiento de determinada tecla
        ''''''escucha las teclas digitadas
        Select Case keyData
            Case Keys.Enter
                frmMain.Show()
            Case Keys.Escape
                Me.Close()
            ' keyData carries modifier flags, so Shift or Ctrl with a digit matches none of these
            ' cases. Both digit rows give the same digit.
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
            ' The keypad decimal key and the main-row period are handled the same way.
            Case Keys.Decimal, Keys.OemPeriod
                PasarNumero("")
        End Select

        Return MyBase.ProcessDialogKey(keyData)
    End Function

End Class
End Namespace
