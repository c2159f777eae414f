''' <summary>
''' Derives from ReportClass in Crystal Reports and adds no members.
''' </summary>
Public Class rptDamageStockAll
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
