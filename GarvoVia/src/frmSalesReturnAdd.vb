' Records a return against an earlier sale in an Access database. The user picks a sale number
' from a grid of sales, which opens on click and is filtered by key presses; a sale that already
' has a row in SalesReturn is refused. For each item, a SalesItem lookup fills the sold quantity
' and price, and Items supplies the current stock. Typing a return quantity then computes the new
' stock, stock value and line amount. Add commits the stock change and a SalesReturnItem row and
' accumulates the totals; Save inserts the SalesReturn header from those totals and closes the
' form.
Imports System.Data.OleDb
Public Class frmSalesReturnAdd

    ''' <summary>
    ''' This one connection is shared by all handlers. Each handler opens it when closed and leaves
    ''' it open until the form closes.
    ''' </summary>
    Dim conn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>")

    ''' <summary>
    ''' Holds the SQL text for whichever handler is running; each handler assigns it before use, so
    ''' no value is meant to carry over between handlers.
    ''' </summary>
    Dim str As String

    Dim Flag As Boolean
    ''' <summary>
    ''' Only the form's direct Controls are visited, so text and combo boxes inside panels or group
    ''' boxes are not blanked. On Error Resume Next lets the loop go on past any control whose Text
    ''' cannot be set.
    ''' </summary>
    Public Sub clearAllFields()

        On Error Resume Next
        'selecting the controls on the form
        Dim ctrl As Object
        For Each ctrl In Controls
            'Checking whether the control is a textbox or combobox

            If TypeOf ctrl Is TextBox Or TypeOf ctrl Is ComboBox Then
                'Clearing the controls
                ctrl.Text = ""
            End If

        Next
    End Sub

    ''' <summary>
    ''' Lets the user dismiss the sales picker grid without choosing a row.
    ''' </summary>
    Private Sub frmSalesReturnAdd_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        dgrdSelectSales.Visible = False
    End Sub
     
    Private Sub frmSalesReturnAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.SalesTableAdapter.Fill(Me.PharmacyDataSet.Sales)

        dgrdSelectSales.Visible = False

        Try

            ' The tax rates come from the StoreInfo row named by the company label on
            ' frmQuickLaunch, read by column position (11 and 13). If no store matches, Rows(0)
            ' throws and the message box shows, leaving both rate boxes unchanged. Fill opens and
            ' closes conn itself when it is closed.
            str = "Select * from StoreInfo Where StoreName=?"
            Dim da As New OleDb.OleDbDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
            Dim dt As New DataTable
            da.Fill(dt)
            txtTaxRate.Text = dt.Rows(0).Item(11)
            txtAdditionalTaxRate.Text = dt.Rows(0).Item(13)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Refills Sales from the database each time, so sales added since the form loaded are also
    ''' fetched.
    ''' </summary>
    Private Sub txtSalesNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalesNo.Click

        dgrdSelectSales.Visible = True
        Me.SalesTableAdapter.Fill(PharmacyDataSet.Sales)

    End Sub

    ''' <summary>
    ''' At KeyPress time the box's Text does not yet hold the pressed character, so the query value
    ''' is whatever TextAfterKey returns for the box and key. The match is exact, not a prefix, so a
    ''' partly typed number usually shows an empty grid.
    ''' </summary>
    Private Sub txtSalesNo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSalesNo.KeyPress

        ' Any key with a nonzero character code runs the query, including Backspace (8) and Enter
        ' (13).
        If Asc(e.KeyChar) <> 0 Then

            Try
                If conn.State = ConnectionState.Closed Then

                    conn.Open()

                End If

                Dim cmd As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("Select * from Sales where SalesNo=?", conn)
                cmd.SelectCommand.Parameters.AddWithValue("?", TextAfterKey(txtSalesNo, e.KeyChar))

                Dim dts As DataSet = New DataSet
                cmd.Fill(dts, "Sales")
                dgrdSelectSales.DataSource = dts.Tables(0)
                dgrdSelectSales.Visible = True

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub txtSalesNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalesNo.TextChanged

    End Sub

    Private Sub dgrdSelectSales_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdSelectSales.CellContentClick
 
    End Sub

    ''' <summary>
    ''' Column 0 of the clicked row becomes the sales number. The other header fields are copied
    ''' from columns 1–5 only when SalesReturn has no row for that sale, which allows one return per
    ''' sale. The outer Catch swallows errors such as CurrentRow being Nothing on an empty grid, so
    ''' such a click does nothing.
    ''' </summary>
    Private Sub dgrdSelectSales_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdSelectSales.Click
        Dim i As Integer
        Try
            i = dgrdSelectSales.CurrentRow.Index
            txtSalesNo.Text = dgrdSelectSales.Item(0, i).Value

            Try
                str = "Select * from SalesReturn Where SalesNo=?"
                Dim da As New OleDb.OleDbDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("?", txtSalesNo.Text)
                Dim dt As New DataTable
                da.Fill(dt)
                ' For example, if sale 15 already appears in SalesReturn, picking 15 clears the
                ' box and shows the warning instead of filling the customer fields.
                If dt.Rows.Count = 0 Then

                    txtSalesDate.Text = dgrdSelectSales.Item(1, i).Value
                    txtCustomerNo.Text = dgrdSelectSales.Item(2, i).Value
                    txtCustomerName.Text = dgrdSelectSales.Item(3, i).Value
                    txtAddress.Text = dgrdSelectSales.Item(4, i).Value
                    txtSoldBy.Text = dgrdSelectSales.Item(5, i).Value
                    dgrdSelectSales.Visible = False

                Else

                    txtSalesNo.Clear()
                    MsgBox("The Selected Sales No. Exists In Sales Return", MsgBoxStyle.Critical)

                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
 
        Catch ex As Exception

        End Try
     
    End Sub

    ''' <summary>
    ''' Enter (Asc 13, equal to Keys.Enter) loads the sold line for this sale and item. It reads by
    ''' position: column 1 item no, 2 manufacturer, 3 medicine name, 4 sold quantity, 5 price.
    ''' txtQtyInStock holds the sold quantity, which txtReturnQty_TextChanged uses as the upper
    ''' limit.
    ''' </summary>
    Private Sub txtItemNo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress

        Try

            If Asc(e.KeyChar) = Keys.Enter Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select * from SalesItem Where ItemSalesNo=? and ItemNo=?"
                Dim da As New OleDb.OleDbDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("?", txtSalesNo.Text)
                da.SelectCommand.Parameters.AddWithValue("?", txtItemNo.Text)
                Dim dt As New DataTable
                da.Fill(dt)
                ' With no matching line, Rows(0) throws before any box changes, so the previous
                ' item's values stay and the catch shows the not-found message.
                txtItemNo.Text = dt.Rows(0).Item(1)
                txtMedicineName.Text = dt.Rows(0).Item(3)
                txtQtyInStock.Text = dt.Rows(0).Item(4)
                txtSalePrice.Text = dt.Rows(0).Item(5)
                txtManufacturer.Text = dt.Rows(0).Item(2)
                txtReturnQty.Select()
            End If
        Catch ex As Exception
            MsgBox("No Matching Record Found!", MsgBoxStyle.Critical, "GarvoVia")
        End Try
        ' This runs even when the sale line lookup failed. Column 7 of Items is read as the
        ' current stock level. On failure the previous level stays.
        Try
            If Asc(e.KeyChar) = Keys.Enter Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select * from Items Where ItemNo=?"
                Dim da As New OleDb.OleDbDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("?", txtItemNo.Text)
                Dim dt As New DataTable
                da.Fill(dt)
                txtStockLevel.Text = dt.Rows(0).Item(7)
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    ''' <summary>
    ''' Does the same two lookups as Enter in txtItemNo but first checks for an empty item box;
    ''' unlike Enter, it does not move focus to the return quantity.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        Try

            If txtItemNo.Text = "" Then
                MsgBox("Enter Item No.", MsgBoxStyle.Critical, "GarvoVia")
                Exit Sub
            End If

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from SalesItem Where ItemSalesNo=? and ItemNo=?"
            Dim da As New OleDb.OleDbDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("?", txtSalesNo.Text)
            da.SelectCommand.Parameters.AddWithValue("?", txtItemNo.Text)
            Dim dt As New DataTable
            da.Fill(dt)
            txtItemNo.Text = dt.Rows(0).Item(1)
            txtMedicineName.Text = dt.Rows(0).Item(3)
            txtQtyInStock.Text = dt.Rows(0).Item(4)
            txtSalePrice.Text = dt.Rows(0).Item(5)
            txtManufacturer.Text = dt.Rows(0).Item(2)
        Catch ex As Exception
            MsgBox("No Matching Record Found!", MsgBoxStyle.Critical, "GarvoVia")
        End Try
 
        ' Runs even when the SalesItem lookup failed. After a successful lookup, txtItemNo holds
        ' the value read back from SalesItem column 1.
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from Items Where ItemNo=?"
            Dim da As New OleDb.OleDbDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("?", txtItemNo.Text)
            Dim dt As New DataTable
            da.Fill(dt)
            txtStockLevel.Text = dt.Rows(0).Item(7)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The new quantity plus this item's quantity already listed in dgrdItems may not exceed the
    ''' sold quantity. Example: sold 10, grid holds 4, typing 7 gives 11 &gt; 10 and is cleared;
    ''' typing 6 gives 10 and is accepted. Clearing raises this event again with empty text, which
    ''' Val reads as 0.
    ''' </summary>
    Private Sub txtReturnQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtReturnQty.TextChanged
        Try

            If Val(txtReturnQty.Text) + ReturnedQty(txtItemNo.Text) > Val(txtQtyInStock.Text) Then

                MsgBox("Exceeding Sold Qty.", MsgBoxStyle.Critical, "GarvoVia")
                txtReturnQty.Clear()

            Else

                ' Example: stock level 50, return 6, price 2.5 gives quantity left 56, stock value
                ' 140 and line amount 15.
                txtQtyLeft.Text = Val(txtStockLevel.Text) + Val(txtReturnQty.Text)
                txtStockValue.Text = Val(txtQtyLeft.Text) * Val(txtSalePrice.Text)
                txtItemAmount.Text = Val(txtSalePrice.Text) * Val(txtReturnQty.Text)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Both writes share one transaction, so a failed insert rolls back the stock update in the
    ''' Catch. tran is set to Nothing after Commit, so a later error in the grid or total code does
    ''' not call Rollback on a committed transaction.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim tran As OleDb.OleDbTransaction = Nothing
        Try
            If txtItemNo.Text = "" Then

                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical, "GarvoVia")
                Exit Sub
            End If

            If txtReturnQty.Text = "" Then

                MsgBox("Please Enter Qty.", MsgBoxStyle.Critical, "GarvoVia")
                Exit Sub
            End If

            If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are You Sure To Add Items For Return ? " & vbCr & "You Cannot Restore the Items Once You Added..", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Stock is written first; the SalesReturnItem row follows in the same transaction.
                ' QtyAvailable takes the already-raised figure from txtQtyLeft.
                tran = conn.BeginTransaction()
                ' OleDb binds ? markers by position, so the parameters must be added in the order
                ' QtyAvailable, StockValue, ItemNo.
                str = "Update Items set QtyAvailable=?,StockValue=? where ItemNo=(?)"
                Dim cmd As New OleDb.OleDbCommand(str, conn, tran)
                cmd.Parameters.AddWithValue("?", txtQtyLeft.Text)
                cmd.Parameters.AddWithValue("?", CDbl(txtStockValue.Text))
                cmd.Parameters.AddWithValue("?", txtItemNo.Text)
                cmd.ExecuteNonQuery()

                ' With no column list, the seven values must follow SalesReturnItem's column
                ' order: return no, item no, manufacturer, medicine name, quantity, price, amount.
                str = "Insert into SalesReturnItem values(?,?,?,?,?,?,?)"

                Dim cmd1 As New OleDb.OleDbCommand(str, conn, tran)
                cmd1.Parameters.AddWithValue("?", txtSalesReturnNo.Text)
                cmd1.Parameters.AddWithValue("?", txtItemNo.Text)
                cmd1.Parameters.AddWithValue("?", txtManufacturer.Text)
                cmd1.Parameters.AddWithValue("?", txtMedicineName.Text)
                cmd1.Parameters.AddWithValue("?", txtReturnQty.Text)
                cmd1.Parameters.AddWithValue("?", txtSalePrice.Text)
                cmd1.Parameters.AddWithValue("?", CDbl(txtItemAmount.Text))
                cmd1.ExecuteNonQuery()
                tran.Commit()
                tran = Nothing
                ' Rows.Add returns the new row's index. Columns 0 (item no) and 2 (quantity) are
                ' what ReturnedQty later sums for the limit check.
                Dim rowID As Integer = dgrdItems.Rows.Add
                dgrdItems.Item(0, rowID).Value = txtItemNo.Text
                dgrdItems.Item(1, rowID).Value = txtMedicineName.Text
                dgrdItems.Item(2, rowID).Value = txtReturnQty.Text
                dgrdItems.Item(3, rowID).Value = txtSalePrice.Text
                dgrdItems.Item(4, rowID).Value = txtItemAmount.Text

                'Getting the Calculations
                lblTax.Text = "Tax @ " & txtTaxRate.Text & "%"
                lblAdditionalTax.Text = "Add. Tax @ " & txtAdditionalTaxRate.Text & "%"
                txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)
                ' Tax is recomputed each time on the whole running amount. Example: amount 100
                ' plus item 15 gives 115; at 5% tax 5.75, at 2% additional tax 2.3, total 123.05.
                txtTax.Text = Val(txtAmount.Text * txtTaxRate.Text / 100)
                txtAdditionalTax.Text = Val(txtAmount.Text * txtAdditionalTaxRate.Text / 100)
                txtTotalAmount.Text = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text)

                txtItemNo.Text = ""
                txtMedicineName.Clear()
                txtQtyInStock.Clear()
                txtReturnQty.Clear()
                txtSalePrice.Clear()
                txtItemAmount.Clear()

            Else

                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information, "GarvoVia")
                txtItemNo.Text = ""
                txtMedicineName.Clear()
                txtQtyInStock.Clear()
                txtReturnQty.Clear()
                txtSalePrice.Clear()
                txtItemAmount.Clear()
            End If

        Catch ex As Exception
            If tran IsNot Nothing Then tran.Rollback()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        End Try

    End Sub

    ''' <summary>
    ''' Inserts only the header, outside any transaction. Item rows and stock changes committed
    ''' earlier by Add are not touched by either answer to the prompt, and both answers clear the
    ''' fields and close the form.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Try
            If txtAdditionalNotes.Text = "" Then

                txtAdditionalNotes.Text = "-"
            End If

            If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are you Sure TO Save The Records ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                ' The thirteen positional values must follow SalesReturn's column order; amount
                ' and tax totals are the figures accumulated by btnAdd_Click.
                str = "insert into SalesReturn values (?,?,?,?,?,?,?,?,?,?,?,?,?)"

                Dim cmd As New OleDb.OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("?", txtSalesReturnNo.Text)
                cmd.Parameters.AddWithValue("?", txtDate.Text)
                cmd.Parameters.AddWithValue("?", txtSalesNo.Text)
                cmd.Parameters.AddWithValue("?", txtSalesDate.Text)
                cmd.Parameters.AddWithValue("?", txtCustomerNo.Text)
                cmd.Parameters.AddWithValue("?", txtCustomerName.Text)
                cmd.Parameters.AddWithValue("?", txtAddress.Text)
                cmd.Parameters.AddWithValue("?", txtSoldBy.Text)
                cmd.Parameters.AddWithValue("?", txtAmount.Text)
                cmd.Parameters.AddWithValue("?", txtTax.Text)
                cmd.Parameters.AddWithValue("?", txtAdditionalTax.Text)
                cmd.Parameters.AddWithValue("?", CDbl(txtTotalAmount.Text))
                cmd.Parameters.AddWithValue("?", txtAdditionalNotes.Text)

                cmd.ExecuteNonQuery()
                MsgBox("Records Added Successfully", MsgBoxStyle.Information, "GarvoVia")

                clearAllFields()
                ' Refills the SalesReturn table in frmSalesReturn's data set so that form reflects
                ' the new header.
                frmSalesReturn.SalesReturnTableAdapter.Fill(frmSalesReturn.PharmacyDataSet.SalesReturn)


                dgrdItems.Rows.Clear()
                Me.Close()

            Else

                MsgBox("Process Was Cancelled!!", MsgBoxStyle.Exclamation, "GarvoVia")
                clearAllFields()
                dgrdItems.Rows.Clear()
                Me.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then

            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Closes the connection shared by all handlers; closing an already closed OleDbConnection has
    ''' no effect.
    ''' </summary>
    Private Sub frmSalesReturnAdd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        conn.Close()
    End Sub

    ''' <summary>
    ''' Sums column 2 (quantity) of every dgrdItems row whose column 0 equals itemNo exactly,
    ''' skipping the new-row placeholder. Convert.ToString turns an empty cell into "", which Val
    ''' reads as 0. Example: rows for item A with 3 and 1 give 4. Only lines added on this form are
    ''' counted.
    ''' </summary>
    Private Function ReturnedQty(ByVal itemNo As String) As Double
        Dim total As Double = 0
        For Each row As DataGridViewRow In dgrdItems.Rows
            If Not row.IsNewRow AndAlso Convert.ToString(row.Cells(0).Value) = itemNo Then
                total += Val(Convert.ToString(row.Cells(2).Value))
            End If
        Next
        Return total
    End Function
End Class
