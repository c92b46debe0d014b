Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KeypadForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton14 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton15 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton16 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton17 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton18 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton19 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton20 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton21 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton22 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton23 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton24 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton25 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton26 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton27 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton28 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton29 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton30 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton31 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton32 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton33 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton34 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton35 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton36 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton37 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton38 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton39 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton40 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton41 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton42 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton43 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MsgLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SimpleButton44 As DevExpress.XtraEditors.SimpleButton

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.MsgLabel = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton15 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton16 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton17 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton18 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton19 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton20 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton21 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton22 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton23 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton24 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton25 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton26 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton27 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton28 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton29 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton30 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton31 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton32 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton33 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton34 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton35 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton36 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton37 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton38 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton39 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton40 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton41 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton42 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton43 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton44 = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.PanelControl1)
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.MsgLabel)
        Me.PanelControl1.Controls.Add(Me.SimpleButton43)
        Me.PanelControl1.Controls.Add(Me.SimpleButton44)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Name = "PanelControl1"
        '
        'MsgLabel
        '
        Me.MsgLabel.Location = New System.Drawing.Point(8, 6)
        Me.MsgLabel.Name = "MsgLabel"
        Me.MsgLabel.Text = "MsgLabel"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(8, 28)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(420, 20)
        '
        'SimpleButton43
        '
        Me.SimpleButton43.Location = New System.Drawing.Point(436, 6)
        Me.SimpleButton43.Name = "SimpleButton43"
        Me.SimpleButton43.Size = New System.Drawing.Size(100, 22)
        Me.SimpleButton43.Text = "SimpleButton43"
        '
        'SimpleButton44
        '
        Me.SimpleButton44.Location = New System.Drawing.Point(436, 30)
        Me.SimpleButton44.Name = "SimpleButton44"
        Me.SimpleButton44.Size = New System.Drawing.Size(100, 22)
        Me.SimpleButton44.Text = "SimpleButton44"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(4, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton1.Text = "SimpleButton1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton1)
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(94, 4)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton2.Text = "SimpleButton2"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton2)
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(184, 4)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton3.Text = "SimpleButton3"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton3)
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(274, 4)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton4.Text = "SimpleButton4"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton4)
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Location = New System.Drawing.Point(364, 4)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton5.Text = "SimpleButton5"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton5)
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Location = New System.Drawing.Point(454, 4)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton6.Text = "SimpleButton6"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton6)
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Location = New System.Drawing.Point(4, 38)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton7.Text = "SimpleButton7"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton7)
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Location = New System.Drawing.Point(94, 38)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton8.Text = "SimpleButton8"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton8)
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Location = New System.Drawing.Point(184, 38)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton9.Text = "SimpleButton9"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton9)
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Location = New System.Drawing.Point(274, 38)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton10.Text = "SimpleButton10"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton10)
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Location = New System.Drawing.Point(364, 38)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton11.Text = "SimpleButton11"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton11)
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Location = New System.Drawing.Point(454, 38)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton12.Text = "SimpleButton12"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton12)
        '
        'SimpleButton13
        '
        Me.SimpleButton13.Location = New System.Drawing.Point(4, 72)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton13.Text = "SimpleButton13"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton13)
        '
        'SimpleButton14
        '
        Me.SimpleButton14.Location = New System.Drawing.Point(94, 72)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton14.Text = "SimpleButton14"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton14)
        '
        'SimpleButton15
        '
        Me.SimpleButton15.Location = New System.Drawing.Point(184, 72)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton15.Text = "SimpleButton15"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton15)
        '
        'SimpleButton16
        '
        Me.SimpleButton16.Location = New System.Drawing.Point(274, 72)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton16.Text = "SimpleButton16"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton16)
        '
        'SimpleButton17
        '
        Me.SimpleButton17.Location = New System.Drawing.Point(364, 72)
        Me.SimpleButton17.Name = "SimpleButton17"
        Me.SimpleButton17.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton17.Text = "SimpleButton17"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton17)
        '
        'SimpleButton18
        '
        Me.SimpleButton18.Location = New System.Drawing.Point(454, 72)
        Me.SimpleButton18.Name = "SimpleButton18"
        Me.SimpleButton18.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton18.Text = "SimpleButton18"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton18)
        '
        'SimpleButton19
        '
        Me.SimpleButton19.Location = New System.Drawing.Point(4, 106)
        Me.SimpleButton19.Name = "SimpleButton19"
        Me.SimpleButton19.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton19.Text = "SimpleButton19"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton19)
        '
        'SimpleButton20
        '
        Me.SimpleButton20.Location = New System.Drawing.Point(94, 106)
        Me.SimpleButton20.Name = "SimpleButton20"
        Me.SimpleButton20.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton20.Text = "SimpleButton20"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton20)
        '
        'SimpleButton21
        '
        Me.SimpleButton21.Location = New System.Drawing.Point(184, 106)
        Me.SimpleButton21.Name = "SimpleButton21"
        Me.SimpleButton21.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton21.Text = "SimpleButton21"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton21)
        '
        'SimpleButton22
        '
        Me.SimpleButton22.Location = New System.Drawing.Point(274, 106)
        Me.SimpleButton22.Name = "SimpleButton22"
        Me.SimpleButton22.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton22.Text = "SimpleButton22"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton22)
        '
        'SimpleButton23
        '
        Me.SimpleButton23.Location = New System.Drawing.Point(364, 106)
        Me.SimpleButton23.Name = "SimpleButton23"
        Me.SimpleButton23.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton23.Text = "SimpleButton23"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton23)
        '
        'SimpleButton24
        '
        Me.SimpleButton24.Location = New System.Drawing.Point(454, 106)
        Me.SimpleButton24.Name = "SimpleButton24"
        Me.SimpleButton24.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton24.Text = "SimpleButton24"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton24)
        '
        'SimpleButton25
        '
        Me.SimpleButton25.Location = New System.Drawing.Point(4, 140)
        Me.SimpleButton25.Name = "SimpleButton25"
        Me.SimpleButton25.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton25.Text = "SimpleButton25"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton25)
        '
        'SimpleButton26
        '
        Me.SimpleButton26.Location = New System.Drawing.Point(94, 140)
        Me.SimpleButton26.Name = "SimpleButton26"
        Me.SimpleButton26.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton26.Text = "SimpleButton26"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton26)
        '
        'SimpleButton27
        '
        Me.SimpleButton27.Location = New System.Drawing.Point(184, 140)
        Me.SimpleButton27.Name = "SimpleButton27"
        Me.SimpleButton27.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton27.Text = "SimpleButton27"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton27)
        '
        'SimpleButton28
        '
        Me.SimpleButton28.Location = New System.Drawing.Point(274, 140)
        Me.SimpleButton28.Name = "SimpleButton28"
        Me.SimpleButton28.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton28.Text = "SimpleButton28"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton28)
        '
        'SimpleButton29
        '
        Me.SimpleButton29.Location = New System.Drawing.Point(364, 140)
        Me.SimpleButton29.Name = "SimpleButton29"
        Me.SimpleButton29.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton29.Text = "SimpleButton29"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton29)
        '
        'SimpleButton30
        '
        Me.SimpleButton30.Location = New System.Drawing.Point(454, 140)
        Me.SimpleButton30.Name = "SimpleButton30"
        Me.SimpleButton30.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton30.Text = "SimpleButton30"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton30)
        '
        'SimpleButton31
        '
        Me.SimpleButton31.Location = New System.Drawing.Point(4, 174)
        Me.SimpleButton31.Name = "SimpleButton31"
        Me.SimpleButton31.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton31.Text = "SimpleButton31"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton31)
        '
        'SimpleButton32
        '
        Me.SimpleButton32.Location = New System.Drawing.Point(94, 174)
        Me.SimpleButton32.Name = "SimpleButton32"
        Me.SimpleButton32.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton32.Text = "SimpleButton32"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton32)
        '
        'SimpleButton33
        '
        Me.SimpleButton33.Location = New System.Drawing.Point(184, 174)
        Me.SimpleButton33.Name = "SimpleButton33"
        Me.SimpleButton33.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton33.Text = "SimpleButton33"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton33)
        '
        'SimpleButton34
        '
        Me.SimpleButton34.Location = New System.Drawing.Point(274, 174)
        Me.SimpleButton34.Name = "SimpleButton34"
        Me.SimpleButton34.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton34.Text = "SimpleButton34"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton34)
        '
        'SimpleButton35
        '
        Me.SimpleButton35.Location = New System.Drawing.Point(364, 174)
        Me.SimpleButton35.Name = "SimpleButton35"
        Me.SimpleButton35.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton35.Text = "SimpleButton35"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton35)
        '
        'SimpleButton36
        '
        Me.SimpleButton36.Location = New System.Drawing.Point(454, 174)
        Me.SimpleButton36.Name = "SimpleButton36"
        Me.SimpleButton36.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton36.Text = "SimpleButton36"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton36)
        '
        'SimpleButton37
        '
        Me.SimpleButton37.Location = New System.Drawing.Point(4, 208)
        Me.SimpleButton37.Name = "SimpleButton37"
        Me.SimpleButton37.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton37.Text = "SimpleButton37"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton37)
        '
        'SimpleButton38
        '
        Me.SimpleButton38.Location = New System.Drawing.Point(94, 208)
        Me.SimpleButton38.Name = "SimpleButton38"
        Me.SimpleButton38.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton38.Text = "SimpleButton38"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton38)
        '
        'SimpleButton39
        '
        Me.SimpleButton39.Location = New System.Drawing.Point(184, 208)
        Me.SimpleButton39.Name = "SimpleButton39"
        Me.SimpleButton39.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton39.Text = "SimpleButton39"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton39)
        '
        'SimpleButton40
        '
        Me.SimpleButton40.Location = New System.Drawing.Point(274, 208)
        Me.SimpleButton40.Name = "SimpleButton40"
        Me.SimpleButton40.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton40.Text = "SimpleButton40"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton40)
        '
        'SimpleButton41
        '
        Me.SimpleButton41.Location = New System.Drawing.Point(364, 208)
        Me.SimpleButton41.Name = "SimpleButton41"
        Me.SimpleButton41.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton41.Text = "SimpleButton41"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton41)
        '
        'SimpleButton42
        '
        Me.SimpleButton42.Location = New System.Drawing.Point(454, 208)
        Me.SimpleButton42.Name = "SimpleButton42"
        Me.SimpleButton42.Size = New System.Drawing.Size(86, 30)
        Me.SimpleButton42.Text = "SimpleButton42"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton42)
        '
        'KeypadForm
        '
        Me.ClientSize = New System.Drawing.Size(548, 310)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.SplitContainerControl1.SplitterDistance = 60
        Me.Name = "KeypadForm"
        Me.Text = "KeypadForm"
        Me.PanelControl1.ResumeLayout(False)
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        Me.SplitContainerControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
End Namespace
