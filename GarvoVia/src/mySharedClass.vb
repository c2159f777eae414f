Imports System.Data.OleDb
''' <summary>
''' Module members are visible across the namespace without qualification.
''' </summary>
Public Module mySharedClass
    Public Flag As Boolean
    Public SL As New SoftwareLock.SoftwareLock

    ''' <summary>
    ''' The text a box will hold once the key now being pressed reaches it. KeyPress fires before
    ''' the key changes Text, so a lookup run from KeyPress reads the text from here.
    ''' </summary>
    Public Function TextAfterKey(ByVal box As TextBox, ByVal key As Char) As String
        Dim text As String = box.Text.Remove(box.SelectionStart, box.SelectionLength)
        If key = ControlChars.Back Then
            If box.SelectionLength = 0 AndAlso box.SelectionStart > 0 Then text = text.Remove(box.SelectionStart - 1, 1)
        ElseIf Not Char.IsControl(key) Then
            text = text.Insert(box.SelectionStart, key)
        Else
            text = box.Text
        End If
        Return text
    End Function
End Module
