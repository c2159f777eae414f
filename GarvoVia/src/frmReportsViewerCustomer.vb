''' <summary>
''' Public class with an empty body; this file adds no members.
''' </summary>
Public Class frmReportsViewerCustomer

End Class
