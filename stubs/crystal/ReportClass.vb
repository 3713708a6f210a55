' Stands in for Crystal Reports' ReportClass, which can't be had here: a report is only the data
' handed to SetDataSource, for a CrystalReportViewer to show.
Namespace CrystalDecisions.CrystalReports.Engine
    Public Class ReportClass
        Public Event DataSourceChanged As EventHandler

        Public ReadOnly Property DataSource As DataSet

        Public Sub SetDataSource(dataSet As DataSet)
            _DataSource = dataSet
            RaiseEvent DataSourceChanged(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
