Imports System.Data.OleDb
''' <summary>
''' Records a return to the vendor against one earlier purchase. Added items lower stock at once;
''' Save writes the header with the totals.
''' </summary>
Public Class frmPurchaseReturnAdd
    ''' <summary>
    ''' One connection per form instance: the lookup adapters open and close it themselves when it
    ''' is closed, while Add Items and Save open it and leave it open until FormClosed.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>")
    ''' <summary>
    ''' Holds the SQL text of whichever command is being built.
    ''' </summary>
    Dim str As String

    ''' <summary>
    ''' Blanks every text box placed directly on the form; ctrl is an Object, so ctrl.Text is late
    ''' bound, and On Error Resume Next moves past any control that raises an error.
    ''' </summary>
    Public Sub clearAllFields()
        On Error Resume Next
        Dim ctrl As Object
        For Each ctrl In Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Double-clicking the form's background hides the purchase picker without choosing a row.
    ''' </summary>
    Private Sub frmPurchaseReturnAdd_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        dgrdSelectPurchase.Visible = False
    End Sub

    ''' <summary>
    ''' The picker grid starts hidden; the tax rates come from the StoreInfo row whose StoreName
    ''' matches the company name shown on quick launch.
    ''' </summary>
    Private Sub frmPurchaseReturnAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgrdSelectPurchase.Visible = False
        Try
            str = "Select * from StoreInfo Where StoreName=?"
            Dim da As New OleDbDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
            Dim dt As New DataTable
            da.Fill(dt)
            ' Columns 11 and 13 of StoreInfo are the two tax rates.
            txtTaxRate.Text = dt.Rows(0).Item(11)
            txtAdditionalTaxRate.Text = dt.Rows(0).Item(13)
        Catch ex As Exception
            ' With no matching store row, Rows(0) throws and this message appears; the rate boxes
            ' stay empty, and Val reads them as 0 in the tax sums.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the purchase number box loads every Purchase row into the picker and shows it; the
    ''' box itself is filled only by choosing a row.
    ''' </summary>
    Private Sub txtSalesNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalesNo.Click
        Try
            Dim da As New OleDbDataAdapter("Select * from Purchase", conn)
            Dim dt As New DataTable
            da.Fill(dt)
            dgrdSelectPurchase.DataSource = dt
            dgrdSelectPurchase.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgrdSelectPurchase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdSelectPurchase.Click
        ' With no current row there is nothing to pick.
        If dgrdSelectPurchase.CurrentRow Is Nothing Then Exit Sub
        Dim i As Integer = dgrdSelectPurchase.CurrentRow.Index
        ' The columns follow Purchase: PurchaseNo, PurchaseDate, Vendor, VendorName, Address.
        txtSalesNo.Text = dgrdSelectPurchase.Item(0, i).Value
        Try
            str = "Select * from PurchaseReturn Where PurchaseNo=?"
            Dim da As New OleDbDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("?", txtSalesNo.Text)
            Dim dt As New DataTable
            da.Fill(dt)
            ' Only one return is allowed per purchase.
            If dt.Rows.Count = 0 Then
                ' The rest of the header is copied only when no return exists yet; otherwise the
                ' picker stays visible for another choice.
                txtSalesDate.Text = dgrdSelectPurchase.Item(1, i).Value
                txtVendorNo.Text = dgrdSelectPurchase.Item(2, i).Value
                txtVendorName.Text = dgrdSelectPurchase.Item(3, i).Value
                txtAddress.Text = dgrdSelectPurchase.Item(4, i).Value
                dgrdSelectPurchase.Visible = False
            Else
                MsgBox("The Selected Purchase No. Exists In Purchase Return", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        ' Keys.Enter is 13, the same code Asc gives for the carriage return that Enter types, so
        ' pressing Enter runs the search.
        If Asc(e.KeyChar) = Keys.Enter Then btnSearch.PerformClick()
    End Sub

    ''' <summary>
    ''' The item is looked up on the chosen purchase, so a purchase must be picked first; every
    ''' failure, including an item not on that purchase, shows the same No Matching Record message.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        If txtItemNo.Text = "" Then
            MsgBox("Enter Item No.", MsgBoxStyle.Critical, "GarvoVia")
            Exit Sub
        End If
        Try
            str = "Select * from PurchaseItem Where ItemPurchaseNo=? and ItemNo=?"
            Dim da As New OleDbDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("?", txtSalesNo.Text)
            da.SelectCommand.Parameters.AddWithValue("?", txtItemNo.Text)
            Dim dt As New DataTable
            da.Fill(dt)
            ' PurchaseItem columns: 2 name, 3 qty purchased, 4 price. With no match, Rows(0) throws.
            txtMedicineName.Text = dt.Rows(0).Item(2)
            txtQtyPurchased.Text = dt.Rows(0).Item(3)
            txtPrice.Text = dt.Rows(0).Item(4)
            ' Current stock is read from Items, not PurchaseItem, because the return comes off
            ' what is on hand now.
            str = "Select QtyAvailable from Items Where ItemNo=?"
            Dim da1 As New OleDbDataAdapter(str, conn)
            da1.SelectCommand.Parameters.AddWithValue("?", txtItemNo.Text)
            Dim dt1 As New DataTable
            da1.Fill(dt1)
            txtStockLevel.Text = dt1.Rows(0).Item(0)
            ' Focus moves to the return quantity, whose TextChanged checks run as it is typed.
            txtReturnQty.Select()
        Catch ex As Exception
            MsgBox("No Matching Record Found!", MsgBoxStyle.Critical, "GarvoVia")
        End Try
    End Sub

    Private Sub txtReturnQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtReturnQty.TextChanged
        ' Runs on every keystroke, and Val reads an empty box as 0. With 10 purchased, typing 1
        ' then 2 gives 12 on the second key, which exceeds 10; the box is cleared, and that
        ' clearing runs this handler again with 0, setting qty left back to the full stock level
        ' and the item amount to 0.
        If Val(txtReturnQty.Text) > Val(txtQtyPurchased.Text) Then
            MsgBox("Exceeding Purchased Qty.", MsgBoxStyle.Critical, "GarvoVia")
            txtReturnQty.Clear()
        Else
            ' Items go back to the vendor, so stock falls: level 40 with 3 returned leaves 37,
            ' valued at the purchase price.
            txtQtyLeft.Text = Val(txtStockLevel.Text) - Val(txtReturnQty.Text)
            txtStockValue.Text = Val(txtQtyLeft.Text) * Val(txtPrice.Text)
            txtItemAmount.Text = Val(txtPrice.Text) * Val(txtReturnQty.Text)
        End If
    End Sub

    ''' <summary>
    ''' Add Items needs an item found by Search and a return quantity; the quantity has already been
    ''' checked against the purchased amount as it was typed.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If txtItemNo.Text = "" Then
            MsgBox("Please Enter Item No.", MsgBoxStyle.Critical, "GarvoVia")
            Exit Sub
        End If
        If txtReturnQty.Text = "" Then
            MsgBox("Please Enter Qty.", MsgBoxStyle.Critical, "GarvoVia")
            Exit Sub
        End If
        Try
            ' Stock and the return line are written here, not on Save.
            If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are You Sure To Add Items For Return ? " & vbCr & "You Cannot Restore the Items Once You Added..", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' QtyAvailable is set to the qty left computed on screen from the stock level read
                ' at search time, so the row receives that figure as it stands.
                str = "Update Items set QtyAvailable=?,StockValue=? where ItemNo=?"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("?", txtQtyLeft.Text)
                ' CDbl throws on an empty or non-numeric box, and the Catch reports it before
                ' anything is written.
                cmd.Parameters.AddWithValue("?", CDbl(txtStockValue.Text))
                cmd.Parameters.AddWithValue("?", txtItemNo.Text)
                cmd.ExecuteNonQuery()

                ' In PurchaseReturnItem column order: return no, item no, name, qty, price, amount.
                str = "Insert into PurchaseReturnItem values(?,?,?,?,?,?)"
                Dim cmd1 As New OleDbCommand(str, conn)
                ' The number in txtSalesReturnNo ties each line to the header that Save writes
                ' later, so it needs to be filled before the first Add and kept the same
                ' afterwards.
                cmd1.Parameters.AddWithValue("?", txtSalesReturnNo.Text)
                cmd1.Parameters.AddWithValue("?", txtItemNo.Text)
                cmd1.Parameters.AddWithValue("?", txtMedicineName.Text)
                cmd1.Parameters.AddWithValue("?", txtReturnQty.Text)
                cmd1.Parameters.AddWithValue("?", txtPrice.Text)
                ' If this CDbl throws, the stock update above has already run and no line is
                ' inserted.
                cmd1.Parameters.AddWithValue("?", CDbl(txtItemAmount.Text))
                cmd1.ExecuteNonQuery()
                ' The grid is unbound and holds only the lines added on this screen, in the order
                ' added.
                dgrdItems.Rows.Add(txtItemNo.Text, txtMedicineName.Text, txtReturnQty.Text, txtPrice.Text, txtItemAmount.Text)

                ' The labels are rewritten on each add from the rates loaded at startup.
                lblTax.Text = "Tax @ " & txtTaxRate.Text & "%"
                lblAdditionalTax.Text = "Add. Tax @ " & txtAdditionalTaxRate.Text & "%"
                ' Both taxes are taken on the running amount: 100 at rates 5 and 1 gives 5, 1
                ' and a total of 106.
                txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)
                ' Tax and additional tax are recomputed on the whole running amount each time, not
                ' added up line by line.
                txtTax.Text = Val(txtAmount.Text) * Val(txtTaxRate.Text) / 100
                txtAdditionalTax.Text = Val(txtAmount.Text) * Val(txtAdditionalTaxRate.Text) / 100
                txtTotalAmount.Text = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text)
            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information, "GarvoVia")
            End If
            ' The item boxes are cleared after Yes or No. Clearing txtReturnQty runs its
            ' TextChanged while txtPrice is still set, leaving qty left at the stock level and the
            ' item amount at 0 until txtPrice and txtItemAmount are cleared next.
            txtItemNo.Clear()
            txtMedicineName.Clear()
            txtQtyPurchased.Clear()
            txtReturnQty.Clear()
            txtPrice.Clear()
            txtItemAmount.Clear()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' An empty notes box is saved as a dash.
            If txtAdditionalNotes.Text = "" Then
                txtAdditionalNotes.Text = "-"
            End If
            If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are you Sure TO Save The Records ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' The 12 values follow the PurchaseReturn column order.
                str = "insert into PurchaseReturn values (?,?,?,?,?,?,?,?,?,?,?,?)"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("?", txtSalesReturnNo.Text)
                cmd.Parameters.AddWithValue("?", txtDate.Text)
                ' txtSalesNo and txtSalesDate hold the purchase number and date picked from the
                ' grid.
                cmd.Parameters.AddWithValue("?", txtSalesNo.Text)
                cmd.Parameters.AddWithValue("?", txtSalesDate.Text)
                cmd.Parameters.AddWithValue("?", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("?", txtVendorName.Text)
                cmd.Parameters.AddWithValue("?", txtAddress.Text)
                cmd.Parameters.AddWithValue("?", txtAmount.Text)
                cmd.Parameters.AddWithValue("?", txtTax.Text)
                cmd.Parameters.AddWithValue("?", txtAdditionalTax.Text)
                ' Only the total goes through CDbl; an empty total, as when no item was added,
                ' throws here and the Catch keeps the form open.
                cmd.Parameters.AddWithValue("?", CDbl(txtTotalAmount.Text))
                cmd.Parameters.AddWithValue("?", txtAdditionalNotes.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Records Added Successfully", MsgBoxStyle.Information, "GarvoVia")
                ' Reloads the purchase returns screen so the new header shows in its list.
                frmPurchaseReturn.PurchaseReturnTableAdapter.Fill(frmPurchaseReturn.PharmacyDataSet.PurchaseReturn)
            Else
                ' Lines and stock changes made by Add Items remain.
                MsgBox("Process Was Cancelled!!", MsgBoxStyle.Exclamation, "GarvoVia")
            End If
            ' The fields are cleared and the form closes after Yes or No, but not after an error.
            clearAllFields()
            dgrdItems.Rows.Clear()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub frmPurchaseReturnAdd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the connection that Add Items or Save left open.
        conn.Close()
    End Sub
End Class
