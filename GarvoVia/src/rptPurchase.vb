''' <summary>
''' Derives from Crystal Reports' ReportClass without adding any member.
''' </summary>
Public Class rptPurchase
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
