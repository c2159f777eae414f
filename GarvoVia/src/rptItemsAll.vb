''' <summary>
''' An empty subclass of Crystal Reports' ReportClass.
''' </summary>
Public Class rptItemsAll
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
