''' <summary>
''' Each menu item creates a new instance of one screen and shows it without blocking, so the main
''' form stays usable. Clicking the same item again opens a second, independent window.
''' </summary>
Public Class MainForm

    Private Sub BakhshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BakhshToolStripMenuItem.Click
        ' No reference to the new form is kept, so this form never closes it or reads from it. The
        ' screen lives until its own window is closed.
        Call New Bakhsh().Show()
    End Sub

    Private Sub BimarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BimarToolStripMenuItem.Click
        Call New Bimar().Show()
    End Sub

    Private Sub PezeshkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PezeshkToolStripMenuItem.Click
        Call New Pezeshk().Show()
    End Sub

    Private Sub ServiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServiceToolStripMenuItem.Click
        Call New Service().Show()
    End Sub

    Private Sub PazireshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PazireshToolStripMenuItem.Click
        Call New Paziresh().Show()
    End Sub

    Private Sub ServiceBimarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServiceBimarToolStripMenuItem.Click
        Call New ServiceBimar().Show()
    End Sub

    Private Sub ReportDateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportDateToolStripMenuItem.Click
        Call New ReportDate().Show()
    End Sub

    Private Sub ReportHazineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportHazineToolStripMenuItem.Click
        Call New ReportHazine().Show()
    End Sub

    Private Sub ReportParvandeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportParvandeToolStripMenuItem.Click
        Call New ReportParvande().Show()
    End Sub
End Class
