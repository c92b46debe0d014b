Namespace Singletons
Public NotInheritable Class PurchaseDetailsForm2

    Public Sub New()
        InitializeComponent()
        ' Must follow InitializeComponent, which creates these controls. Adding a Handles clause
        ' for any of these events would make its handler run twice.
        AddHandler Load, AddressOf PurchaseDetailsForm2_Load
        AddHandler FormClosing, AddressOf PurchaseDetailsForm2_FormClosing
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        AddHandler SimpleButton3.Click, AddressOf SimpleButton3_Click
        AddHandler SimpleButton4.Click, AddressOf SimpleButton4_Click
        AddHandler SimpleButton2.Click, AddressOf SimpleButton2_Click
        AddHandler Timer1.Tick, AddressOf Timer1_Tick
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        AddHandler SimpleButton5.Click, AddressOf SimpleButton5_Click
    End Sub

End Class
End Namespace
