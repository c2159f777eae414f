Imports System.Data.OleDb
Public Class frmPurchaseReturnEdit
    ''' <summary>
    ''' Opened on the first save and closed when the form closes.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' Only Yes writes; No reports no change and still closes the form.
            If MsgBox(frmQuickLaunch.lblFullName.Text + " Are You Sure To Save The Record", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' Bound by position, with the return number last.
                str = "Update PurchaseReturn set ReturnDate=?,PurchaseNo=?,PurchaseDate=?,VendorNo=?,VendorName=?,Address=?,AmountReturn=?,Tax=?,AdditionalTax=?,TotalAmountReturn=?,Notes=? where PurchaseReturnNo=?"
                Dim cmd As New OleDbCommand(str, conn)
                ' The @ names only label the values; the order of these calls decides which marker
                ' each value fills.
                cmd.Parameters.AddWithValue("@ReturnDate", txtDate.Text)
                ' txtSalesNo and txtSalesDate carry the purchase number and date, as on the add
                ' screen.
                cmd.Parameters.AddWithValue("@PurchaseNo", txtSalesNo.Text)
                cmd.Parameters.AddWithValue("@PurchaseDate", txtSalesDate.Text)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@AmountReturn", txtAmount.Text)
                cmd.Parameters.AddWithValue("@Tax", txtTax.Text)
                cmd.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                ' Every value, the total included, goes in as text, so the database converts it to
                ' the column's type, and a value it rejects raises an error that reaches the
                ' Catch.
                cmd.Parameters.AddWithValue("@TotalAmountReturn", txtTotalAmount.Text)
                cmd.Parameters.AddWithValue("@Notes", txtAdditionalNotes.Text)
                cmd.Parameters.AddWithValue("@PurchaseReturnNo", txtSalesReturnNo.Text)
                ' Only the PurchaseReturn header row changes; the PurchaseReturnItem lines and the
                ' Items stock written by the add screen are left as they were.
                cmd.ExecuteNonQuery()
                MsgBox("Records Updated Successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "GarvoVia")
                ' Reloads the purchase returns screen so its list shows the edited header.
                frmPurchaseReturn.PurchaseReturnTableAdapter.Fill(frmPurchaseReturn.PharmacyDataSet.PurchaseReturn)
            Else
                MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "No Modifications!")
            End If
            ' The form closes after Yes or No, but an error skips this line and keeps the edits on
            ' screen.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "GarvoVia")
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MsgBox("" + frmQuickLaunch.lblFullName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub frmPurchaseReturnEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing a connection that was never opened does nothing, so this also covers closing
        ' without saving.
        conn.Close()
    End Sub
End Class
