''' <summary>
''' Subclasses Crystal Reports' ReportClass with no added fields or methods.
''' </summary>
Public Class rptPurchaseReturn
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
