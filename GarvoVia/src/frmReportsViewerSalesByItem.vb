''' <summary>
''' Public class with no members of its own in this file.
''' </summary>
Public Class frmReportsViewerSalesByItem

End Class
