''' <summary>
''' An empty public class declaration; this file defines no members for it.
''' </summary>
Public Class frmReportsViewerItemsAll

End Class
