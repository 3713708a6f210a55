''' <summary>
''' Checks that the main menu has exactly one item per screen and that clicking it shows that
''' screen.
''' </summary>
Public Class MainFormTests
    Inherits Screens

    <Fact>
    Public Sub EachScreenOfTheBuildHasAnItemThatOpensIt()
        Dim screens = {GetType(Bakhsh), GetType(Bimar), GetType(Pezeshk), GetType(Service), GetType(Paziresh), GetType(ServiceBimar), GetType(ReportDate), GetType(ReportHazine), GetType(ReportParvande)}
        Dim main As New MainForm
        main.Show()
        Assert.Equal(screens.Length, main.MainMenuStrip.Items.Count)
        For Each screen In screens
            ' The item text to look for is the title of a fresh instance of the screen. Single
            ' fails when an item is missing or when two items share a title.
            Dim title = CType(Activator.CreateInstance(screen), Form).Text
            main.MainMenuStrip.Items.Cast(Of ToolStripItem).Single(Function(item) item.Text = title).PerformClick()
            Assert.Contains(Application.OpenForms.Cast(Of Form), Function(f) f.GetType() Is screen AndAlso f.Visible)
        Next
    End Sub
End Class
