''' <summary>
''' Inherits ReportClass from Crystal Reports; its body declares nothing.
''' </summary>
Public Class rptPurchaseReturnAll
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
