''' <summary>
''' A ReportClass subclass from Crystal Reports that adds no members.
''' </summary>
Public Class rptPurchaseOrder
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
