''' <summary>
''' Subclasses Crystal Reports' ReportClass; nothing is added or overridden.
''' </summary>
Public Class rptSalesAll
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
