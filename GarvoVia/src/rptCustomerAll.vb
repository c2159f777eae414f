''' <summary>
''' Inherits Crystal Reports' ReportClass unchanged and declares nothing of its own.
''' </summary>
Public Class rptCustomerAll
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
