''' <summary>
''' An empty subclass of Crystal Reports' ReportClass with no members.
''' </summary>
Public Class rptVendorsAll
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
