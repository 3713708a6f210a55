''' <summary>
''' Fills the Bimar table for cmbBimar when the form loads, then on each selection refills DsPR11
''' through sdaParvande, filtered by the selected value, and binds it to the Crystal report.
''' </summary>
Public Class ReportParvande

    Private Sub ReportParvande_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BimarTableAdapter.Fill(Me.BimarestanDataSet.Bimar)

    End Sub

    Private Sub cmbBimar_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBimar.SelectedIndexChanged
        Me.CrystalReportViewer1.ReportSource = Nothing
        Me.CrystalReportViewer1.ReportSource = Me.CrystalReportParvandeh1
        ' Clearing first keeps rows from the previous selection from being merged into the new
        ' fill.
        Me.DsPR11.Clear()
        Me.sdaParvande.SelectCommand.Parameters(0).Value = Me.cmbBimar.SelectedValue
        Me.sdaParvande.Fill(Me.DsPR11)
        Me.CrystalReportParvandeh1.SetDataSource(Me.DsPR11)
    End Sub
End Class
