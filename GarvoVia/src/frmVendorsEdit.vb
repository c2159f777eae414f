Imports System.Data.OleDb
''' <summary>
''' Updates the Vendor row whose VendorNo matches txtVendorNo, reloads frmVendors's Vendor table and
''' closes the form.
''' </summary>
Public Class frmVendorsEdit
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If MsgBox(frmQuickLaunch.lblFullName.Text + " Are You Sure To Save The Record", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' VendorNo serves only as the WHERE key, so it can't be edited here; an update for
                ' a VendorNo with no row changes nothing and throws nothing.
                str = "Update Vendor set VendorName=?,Address=?,City=?,State=?,Zip=?,Country=?,PhoneNo=? where VendorNo=?"
                Dim cmd As New OleDbCommand(str, conn)
                ' OLE DB ignores these @ names and binds by position: the seven SET values in SQL
                ' order, then VendorNo for the WHERE marker.
                cmd.Parameters.AddWithValue("@VendorName", txtName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@City", txtCity.Text)
                cmd.Parameters.AddWithValue("@State", txtState.Text)
                cmd.Parameters.AddWithValue("@Zip", txtZip.Text)
                cmd.Parameters.AddWithValue("@Country", txtCountry.Text)
                cmd.Parameters.AddWithValue("@PhoneNo", txtPhoneNo.Text)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Records Updated Successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "GarvoVia")
                ' Reached only when ExecuteNonQuery returns without throwing; a failure skips both
                ' this reload and the close.
                frmVendors.VendorTableAdapter.Fill(frmVendors.PharmacyDataSet.Vendor)
                Me.Close()
            Else
                ' Declining closes the form anyway, discarding any edits.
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

    ''' <summary>
    ''' Closes the connection on every close path; Close on a connection that was never opened does
    ''' nothing.
    ''' </summary>
    Private Sub frmVendorsEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        conn.Close()
    End Sub
End Class
