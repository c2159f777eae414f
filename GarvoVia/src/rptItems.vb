''' <summary>
''' Inherits ReportClass from Crystal Reports with no members of its own.
''' </summary>
Public Class rptItems
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
