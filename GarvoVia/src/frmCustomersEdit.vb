Imports System.Data.OleDb
''' <summary>
''' This form updates one Customer row found by its customer number, which the form does not change.
''' </summary>
Public Class frmCustomersEdit
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    ''' <summary>
    ''' Filling the bound list selects its first type, so the type the caller set is put back.
    ''' </summary>
    Private Sub frmCustomersEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim customerType As String = cmbCustomerTypes.Text
        Me.CustomerTypesTableAdapter.Fill(Me.PharmacyDataSet.CustomerTypes)
        cmbCustomerTypes.Text = customerType
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If MsgBox(frmQuickLaunch.lblFullName.Text + " Are You Sure To Save The Record", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' The customer number appears only in the WHERE clause, so it stays unchanged. The
                ' other eight columns are overwritten with the form's values, even if only one was
                ' edited.
                str = "Update Customer set CustomerTypes=?,CustomerName=?,Address=?,City=?,State=?,Zip=?,Country=?,PhoneNo=? where CustomerNo=?"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("?", cmbCustomerTypes.Text)
                cmd.Parameters.AddWithValue("?", txtName.Text)
                cmd.Parameters.AddWithValue("?", txtAddress.Text)
                cmd.Parameters.AddWithValue("?", txtCity.Text)
                cmd.Parameters.AddWithValue("?", txtState.Text)
                cmd.Parameters.AddWithValue("?", txtZip.Text)
                cmd.Parameters.AddWithValue("?", txtCountry.Text)
                cmd.Parameters.AddWithValue("?", txtPhoneNo.Text)
                ' The number is bound last because OLE DB matches parameters to "?" markers by
                ' position. If no row has this number, nothing changes and the success message
                ' still shows.
                cmd.Parameters.AddWithValue("?", txtCustomerNo.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Records Updated Successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "GarvoVia")
                ' Refreshes the customer list form so the edited values show there.
                frmCustomers.CustomerTableAdapter.Fill(frmCustomers.PharmacyDataSet.Customer)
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

    Private Sub frmCustomersEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the connection opened by a save.
        conn.Close()
    End Sub
End Class
