''' <summary>
''' Public class with an empty body; no fields, methods or handlers here.
''' </summary>
Public Class frmReportsViewerItems

End Class
