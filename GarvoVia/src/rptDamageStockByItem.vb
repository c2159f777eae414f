''' <summary>
''' Subclasses Crystal Reports' ReportClass; this body overrides and adds nothing.
''' </summary>
Public Class rptDamageStockByItem
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
