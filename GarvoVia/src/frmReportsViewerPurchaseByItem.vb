''' <summary>
''' Declares this public class; the body here adds no members or handlers.
''' </summary>
Public Class frmReportsViewerPurchaseByItem

End Class
