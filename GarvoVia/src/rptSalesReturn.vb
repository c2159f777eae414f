''' <summary>
''' A Crystal Reports ReportClass subclass that declares no members.
''' </summary>
Public Class rptSalesReturn
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
