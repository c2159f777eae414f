''' <summary>
''' Public class with an empty body; this file defines nothing for it.
''' </summary>
Public Class frmReportsViewerVendorsAll

End Class
