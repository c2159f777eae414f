''' <summary>
''' Public class declared here with no fields, methods or handlers.
''' </summary>
Public Class frmReportsViewerSalesReturnByItem

End Class
