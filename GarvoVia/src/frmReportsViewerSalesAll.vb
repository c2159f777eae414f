''' <summary>
''' Declares this public class; its body in this file is empty.
''' </summary>
Public Class frmReportsViewerSalesAll

End Class
