Imports System.Data.OleDb
''' <summary>
''' Edits one Sales row: Save writes every text box back to the row whose SalesNo matches
''' txtSalesNo, refreshes the Sales table on frmSales, then closes this form.
''' </summary>
Public Class frmSalesEdit
    ''' <summary>
    ''' Each form instance owns one connection; Save opens it if it is closed, and FormClosed closes
    ''' it, so a failed save and a retry share it.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    ''' <summary>
    ''' Blanks only TextBoxes that are direct children of the form, because Me.Controls holds no
    ''' controls nested inside panels or group boxes; On Error Resume Next skips any late-bound Text
    ''' assignment that fails.
    ''' </summary>
    Sub clearAllFields()
        On Error Resume Next
        Dim o As Object
        For Each o In Me.Controls
            If TypeOf o Is TextBox Then
                o.Text = ""
            End If
        Next
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If MsgBox(frmQuickLaunch.lblFullName.Text + " Are You Sure To Save The Record", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Jet's OLE DB provider binds ? markers by position, not by name, so the
                ' AddWithValue calls below must keep this order; SalesNo comes last because its
                ' marker is in the WHERE clause.
                str = "Update Sales set SalesDate=?,Customer=?,CustomerName=?,Address=?,SoldBy=?,Amount=?,Tax=?,AdditionalTax=?,Discount=?,TotalAmount=? where SalesNo=?"
                Dim cmd As New OleDbCommand(str, conn)
                ' Every value goes in as the text box's string, and Jet converts it to the
                ' column's type; text it can't convert throws into the Catch.
                cmd.Parameters.AddWithValue("@SalesDate", txtDate.Text)
                cmd.Parameters.AddWithValue("@Customer", txtCustomerNo.Text)
                cmd.Parameters.AddWithValue("@CustomerName", txtCustomerName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@SoldBy", txtSoldBy.Text)
                cmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                cmd.Parameters.AddWithValue("@Tax", txtTax.Text)
                cmd.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                cmd.Parameters.AddWithValue("@Discount", txtDiscount.Text)
                cmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                cmd.Parameters.AddWithValue("@SalesNo", txtSalesNo.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Records Updated Successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "GarvoVia")
                ' Reloads the Sales table behind frmSales's default instance so its bound view
                ' shows the saved values.
                frmSales.SalesTableAdapter.Fill(frmSales.PharmacyDataSet.Sales)

                clearAllFields()
                Me.Close()
            Else
                ' Answering No discards the edits: the fields are cleared and the form closes
                ' without touching the database.
                MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "No Modifications!")
                clearAllFields()
                Me.Close()
            End If
        Catch ex As Exception
            ' On any failure the form stays open with the user's input, and a connection that was
            ' opened stays open until the form closes.
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "GarvoVia")
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MsgBox("" + frmQuickLaunch.lblFullName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub frmSalesEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        conn.Close()
    End Sub
End Class
