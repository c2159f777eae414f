''' <summary>
''' Public class with no members declared in this file.
''' </summary>
Public Class frmReportsViewerPurchaseAll

End Class
