''' <summary>
''' Subclasses Crystal Reports' ReportClass without any added members.
''' </summary>
Public Class rptSalesReturnByItem
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
