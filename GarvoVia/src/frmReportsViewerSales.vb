''' <summary>
''' An empty public class declaration with no fields or methods here.
''' </summary>
Public Class frmReportsViewerSales

End Class
