' Stands in for Crystal Reports' viewer, which can't be had here: it shows the data of the report
' that it holds as a plain read-only table, anew each time the report's data or the report changes.
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly table As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}
        Private report As ReportClass

        Public Sub New()
            Controls.Add(table)
        End Sub

        Public Property ActiveViewIndex As Integer

        Public Property ReportSource As Object
            Get
                Return report
            End Get
            Set(value As Object)
                If report IsNot Nothing Then RemoveHandler report.DataSourceChanged, AddressOf ShowData
                report = CType(value, ReportClass)
                If report IsNot Nothing Then AddHandler report.DataSourceChanged, AddressOf ShowData
                ShowData(Me, EventArgs.Empty)
            End Set
        End Property

        ' A copy of the report's first table, so that refilling the report's DataSet leaves it be.
        Private Sub ShowData(sender As Object, e As EventArgs)
            If report Is Nothing OrElse report.DataSource Is Nothing OrElse report.DataSource.Tables.Count = 0 Then
                table.DataSource = Nothing
            Else
                table.DataSource = report.DataSource.Tables(0).Copy()
            End If
        End Sub
    End Class
End Namespace
