' The class that Visual Studio generates from the report file CrystalReportHazine.rpt.
Public Class CrystalReportHazine
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
