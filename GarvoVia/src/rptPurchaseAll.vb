''' <summary>
''' Subclasses ReportClass from Crystal Reports and declares nothing here.
''' </summary>
Public Class rptPurchaseAll
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
