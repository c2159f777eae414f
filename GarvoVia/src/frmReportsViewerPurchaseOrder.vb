''' <summary>
''' An empty public class body; nothing is defined for it here.
''' </summary>
Public Class frmReportsViewerPurchaseOrder

End Class
