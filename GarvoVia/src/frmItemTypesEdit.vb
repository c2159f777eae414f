Imports System.Data.OleDb
Public Class frmItemTypesEdit
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DATABASE_PASSWORD")
    Dim str As String
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If MsgBox(frmQuickLaunch.lblFullName.Text + " Are You Sure To Save The Record", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' The row is found by its id, which stays unchanged; only the name and notes are
                ' rewritten.
                str = "Update ItemTypes set Name=?,Notes=? where ItemTypesId=?"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("?", txtName.Text)
                cmd.Parameters.AddWithValue("?", txtAdditionalNotes.Text)
                ' The id is the last parameter because OLE DB binds by position and the WHERE
                ' marker comes last. If no row has this id, nothing changes and the success
                ' message still shows.
                cmd.Parameters.AddWithValue("?", txtItemTypeId.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Records Updated Successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "GarvoVia")
                ' Refreshes the item type list form so the edit shows there.
                frmItemTypes.ItemTypesTableAdapter.Fill(frmItemTypes.PharmacyDataSet.ItemTypes)
                Me.Close()
            Else
                ' Answering No closes the form with nothing written.
                MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "No Modifications!")
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "GarvoVia")
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MsgBox("" + frmQuickLaunch.lblFullName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub frmItemTypesEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the connection opened by a save.
        conn.Close()
    End Sub
End Class
