''' <summary>
''' Displays a Crystal report for a date range: each button click empties the dataset, passes both
''' pickers' text as the query's two parameters, refills the dataset and rebinds the report to it.
''' </summary>
Public Class ReportDate

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CrystalReportViewer1.ReportSource = Nothing
        CrystalReportViewer1.ReportSource = CrystalReportDate1
        ' Without clearing, Fill would add to the rows left from the previous range.
        Me.DsReportDate1.Clear()
        Me.SqlDataAdapter1.SelectCommand.Parameters(0).Value = Me.DateTimePickerAZ.Text
        Me.SqlDataAdapter1.SelectCommand.Parameters(1).Value = Me.DateTimePickerTA.Text
        Me.SqlDataAdapter1.Fill(DsReportDate1)
        CrystalReportDate1.SetDataSource(DsReportDate1)
    End Sub

    Private Sub ReportDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
