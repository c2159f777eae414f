''' <summary>
''' An empty Crystal Reports ReportClass subclass with no members of its own.
''' </summary>
Public Class rptPurchaseReturnByItem
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
