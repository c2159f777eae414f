''' <summary>
''' Declares this public class with an empty body in this file.
''' </summary>
Public Class frmReportsViewerVendors

End Class
