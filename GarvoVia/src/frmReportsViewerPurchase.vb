''' <summary>
''' Declares a public class whose body in this file is empty.
''' </summary>
Public Class frmReportsViewerPurchase

End Class
