''' <summary>
''' Derives from Crystal Reports' ReportClass without adding any members.
''' </summary>
Public Class rptSales
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
