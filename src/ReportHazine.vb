''' <summary>
''' Fills the Bimar table on load; each cmbBimar selection change then runs the report query with
''' the selected value as its first parameter and rebinds the Crystal report to the results.
''' </summary>
Public Class ReportHazine

    Private Sub ReportHazine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BimarTableAdapter.Fill(Me.BimarestanDataSet.Bimar)

    End Sub

    Private Sub cmbBimar_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBimar.SelectedIndexChanged
        CrystalReportViewer1.ReportSource = Nothing
        CrystalReportViewer1.ReportSource = CrystalReportHazine1
        ' Emptied first so rows from the previous selection don't linger alongside the new ones.
        Me.DsReportHazine1.Clear()
        Me.SqlDataAdapter1.SelectCommand.Parameters(0).Value = Me.cmbBimar.SelectedValue
        Me.SqlDataAdapter1.Fill(DsReportHazine1)
        CrystalReportHazine1.SetDataSource(DsReportHazine1)
    End Sub
End Class
