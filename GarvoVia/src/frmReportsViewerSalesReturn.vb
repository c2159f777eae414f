''' <summary>
''' Declares a public class whose body adds nothing in this file.
''' </summary>
Public Class frmReportsViewerSalesReturn

End Class
