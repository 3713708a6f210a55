' The class that Visual Studio generates from the report file CrystalReportDate.rpt.
Public Class CrystalReportDate
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
