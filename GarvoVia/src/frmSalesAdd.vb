Imports System.Data.OleDb
Public Class frmSalesAdd
    ''' <summary>
    ''' One connection is shared by the load query, the stock update, the item insert and the sale
    ''' insert. btnAdd and btnSave open it only when it is closed, and it stays open until the form
    ''' closes.
    ''' </summary>
    Dim conn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>")
    ''' <summary>
    ''' Holds the SQL text of the latest query. Load, add and save each overwrite it just before
    ''' building their command.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean

    ''' <summary>
    ''' The loop walks only Me.Controls, the form's direct children, and does not descend into
    ''' containers. On Error Resume Next lets a failed assignment move on to the next control.
    ''' </summary>
    Public Sub clearAllFields()
        On Error Resume Next
        '*****************************
        'This Subroutine Clear All Field 
        '******************************
        Dim C As Object
        ' C is declared as Object, so C.Text is resolved late, at run time.
        For Each C In Me.Controls
            If TypeOf C Is TextBox Or TypeOf C Is System.Windows.Forms.ComboBox Then C.Text = ""
        Next

    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmSalesAdd_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the connection that btnAdd and btnSave may have opened.
        conn.Close()
    End Sub

    Private Sub frmSalesAdd_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

    End Sub

    ''' <summary>
    ''' The confirmation names the user shown on frmQuickLaunch. Answering No leaves the form open.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'This Event Handles Closing PopForm

        If MsgBox("" + frmQuickLaunch.lblFullName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Fills the customer type, customer and item tables of PharmacyDataSet and hides the item
    ''' selection grid. It then loads the tax rates from the StoreInfo row whose StoreName matches
    ''' the company name shown on frmQuickLaunch.
    ''' </summary>
    Private Sub frmSalesAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.CustomerTypesTableAdapter.Fill(Me.PharmacyDataSet.CustomerTypes)

        Try
            Me.CustomerTableAdapter.Fill(Me.PharmacyDataSet.Customer)

            Me.ItemsTableAdapter.Fill(Me.PharmacyDataSet.Items)

            dgrdSelectItems.Visible = False

            Try
                ' OleDb binds ? markers by position, not by name, so the parameter order must
                ' follow the markers.
                str = "Select * from StoreInfo Where StoreName=?"

                Dim adapter As New OleDb.OleDbDataAdapter(str, conn)
                adapter.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                Dim table As New DataTable
                adapter.Fill(table)

                ' Columns are read by index: 11 fills the tax rate and 13 the additional tax rate.
                ' If no store row matches, Rows(0) throws, the inner Catch shows the message and
                ' both rate boxes keep their text. btnAdd then reads an empty rate as 0 through
                ' Val.
                txtTaxRate.Text = table.Rows(0)(11)
                txtAdditionalTaxRate.Text = table.Rows(0)(13)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        End Try
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

        ' Opens the item picker modally, so this form waits until the picker closes.
        frmSalesAddSelectItem.ShowDialog()
    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    Private Sub dgrdSelectItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdSelectItems.CellContentClick

    End Sub

    Private Sub dgrdSelectItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdSelectItems.Click

    End Sub


    ''' <summary>
    ''' Runs on every keystroke in the quantity box. Clearing the box raises this event again with
    ''' an empty text, which Val reads as 0. For example, with stock 10, typing 12 shows the message
    ''' and clears the box; the re-entry then sets quantity left to 10 and item amount to 0.
    ''' </summary>
    Private Sub txtSaleQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSaleQty.TextChanged
        Try
            If Val(txtSaleQty.Text) > Val(txtQtyInStock.Text) Then
                MsgBox("Sale Qty Cannot Be More Than Current Stock Level", MsgBoxStyle.Critical, "Low Stock Level")
                txtSaleQty.Clear()
                Exit Sub
            Else
                txtQtyLeft.Text = Val(txtQtyInStock.Text) - Val(txtSaleQty.Text)
                ' Val reads each box as a Double. With stock 50, sale 5, cost
                ' 2 and price 3, this gives a quantity left of 45, a stock value of 90 and an item
                ' amount of 15. An empty box counts as 0.
                txtStockValue.Text = Val(txtQtyLeft.Text) * Val(txtCostPrice.Text)
                txtItemAmount.Text = Val(txtSaleQty.Text) * Val(txtSalePrice.Text)

            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtSalePrice_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSalePrice.KeyPress

    End Sub

    Private Sub txtSalePrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalePrice.TextChanged

        Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Total keeps the fractional part of the sum. For example, 15 + 0.75 + 0.3 = 16.05 is
    ''' stored as 16.05. Discount is later taken from this value.
    ''' </summary>
    Dim Total As Double
    ''' <summary>
    ''' Checks the inputs and asks for confirmation. It then lowers the item's stock in Items,
    ''' records the line in SalesItem, adds it to dgrdItems and recomputes the sale totals. The two
    ''' statements run one after the other on the shared connection, and any error is shown by the
    ''' Catch.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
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
            If txtCustomerNo.Text = "" Then
                ' The "-" placeholder also satisfies btnSave's check for an empty customer number.
                txtCustomerNo.Text = "-"
            End If
            If MsgBox("Are You Sure To Add Items ? " + vbCr + "You Cannot Restore the Items Once You Add", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' Values bind in marker order: quantity left, stock value, then item number. All
                ' three are passed as the text box strings.
                str = "Update Items set QtyAvailable=?,StockValue=? where ItemNo=(?)"
                Dim command1 As New OleDbCommand(str, conn)
                command1.Parameters.AddWithValue("@QtyAvailable", txtQtyLeft.Text)
                command1.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                command1.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                command1.ExecuteNonQuery()

                'Insert Sales Information into Sales Items For Report Purposes

                str = "Insert into SalesItem values(?,?,?,?,?,?,?)"
                ' With no column list, the seven values must follow the column order of the
                ' SalesItem table.
                Dim command2 As New OleDbCommand(str, conn)
                command2.Parameters.AddWithValue("@SalesNo", txtSalesNo.Text)
                command2.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                command2.Parameters.AddWithValue("@Manufacturer", txtManufacturer.Text)
                command2.Parameters.AddWithValue("@MedicineName", txtMedicineName.Text)
                command2.Parameters.AddWithValue("@SaleQty", txtSaleQty.Text)
                command2.Parameters.AddWithValue("@SalePrice", txtSalePrice.Text)
                command2.Parameters.AddWithValue("@ItemAmount", txtItemAmount.Text)
                command2.ExecuteNonQuery()

                Dim i As Integer
                ' Rows.Add returns the new row's index. Cells 0 to 4 take item number, name,
                ' quantity, price and amount.
                i = dgrdItems.Rows.Add()
                dgrdItems.Item(0, i).Value = txtItemNo.Text
                dgrdItems.Item(1, i).Value = txtMedicineName.Text
                dgrdItems.Item(2, i).Value = txtSaleQty.Text
                dgrdItems.Item(3, i).Value = txtSalePrice.Text
                dgrdItems.Item(4, i).Value = txtItemAmount.Text
                lblTax.Text = "Tax @ " + txtTaxRate.Text + "%"
                lblAdditionalTax.Text = "Add. Tax @ " + txtAdditionalTaxRate.Text + "%"

                ' txtAmount accumulates item amounts, while both taxes are recomputed on the whole
                ' amount each time. For example, with a 5% rate, a first item of 15 gives tax
                ' 0.75; adding an item of 10 makes the amount 25 and the tax 1.25.
                txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)

                txtTax.Text = Val(txtAmount.Text) * Val(txtTaxRate.Text) / 100
                txtAdditionalTax.Text = Val(txtAmount.Text) * Val(txtAdditionalTaxRate.Text) / 100

                Total = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text)
                ' Total stays in the field so txtDiscount_TextChanged can subtract a new discount
                ' from it. For example, Total 26.25 with discount 2 shows 24.25.
                txtTotalAmount.Text = Total - Val(txtDiscount.Text)

                txtItemNo.Text = ""
                txtMedicineName.Clear()
                ' The stock box is cleared before the quantity box. When clearing txtSaleQty
                ' re-enters txtSaleQty_TextChanged, both read as 0, so quantity left, stock value
                ' and item amount become 0.
                txtQtyInStock.Clear()
                txtSaleQty.Clear()
                txtSalePrice.Clear()
                txtItemAmount.Clear()
            Else

                ' This cancel path changes nothing in the database and only clears the item entry
                ' boxes.
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information, "GarvoVia")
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


    ''' <summary>
    ''' Total is converted to text and read back by Val. Before any item is added, Total is 0, so a
    ''' discount of 5 shows -5.
    ''' </summary>
    Private Sub txtDiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDiscount.TextChanged
        Try
            txtTotalAmount.Text = Val(Total) - Val(txtDiscount.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Requires a customer number, then writes the sale header to Sales, refreshes frmSales and
    ''' closes. Both the Yes and the No branch close the form. Item lines and stock changes made
    ''' earlier by btnAdd remain in the database either way.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtCustomerNo.Text = "" Then
                MsgBox("Please Enter Patient Reg. No!", MsgBoxStyle.Critical, "GarvoVia")
                Exit Sub
            End If
            If txtDiscount.Text = "" Then
                ' Setting the text raises txtDiscount_TextChanged, which sets the total to Total
                ' minus 0.
                txtDiscount.Text = "0"
            End If
            If MsgBox("" + frmQuickLaunch.lblFullName.Text + "Are you Sure TO Save The Records ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' The twelve markers bind in the order the parameters are added below, which must
                ' follow the Sales column order.
                str = "insert into Sales values (?,?,?,?,?,?,?,?,?,?,?,?)"
                Dim command As New OleDbCommand(str, conn)
                command.Parameters.AddWithValue("@SalesNo", txtSalesNo.Text)
                command.Parameters.AddWithValue("@SalesDate", txtDate.Text)
                command.Parameters.AddWithValue("@CustomerType", cmbCustomerType.Text)
                command.Parameters.AddWithValue("@CustomerNo", txtCustomerNo.Text)
                command.Parameters.AddWithValue("@CustomerName", txtCustomerName.Text)
                command.Parameters.AddWithValue("@Address", txtAddress.Text)
                command.Parameters.AddWithValue("@SoldBy", txtSoldBy.Text)
                command.Parameters.AddWithValue("@Amount", txtAmount.Text)
                command.Parameters.AddWithValue("@Tax", txtTax.Text)
                command.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                command.Parameters.AddWithValue("@Discount", txtDiscount.Text)
                command.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)

                command.ExecuteNonQuery()
                MsgBox("Records Added Successfully", MsgBoxStyle.Information, "GarvoVia")
                ' Clearing the boxes raises their TextChanged handlers, so the quantity and
                ' discount handlers run again on empty text.
                Call clearAllFields()

                ' Reloads the Sales table on the default frmSales instance so its list includes
                ' the new record.
                frmSales.SalesTableAdapter.Fill(frmSales.PharmacyDataSet.Sales)

                dgrdItems.Rows.Clear()
                Me.Close()
            Else
                MsgBox("Process Was Cancelled!!", MsgBoxStyle.Exclamation, "GarvoVia")
                Call clearAllFields()
                dgrdItems.Rows.Clear()
                Me.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")

        End Try
    End Sub

    Private Sub txtCustomerNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomerNo.Click

        ' Reloads customers from the database on every click, so customers added since the form
        ' loaded become available.
        Me.CustomerTableAdapter.Fill(Me.PharmacyDataSet.Customer)

    End Sub

    Private Sub txtCustomerNo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCustomerNo.KeyPress

    End Sub


    Private Sub txtCustomerNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomerNo.TextChanged

    End Sub


    Private Sub dgrd_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub txtAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged

    End Sub

    Private Sub txtMedicineName_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtMedicineName.TextChanged

    End Sub
End Class
