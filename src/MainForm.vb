Public Class MainForm

    ''' <summary>
    ''' Shows the chosen entry's panel in the rest of the window; the list has one entry, the
    ''' Date and Time panel.
    ''' </summary>
    Private Sub lstPanels_SelectedIndexChanged(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles lstPanels.SelectedIndexChanged
        Dim panel As DateTime = DateTime.GetInstance()
        panel.Dock = DockStyle.Fill
        Me.pnlTask.Controls.Add(panel)
    End Sub
End Class
