Public Class MainForm

    Private Sub BakhshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BakhshToolStripMenuItem.Click
        Call New Bakhsh().Show()
    End Sub
End Class
