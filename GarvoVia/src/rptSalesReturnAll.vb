''' <summary>
''' Derives from ReportClass in Crystal Reports, adding nothing of its own.
''' </summary>
Public Class rptSalesReturnAll
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
