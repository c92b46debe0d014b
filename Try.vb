Module Try1
    Sub Main()
        Dim f As New DevExpress.XtraEditors.XtraForm()
        Dim tc As New DevExpress.XtraEditors.TileControl() With {.Dock = DockStyle.Fill}
        Dim g As New DevExpress.XtraEditors.TileGroup()
        Dim t As New DevExpress.XtraEditors.TileItem()
        tc.Groups.Add(g)
        g.Items.Add(t)
        t.Text = "Contabilidad"
        Dim clicked = False
        AddHandler t.ItemClick, Sub(s, e) clicked = True
        f.Controls.Add(tc)
        Dim dt As New DataTable()
        dt.Columns.Add("ID", GetType(Integer)) : dt.Columns.Add("Nombre")
        Dim bs As New BindingSource(dt, "")
        Dim lk As New DevExpress.XtraEditors.LookUpEdit() With {.Dock = DockStyle.Top}
        lk.Properties.DataSource = bs
        lk.Properties.DisplayMember = "Nombre"
        lk.Properties.ValueMember = "ID"
        Dim changes = 0
        AddHandler lk.EditValueChanged, Sub() changes += 1
        lk.EditValue = 2
        f.Controls.Add(lk)
        Dim cb As New DevExpress.XtraEditors.ComboBoxEdit() With {.Dock = DockStyle.Top}
        cb.Properties.Items.AddRange(New Object() {"CARRO", "MOTO"})
        f.Controls.Add(cb)
        Dim de As New DevExpress.XtraEditors.DateEdit() With {.Dock = DockStyle.Top}
        f.Controls.Add(de)
        Dim be As New DevExpress.XtraEditors.ButtonEdit() With {.Dock = DockStyle.Top}
        Dim bclicks = 0
        AddHandler be.ButtonClick, Sub() bclicks += 1
        f.Controls.Add(be)
        Dim ce As New DevExpress.XtraEditors.CheckEdit()
        ce.Properties.Caption = "Lunes"
        f.Controls.Add(ce)
        Dim rg As New DevExpress.XtraEditors.RadioGroup() With {.Dock = DockStyle.Top}
        rg.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Uno"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Dos")})
        f.Controls.Add(rg)
        f.Show()
        Application.DoEvents()
        Console.WriteLine("buttons in tilecontrol: " & tc.Controls.Count & " text=" & tc.Controls(0).Text)
        DirectCast(tc.Controls(0), Button).PerformClick()
        Console.WriteLine("tile clicked: " & clicked)
        dt.Rows.Add(1, "Uno") : dt.Rows.Add(2, "Dos") : dt.Rows.Add(3, "Tres")
        Application.DoEvents()
        Console.WriteLine("lookup: editvalue=" & CStr(lk.EditValue) & " text=" & lk.Text & " idx=" & lk.SelectedIndex & " changes=" & changes & " bs.Position=" & bs.Position)
        cb.EditValue = "MOTO"
        Console.WriteLine("combo: " & CStr(cb.EditValue) & " items=" & cb.Items.Count)
        Console.WriteLine("date: " & If(de.EditValue Is Nothing, "null", de.EditValue.ToString()))
        de.EditValue = #2024-05-01#
        Console.WriteLine("date: " & de.EditValue.ToString())
        Console.WriteLine("buttonedit children: " & be.Controls.Count)
        DirectCast(be.Controls(0), Button).PerformClick()
        Console.WriteLine("button clicks: " & bclicks)
        Console.WriteLine("check text: " & ce.Text)
        rg.EditValue = 2
        Console.WriteLine("radio: " & rg.SelectedIndex & " " & DirectCast(rg.Controls(1), RadioButton).Checked)
        Dim te As New DevExpress.XtraEditors.TextEdit()
        te.EditValue = 5D
        Console.WriteLine("text: " & te.EditValue.GetType().Name & " " & te.Text)
        f.Close()
    End Sub
End Module
