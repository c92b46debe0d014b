' Plain stand-in for the map dialog library that the program calls as GMaps: no map service can be
' had here, so the dialog shows the searched plate in a plain window over the given owner.
Public Module GMaps
    Public Sub ShowDialog(placa As Object, owner As Form)
        Using dialog As New Form() With {.Text = "GMaps", .StartPosition = FormStartPosition.CenterParent}
            dialog.Controls.Add(New Label() With {.Dock = DockStyle.Fill, .Text = If(placa, "").ToString(), .TextAlign = ContentAlignment.MiddleCenter})
            dialog.ShowDialog(owner)
        End Using
    End Sub
End Module
