''' <summary>
''' An empty public class body; no members are declared here.
''' </summary>
Public Class frmReportsViewerSalesReturnAll

End Class
