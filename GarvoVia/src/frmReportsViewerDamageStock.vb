''' <summary>
''' An empty public class body, with no members or behaviour defined here.
''' </summary>
Public Class frmReportsViewerDamageStock

End Class
