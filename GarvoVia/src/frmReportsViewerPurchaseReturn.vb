''' <summary>
''' Declares a public class and gives it no members in this file.
''' </summary>
Public Class frmReportsViewerPurchaseReturn

End Class
