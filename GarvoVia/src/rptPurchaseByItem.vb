''' <summary>
''' Inherits Crystal Reports' ReportClass unchanged, with an empty body.
''' </summary>
Public Class rptPurchaseByItem
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
