''' <summary>
''' Subclasses Crystal Reports' ReportClass without adding or overriding any member.
''' </summary>
Public Class rptCustomer
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
