' Records a purchase from a vendor. The user picks a vendor and items through two lookup grids
' that are filled as keys are typed. Each confirmed item at once raises that item's stock, writes
' a PurchaseItem row, adds a line to the items grid and recomputes the running amount, taxes and
' total. Save then writes one Purchase header row under the same number and closes the form. Tax
' rates come from the store record read at load, and the pre-discount total is kept in a field so
' the discount box can subtract from it.
Imports System.Data.OleDb
Public Class frmPurchaseAdd
    ''' <summary>
    ''' Every handler shares this connection. Each one opens it only if it is closed and then leaves
    ''' it open, and FormClosed closes it.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>")
    Dim str As String
    Dim Flag As Boolean
    ''' <summary>
    ''' Holds the amount plus both taxes. It is set on each Add and read by the discount handler,
    ''' and as an Integer it holds only whole numbers.
    ''' </summary>
    Dim Total As Integer

    Public Sub clearAllFields()
        ' Errors are skipped so that one failing assignment does not stop the loop.
        On Error Resume Next
        Dim ctr As Object
        ' Me.Controls holds only the form's direct children, so boxes inside containers are not
        ' reached. Clearing txtDiscount here also raises its TextChanged handler, which resets the
        ' total box to Total.
        For Each ctr In Me.Controls
            If TypeOf ctr Is TextBox Or TypeOf ctr Is ComboBox Then
                ctr.Text = ""
            End If
        Next
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click
        ' Opens the item picker modally, so this handler waits here until the picker closes.
        frmPurchaseAddSelectItem.ShowDialog()
    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        ' KeyPress fires before the typed character reaches Text, so the lookup uses the text as
        ' it will be after this key.
        If Asc(e.KeyChar) <> 0 Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' OleDb fills each ? by position, not by the @ name, so parameters must be added
                ' in the order of the ? marks. A new adapter and DataSet are built on every key,
                ' and the result replaces the grid's source; no match shows an empty grid.
                Dim adapter5 As New OleDbDataAdapter("Select * from Items where ItemNo=?", conn)
                adapter5.SelectCommand.Parameters.AddWithValue("@ItemNo", TextAfterKey(txtItemNo, e.KeyChar))
                Dim table5 As New DataSet
                adapter5.Fill(table5, "Items")
                dgrdSelectItems.DataSource = table5.Tables(0)
                dgrdSelectItems.Visible = True
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub txtItemNo_RightToLeftChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.RightToLeftChanged
    End Sub
    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

   
    Private Sub frmPurchaseAdd_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick
        ' Double-clicking the form hides both lookup grids without choosing anything.
        dgrdSelectItems.Visible = False
        dgrd.Visible = False
    End Sub

    Private Sub frmPurchaseAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' = binds tighter than And, so this tests Ctrl held together with F.
        If e.Control And e.KeyCode = Keys.F Then
            frmPurchaseAddSelectItem.ShowDialog()
            dgrd.Visible = False
        End If
    End Sub
    Private Sub frmPurchaseAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These fills load the typed dataset before the tax lookup, so a failure there still
        ' leaves the lists loaded.
        Me.VendorTableAdapter.Fill(Me.PharmacyDataSet.Vendor)
        Me.ItemsTableAdapter.Fill(Me.PharmacyDataSet.Items)
        dgrdSelectItems.Visible = False
        dgrd.Visible = False
        '--------------- Taxes ----------------
        Try
            str = "Select * from StoreInfo Where StoreName=?"
            Dim Adapter11 As New OleDbDataAdapter(str, conn)
            ' The store is matched on the company name shown on frmQuickLaunch, so that label must
            ' be set before this form loads.
            Adapter11.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            Dim table11 As New DataTable
            ' Fill opens and closes conn itself when it is closed, so the connection is still
            ' closed after Load.
            Adapter11.Fill(table11)
            ' Columns 11 and 13 of the first matching row give the two rates. With no matching
            ' store, Rows(0) throws, the message shows, and the rate boxes keep their designer
            ' text.
            txtTaxRate.Text = table11.Rows(0).Item(11)
            txtAdditionalTaxRate.Text = table11.Rows(0).Item(13)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        '-------------------------------------------------

    End Sub

    Private Sub dgrdSelectItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdSelectItems.CellContentClick

    End Sub

    Private Sub dgrdSelectItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdSelectItems.Click
        Try
            ' With no current row this line throws, and the empty Catch quietly ignores the click.
            Dim selected1 As Integer = dgrdSelectItems.CurrentRow.Index
            txtExpiryDate.Text = dgrdSelectItems.Item(9, selected1).Value
            If txtExpiryDate.Text < txtDate.Text Then
                MsgBox("The Selected Medicine Expired! Please Check Stock", MsgBoxStyle.Critical)
            Else
                ' The code reads columns 0, 2, 4 and 6 as item number, name, price and stock, then
                ' moves focus to the quantity box.
                txtItemNo.Text = dgrdSelectItems.Item(0, selected1).Value
                txtMedicineName.Text = dgrdSelectItems.Item(2, selected1).Value
                txtSalePrice.Text = dgrdSelectItems.Item(4, selected1).Value
                txtQtyInStock.Text = dgrdSelectItems.Item(6, selected1).Value
                txtSaleQty.Select()
                dgrdSelectItems.Visible = False
            End If
        Catch ex As Exception

        End Try


    End Sub
    Private Sub txtSaleQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSaleQty.TextChanged
        Try
            ' The purchased quantity is added to stock. For example, 20 in stock and 5 bought
            ' gives 25 left; at a price of 4 the stock value is 100 and the line amount is 20.
            txtQtyLeft.Text = Val(txtQtyInStock.Text) + Val(txtSaleQty.Text)

            ' Val reads each box as a number. An empty box counts as 0.
            txtStockValue.Text = Val(txtQtyLeft.Text) * Val(txtSalePrice.Text)

            txtItemAmount.Text = Val(txtSaleQty.Text) * Val(txtSalePrice.Text)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtSalePrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalePrice.TextChanged
        Try
            ' Mirrors the quantity handler, so a change in either box refreshes the line amount.
            txtItemAmount.Text = Val(txtSaleQty.Text) * Val(txtSalePrice.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' Only emptiness is checked; any other text reaches the Val calls and the writes
            ' below.
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical, "GarvoVia")
                Exit Sub
            End If
            If txtSaleQty.Text = "" Then
                MsgBox("Please Enter Qty.", MsgBoxStyle.Critical, "GarvoVia")
                Exit Sub
            End If
            If txtSalePrice.Text = "" Then
                MsgBox("Please Enter Sale Price!", MsgBoxStyle.Critical, "GarvoVia")
                Exit Sub
            End If
            If txtVendorName.Text = "" Then
                ' Ensures the header that Save writes later never holds an empty vendor name.
                txtVendorName.Text = "-"
            End If

            ' On Yes, both writes below run immediately, before Save; cancelling Save later leaves
            ' the new stock and the PurchaseItem row in place.
            If MsgBox("Are You Sure To Add Items ? " + vbCr + "You Cannot Restore the Items Once You Add", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Qty left and stock value come from the TextChanged handlers, so they reflect the
                ' quantity typed before this click.
                str = "Update Items set QtyAvailable=?,StockValue=? where ItemNo=(?)"
                Dim Adapter2 As New OleDbCommand(str, conn)
                Adapter2.Parameters.AddWithValue("@QtyAvailable", txtQtyLeft.Text)
                Adapter2.Parameters.AddWithValue("@StockValue", CDbl(txtStockValue.Text))
                Adapter2.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                Adapter2.ExecuteNonQuery()

                ' There is no column list, so the six values must follow the PurchaseItem column
                ' order. txtSalesNo ties these rows to the header that Save writes.
                str = "Insert into PurchaseItem values(?,?,?,?,?,?)"
                Dim adapter3 As New OleDbCommand(str, conn)
                adapter3.Parameters.AddWithValue("@PurchaseNo", txtSalesNo.Text)
                adapter3.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                adapter3.Parameters.AddWithValue("@MedicineName", txtMedicineName.Text)
                adapter3.Parameters.AddWithValue("@Qty", txtSaleQty.Text)
                adapter3.Parameters.AddWithValue("@Price", txtSalePrice.Text)
                adapter3.Parameters.AddWithValue("@Amount", CDbl(txtItemAmount.Text))
                adapter3.ExecuteNonQuery()
                '-------------  Print Items UNDER ADD ITEMS BUTTON -------------
                ' Rows.Add returns the index of the new row.
                Dim rowIndex As Integer = dgrdItems.Rows.Add
                ' The grid columns mirror the values just inserted and give the user a running
                ' list of the purchase.
                dgrdItems.Item(0, rowIndex).Value = txtItemNo.Text 'Stock No.
                dgrdItems.Item(1, rowIndex).Value = txtMedicineName.Text 'Item Name(Category)
                dgrdItems.Item(2, rowIndex).Value = txtSaleQty.Text 'Qty.
                dgrdItems.Item(3, rowIndex).Value = txtSalePrice.Text 'Price
                dgrdItems.Item(4, rowIndex).Value = txtItemAmount.Text 'Amount

                '-----------------------Calculations--------------------
                lblTax.Text = "Tax @ " & txtTaxRate.Text & "%"
                lblAdditionalTax.Text = "Add. Tax @ " & txtAdditionalTaxRate.Text & "%"
                ' txtAmount accumulates across Adds, and the taxes are recomputed on the whole
                ' running amount. For example, lines of 100 and 50 give 150; at 10% and 2% the
                ' taxes are 15 and 3, and Total is 168.
                txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)
                ' The arithmetic coerces the text to numbers. A non-numeric rate box throws here,
                ' after both database writes have already run.
                txtTax.Text = Val(txtAmount.Text * txtTaxRate.Text / 100)
                txtAdditionalTax.Text = Val(txtAmount.Text * txtAdditionalTaxRate.Text / 100)
                Total = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text)
                txtTotalAmount.Text = Total
                ' Clearing the quantity and price raises their handlers, which write zeros into
                ' the amount boxes, so txtItemAmount is cleared last to leave it empty.
                txtItemNo.Text = ""
                txtMedicineName.Clear()
                txtQtyInStock.Clear()
                txtSaleQty.Clear()
                txtSalePrice.Clear()
                txtItemAmount.Clear()
            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information, "GarvoVia")
                ' Declining clears only the entry boxes; the items grid and the running totals
                ' stay as they were.
                txtItemNo.Text = ""
                txtMedicineName.Clear()
                txtQtyInStock.Clear()
                txtSaleQty.Clear()
                txtSalePrice.Clear()
                txtItemAmount.Clear()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' An empty discount is stored as 0.
            If txtDiscount.Text = "" Then
                txtDiscount.Text = "0"
            End If
            If MsgBox(frmQuickLaunch.lblFullName.Text + ", Are you Sure To Save The Records ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Ten positional values in Purchase column order. The total is the discounted
                ' figure shown in txtTotalAmount.
                str = "insert into Purchase values (?,?,?,?,?,?,?,?,?,?)"
                Dim adapter13 As New OleDbCommand(str, conn)
                adapter13.Parameters.AddWithValue("@PurchaseNo", txtSalesNo.Text)
                adapter13.Parameters.AddWithValue("@PurchaseDate", txtDate.Text)
                adapter13.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                adapter13.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                adapter13.Parameters.AddWithValue("@Address", txtAddress.Text)
                adapter13.Parameters.AddWithValue("@Amount", txtAmount.Text)
                adapter13.Parameters.AddWithValue("@Tax", txtTax.Text)
                adapter13.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                adapter13.Parameters.AddWithValue("@Discount", txtDiscount.Text)
                adapter13.Parameters.AddWithValue("@TotalAmount", CDbl(txtTotalAmount.Text))
                adapter13.ExecuteNonQuery()
                MsgBox("Records Added Successfully", MsgBoxStyle.Information, "GarvoVia")
                Call clearAllFields()
                ' Refreshes frmPurchase's table so that its list includes the new header.
                frmPurchase.PurchaseTableAdapter.Fill(frmPurchase.PharmacyDataSet.Purchase)

                dgrdItems.Rows.Clear()
                Me.Close()


            Else
                MsgBox("Process Was Cancelled!!", MsgBoxStyle.Exclamation, "GarvoVia")
                ' No header row is written on this path, but the rows and stock changes already
                ' stored by each Add remain.
                Call clearAllFields()
                dgrdItems.Rows.Clear()
                Me.Close()
            End If
            
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closing raises FormClosed, which closes the shared connection.
        If MsgBox("" + frmQuickLaunch.lblFullName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub txtVendorNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.Click
        ' Shows the vendor grid and reloads the Vendor table of the typed dataset filled at Load.
        dgrd.Visible = True
        Me.VendorTableAdapter.Fill(Me.PharmacyDataSet.Vendor)
    End Sub

    ''' <summary>
    ''' As with the item lookup, the query sees the text with the key just pressed.
    ''' </summary>
    Private Sub txtVendorNo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVendorNo.KeyPress
        If Asc(e.KeyChar) <> 0 Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Follows the item lookup pattern: each keystroke rebuilds the query and replaces
                ' dgrd's source with the matches.
                Dim adapter10 As New OleDbDataAdapter("Select * from Vendor where VendorNo=?", conn)
                adapter10.SelectCommand.Parameters.AddWithValue("@VendorNo", TextAfterKey(txtVendorNo, e.KeyChar))
                Dim dset10 As New DataSet
                adapter10.Fill(dset10, "Vendor")
                dgrd.DataSource = dset10.Tables(0)
                dgrd.Visible = True

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtVendorNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.TextChanged

    End Sub

    Private Sub dgrd_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrd.CellContentClick

    End Sub

    Private Sub dgrd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrd.Click
        ' This handler has no Try, so this guard stops a click on an empty grid from throwing.
        If dgrd.CurrentRow Is Nothing Then Exit Sub
        Dim selected8 As Integer = dgrd.CurrentRow.Index
        txtVendorNo.Text = dgrd.Item(0, selected8).Value
        txtVendorName.Text = dgrd.Item(1, selected8).Value
        ' Vendor columns 2 and 3 are joined with a comma into the single address box saved with
        ' the header.
        txtAddress.Text = dgrd.Item(2, selected8).Value & ", " & dgrd.Item(3, selected8).Value
        dgrd.Visible = False
    End Sub

    Private Sub txtDiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDiscount.TextChanged
        Try
            ' Subtracts from the stored Total rather than from the box, so repeated edits never
            ' stack. With Total 168, a discount of 8 shows 160, and then 10 shows 158.
            txtTotalAmount.Text = Val(Total) - Val(txtDiscount.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtQtyLeft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtyLeft.TextChanged

    End Sub

    Private Sub txtStockValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStockValue.TextChanged

    End Sub

    Private Sub frmPurchaseAdd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the connection that the handlers left open.
        conn.Close()
    End Sub
End Class
