''' <summary>
''' Declares a public class; this file gives it no fields or methods.
''' </summary>
Public Class frmReportsViewerCustomerAll

End Class
