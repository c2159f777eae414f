''' <summary>
''' Derives from Crystal Reports' ReportClass and overrides nothing.
''' </summary>
Public Class rptPurchaseOrderAll
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
