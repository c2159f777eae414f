Imports System.Data.OleDb
Public Class frmCustomerTypesEdit
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YourDatabasePassword")
    Dim str As String
    ''' <summary>
    ''' CustomerTypes has no number, so the row is found by the name it had when the form was shown.
    ''' </summary>
    Dim oldName As String
    ''' <summary>
    ''' The caller sets txtName before showing the form, so capturing it when the form becomes
    ''' visible records the name before any edit. For example, renaming "Retail" to "Wholesale"
    ''' updates the row WHERE CustomerTypes = "Retail".
    ''' </summary>
    Private Sub frmCustomerTypesEdit_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then oldName = txtName.Text
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If MsgBox(frmQuickLaunch.lblFullName.Text + " Are You Sure To Save The Record", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' Every row with the old name is changed. If none matches, zero rows change and
                ' the success message still shows.
                str = "Update CustomerTypes set CustomerTypes=?,AdditionalNotes=? where CustomerTypes=?"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("?", txtName.Text)
                cmd.Parameters.AddWithValue("?", txtAdditionalNotes.Text)
                ' OLE DB binds by position, so the old name must be the last parameter, matching
                ' the WHERE marker.
                cmd.Parameters.AddWithValue("?", oldName)
                cmd.ExecuteNonQuery()
                MsgBox("Records Updated Successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "GarvoVia")
                ' Refreshes the list form so the renamed type shows there.
                frmCustomerTypes.CustomerTypesTableAdapter.Fill(frmCustomerTypes.PharmacyDataSet.CustomerTypes)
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

    Private Sub frmCustomerTypesEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the connection held open since the first save.
        conn.Close()
    End Sub
End Class
