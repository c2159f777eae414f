''' <summary>
''' Inherits Crystal Reports' ReportClass with an empty class body.
''' </summary>
Public Class rptSalesByItem
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
