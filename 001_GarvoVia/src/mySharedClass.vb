Imports System.Data.OleDb
''' <summary>
''' Module members are visible across the namespace without qualification.
''' </summary>
Public Module mySharedClass
    Public Flag As Boolean
    Public SL As New SoftwareLock.SoftwareLock
End Module
