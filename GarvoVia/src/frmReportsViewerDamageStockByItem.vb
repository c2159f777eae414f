''' <summary>
''' Declares this public class and adds nothing to it in this file.
''' </summary>
Public Class frmReportsViewerDamageStockByItem

End Class
