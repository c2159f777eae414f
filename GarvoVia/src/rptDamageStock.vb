''' <summary>
''' A Crystal Reports ReportClass subclass with an empty body.
''' </summary>
Public Class rptDamageStock
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
