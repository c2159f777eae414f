' Edits one item record in the pharmacy database. Whenever cost price or quantity changes, the
' stock value is recalculated as their product. Save writes every field back through a
' parameterized UPDATE keyed on the item number, using the form's single connection. That
' connection is opened on first Save and closed when the form closes. After a successful update,
' the form refreshes frmItems' Items table, clears its inputs and closes.
Imports System.Data.OleDb
Public Class frmItemsEdit
    ''' <summary>
    ''' One connection is shared by all Saves on this form; Save opens it only when closed, so a
    ''' retried Save reuses it.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    Sub clearAllFields()
        ' If assigning Text to any control fails, the loop skips to the next control instead of
        ' aborting.
        On Error Resume Next
        Dim o As Object
        For Each o In Me.Controls
            ' Only controls placed directly on the form are cleared, not those inside containers.
            If TypeOf o Is TextBox Or TypeOf o Is ComboBox Then
                o.Text = ""
            End If
        Next
    End Sub
    Private Sub txtQtyAvailable_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQtyAvailable.TextChanged
        Try
            ' CDbl throws on empty or non-numeric text, and the empty Catch leaves the previous
            ' stock value in place; for example, cost 2.5 and quantity 4 give 10.
            txtStockValue.Text = Val(CDbl(txtCostPrice.Text) * CDbl(txtQtyAvailable.Text))
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtCostPrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCostPrice.TextChanged
        Try
            txtStockValue.Text = Val(CDbl(txtCostPrice.Text) * CDbl(txtQtyAvailable.Text))
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Try
            txtStockValue.Text = Val(CDbl(txtCostPrice.Text) * CDbl(txtQtyAvailable.Text))
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If MsgBox(frmQuickLaunch.lblFullName.Text + " Are You Sure To Save The Record", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()

                End If
                ' OLE DB binds ? placeholders by position, not by name, so the AddWithValue calls
                ' below must stay in this exact order. All values are passed as text.
                str = "Update Items set MedicineName=?,ManufactruerName=?,BatchNo=?,CostPrice=?,SellPrice=?,QtyAvailable=?,StockValue=?,AdditionalNotes=?,ExpiryDate=? where ItemNo=(?)"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@MedicineName", txtName.Text)
                cmd.Parameters.AddWithValue("@ManufactruerName", cmbCompany.Text)
                cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmd.Parameters.AddWithValue("@CostPrice", txtCostPrice.Text)
                cmd.Parameters.AddWithValue("@SellPrice", txtSellingPrice.Text)
                cmd.Parameters.AddWithValue("@QtyAvailable", txtQtyAvailable.Text)
                cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmd.Parameters.AddWithValue("@AdditionalNotes", txtAdditionalNotes.Text)
                cmd.Parameters.AddWithValue("@ExpiryDate", txtExpiryDate.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Records Updated Successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "GarvoVia")
                ' Refills the other form's dataset so its Items table shows the saved values.
                frmItems.ItemsTableAdapter.Fill(frmItems.PharmacyDataSet.Items)

                clearAllFields()
                Me.Close()
            Else
                ' Answering No still clears the fields and closes the form, discarding the edits.
                MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "No Modifications!")
                clearAllFields()
                Me.Close()
            End If
        Catch ex As Exception
            ' On any failure the form stays open with the user's edits intact.
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "GarvoVia")
        End Try
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MsgBox("" + frmQuickLaunch.lblFullName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If

    End Sub
    Private Sub frmItemsEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the Manufacturer table into this form's dataset when the form loads.
        Me.ManufacturerTableAdapter.Fill(Me.PharmacyDataSet.Manufacturer)
    End Sub

    Private Sub frmItemsEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the shared connection whether or not a Save ever opened it.
        conn.Close()
    End Sub
End Class
