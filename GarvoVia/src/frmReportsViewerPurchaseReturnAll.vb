''' <summary>
''' Public class with an empty body; no behaviour is added here.
''' </summary>
Public Class frmReportsViewerPurchaseReturnAll

End Class
