''' <summary>
''' Public class declared with no members of its own in this file.
''' </summary>
Public Class frmReportsViewerDamageStockAll

End Class
