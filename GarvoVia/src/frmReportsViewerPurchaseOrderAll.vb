''' <summary>
''' Public class declared with an empty body in this file.
''' </summary>
Public Class frmReportsViewerPurchaseOrderAll

End Class
