' The class that Visual Studio generates from the report file CrystalReportParvandeh.rpt.
Public Class CrystalReportParvandeh
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
