''' <summary>
''' Inherits Crystal Reports' ReportClass and leaves its body empty.
''' </summary>
Public Class rptVendors
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
