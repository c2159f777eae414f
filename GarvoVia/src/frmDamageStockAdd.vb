' Records damaged stock against one adjustment id. The user finds an item by typing or clicking in
' the item number box, which fills a lookup grid, and clicking a grid row copies that item's
' details into the form. Typing a damaged quantity recomputes the remaining quantity and stock
' value. Add writes each item's stock change and damage row at once, inside one transaction, and
' lists the item in a second grid. Save then inserts the adjustment's header row, refreshes the
' damage stock list form and closes. All handlers share the one connection and the `str` SQL
' variable.
Imports System.Data.OleDb
Public Class frmDamageStockAdd
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' This one connection is shared by every handler. Each handler opens it if closed, and it
    ''' stays open until the form closes.
    ''' </summary>
    Dim conn As OleDbConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>")
    ''' <summary>
    ''' Holds the SQL text of whichever command is being built; Add, Remove and Save each overwrite
    ''' it before use.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Gates btnRemove_Click: while False, Remove only shows a "select first" message and touches
    ''' no data.
    ''' </summary>
    Dim Flag As Boolean
    ''' <summary>
    ''' Blanks only controls held directly in Me.Controls, not ones nested inside containers. On
    ''' Error Resume Next lets a failure on one control skip to the next. `ctl` is Object, so
    ''' `.Text` is late-bound.
    ''' </summary>
    Public Sub clearAllFields()
        On Error Resume Next
        Dim ctl As Object
        For Each ctl In Me.Controls
            If TypeOf ctl Is TextBox Or TypeOf ctl Is ComboBox Then
                ctl.Text = ""
            End If
        Next


    End Sub
    ''' <summary>
    ''' Loads the Items table so the lookup grid's binding source has rows. The grid stays hidden
    ''' and Remove stays disabled until an item is chosen.
    ''' </summary>
    Private Sub frmDamageStockAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ItemsTableAdapter1.Fill(Me.PharmacyDataSet.Items)
        dgrdSelectItems.Visible = False
        btnRemove.Enabled = False
        btnAdd.Enabled = True
    End Sub

    ''' <summary>
    ''' Refills Items on each click, so the list shows quantities already changed by Add, then
    ''' rebinds the grid to the full list.
    ''' </summary>
    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click
        dgrdSelectItems.Visible = True
        Me.ItemsTableAdapter1.Fill(Me.PharmacyDataSet.Items)
        dgrdSelectItems.DataSource = Me.ItemsBindingSource1

    End Sub

    ''' <summary>
    ''' Any key whose character code is nonzero runs the lookup. The grid is rebound to a fresh
    ''' table holding only rows whose ItemNo equals the would-be text, replacing the full list shown
    ''' on click.
    ''' </summary>
    Private Sub txtItemNo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        ' KeyPress fires before the typed character reaches the box, so the lookup builds the
        ' text as it will be after this key.
        If Asc(e.KeyChar) Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()

                End If


                ' OleDb binds `?` placeholders by position, not by name, so the parameter name is
                ' ignored.
                Dim adapter As New OleDbDataAdapter("Select * from Items where ItemNo=?", conn)
                adapter.SelectCommand.Parameters.AddWithValue("?", TextAfterKey(Me.txtItemNo, e.KeyChar))
                Dim ds As New DataSet
                adapter.Fill(ds, "Items")
                dgrdSelectItems.DataSource = ds.Tables(0)
                dgrdSelectItems.Visible = True
            Catch ex As Exception
                ' On failure the grid keeps whatever it showed before.
                MsgBox(ex.Message)
            End Try


        End If

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        
    End Sub

    Private Sub dgrdSelectItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdSelectItems.CellContentClick

       
    End Sub

    ''' <summary>
    ''' Copies cells 0, 2, 4 and 6 of the current row by position, so these indexes must match the
    ''' Items column order. A click where CurrentRow is Nothing throws, and the empty Catch ignores
    ''' it.
    ''' </summary>
    Private Sub dgrdSelectItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdSelectItems.Click
        Try
            Dim selectRow As Integer = dgrdSelectItems.CurrentRow.Index
            Me.txtItemNo.Text = dgrdSelectItems.Item(0, selectRow).Value
            Me.txtMedicineName.Text = dgrdSelectItems.Item(2, selectRow).Value
            Me.txtCostPrice.Text = dgrdSelectItems.Item(4, selectRow).Value
            Me.txtQtyInStock.Text = dgrdSelectItems.Item(6, selectRow).Value
            ' Focus moves to the damaged quantity, whose TextChanged fills the remaining quantity
            ' and stock value.
            txtQtyDamage.Select()
            dgrdSelectItems.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Tx stays Nothing until BeginTransaction, so the Catch can tell whether there is anything to
    ''' roll back.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim tx As OleDbTransaction = Nothing
        Try
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical, "GarvoVia")

                Exit Sub
            End If
            If txtQtyDamage.Text = "" Then
                MsgBox("Please Enter Damage Qty.", MsgBoxStyle.Critical, "GarvoVia")
                Exit Sub
            End If
            ' Rejects a damage larger than the stock. For example, 50 in stock and 60 damaged
            ' gives -10. An empty txtQtyLeft, left by a failed recompute, also fails IsNumeric.
            If Not IsNumeric(txtQtyLeft.Text) OrElse Val(txtQtyLeft.Text) < 0 Then
                MsgBox("Damage Qty. Is Not Valid For The Stock In Hand.", MsgBoxStyle.Critical, "GarvoVia")
                Exit Sub
            End If
            If txtItemDescription.Text = "" Then
                ' A "-" placeholder keeps the description column from receiving an empty string.
                txtItemDescription.Text = "-"
            End If
            If MsgBox("Are You Sure To Add Items ? " & vbCr & "You Cannot Restore the Items Once You Add", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then


                If conn.State = ConnectionState.Closed Then
                    conn.Open()

                End If
                tx = conn.BeginTransaction()
                ' QtyAvailable is set to the computed remainder, not decremented. It is based on
                ' the stock figure read when the item was picked.
                str = "Update Items set QtyAvailable=?,StockValue=? where ItemNo=(?)"
                Dim cmd As OleDbCommand = New OleDbCommand(str, conn, tx)
                cmd.Parameters.AddWithValue("?", txtQtyLeft.Text)
                cmd.Parameters.AddWithValue("?", txtStockValue.Text)
                cmd.Parameters.AddWithValue("?", txtItemNo.Text)
                ' The update and the insert share one transaction. If the insert throws, the
                ' stock change is rolled back and no grid row is added.
                cmd.ExecuteNonQuery()

                ' Positional insert: values go in table column order, namely adjustment id, item
                ' no, name, damaged qty and description.
                str = "Insert into DamageStockItem values(?,?,?,?,?)"
                Dim cmd1 As OleDbCommand = New OleDbCommand(str, conn, tx)
                cmd1.Parameters.AddWithValue("?", txtAdjustmentId.Text)
                cmd1.Parameters.AddWithValue("?", txtItemNo.Text)
                cmd1.Parameters.AddWithValue("?", txtMedicineName.Text)
                cmd1.Parameters.AddWithValue("?", txtQtyDamage.Text)
                cmd1.Parameters.AddWithValue("?", txtItemDescription.Text)
                cmd1.ExecuteNonQuery()
                tx.Commit()
                ' Clearing tx after Commit stops the Catch from rolling back a transaction that is
                ' already committed.
                tx = Nothing
                ' The grid row is added only after a successful commit, in columns item no, name,
                ' damaged qty and description.
                Dim rowIndex As Integer = Me.dgrdItems.Rows.Add
                dgrdItems.Item(0, rowIndex).Value = txtItemNo.Text
                dgrdItems.Item(1, rowIndex).Value = txtMedicineName.Text
                dgrdItems.Item(2, rowIndex).Value = txtQtyDamage.Text
                dgrdItems.Item(3, rowIndex).Value = txtItemDescription.Text
                ' txtQtyInStock is cleared before txtQtyDamage. Clearing txtQtyDamage then fires
                ' its TextChanged, where "" - "" throws, so txtQtyLeft and txtStockValue are
                ' blanked too.
                txtItemNo.Text = ""
                txtMedicineName.Clear()
                txtQtyInStock.Clear()
                txtQtyDamage.Clear()
                txtItemDescription.Clear()
            Else
                ' Cancelling also clears the item fields, so the next item starts from an empty
                ' entry.
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information, "GarvoVia")
                txtItemNo.Text = ""
                txtMedicineName.Clear()
                txtQtyInStock.Clear()
                txtQtyDamage.Clear()
                txtItemDescription.Clear()
            End If
        Catch ex As Exception
            If tx IsNot Nothing Then tx.Rollback()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        End Try
    End Sub

    Private Sub txtQtyDamage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtyDamage.TextChanged
        Try

            ' Recomputes the hidden quantity and value on every keystroke. For example, 50 in
            ' stock, 5 damaged and a cost of 2.5 give 45 left and a stock value of 112.5. Empty or
            ' non-numeric text throws, and the Catch clears both results.
            txtQtyLeft.Text = Val(txtQtyInStock.Text - txtQtyDamage.Text)
            txtStockValue.Text = Val(txtQtyLeft.Text * txtCostPrice.Text)
        Catch ex As Exception
            txtQtyLeft.Text = ""
            txtStockValue.Text = ""
        End Try
    End Sub

    Private Sub txtQtyInStock_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtyInStock.TextChanged

    End Sub

    ''' <summary>
    ''' Restores QtyAvailable to txtQtyInStock, the stock as read before the damage, then deletes
    ''' the damage row keyed by adjustment id and item no. The two commands run without a
    ''' transaction, each on its own.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If Flag = True Then
            If MsgBox("Are You Sure To Delete ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()

                End If
                str = "Update Items set QtyAvailable=? where ItemNo=(?) "
                Dim cmd As OleDbCommand = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("?", txtQtyInStock.Text)
                cmd.Parameters.AddWithValue("?", txtItemNo.Text)
                cmd.ExecuteNonQuery()

                str = "Delete from DamageStockItem where ItemAdjustmentId=(?)and ItemNo=?"
                Dim cmd1 As OleDbCommand = New OleDbCommand(str, conn)
                cmd1.Parameters.AddWithValue("?", txtAdjustmentId.Text)
                cmd1.Parameters.AddWithValue("?", txtItemNo.Text)
                cmd1.ExecuteNonQuery()
                ' Removes whichever grid row is current, so that row must be the item shown in the
                ' text boxes.
                dgrdItems.Rows.Remove(dgrdItems.CurrentRow)
                txtItemNo.Text = ""
                txtMedicineName.Clear()
                txtQtyInStock.Clear()
                txtQtyDamage.Clear()
                txtItemDescription.Clear()
                btnAdd.Enabled = True
                btnRemove.Enabled = False
            Else
                MsgBox("The Process was Cancelled!!", MsgBoxStyle.Information, "No Modification!")
                btnAdd.Enabled = True
                btnRemove.Enabled = False
                txtItemNo.Text = ""
                txtMedicineName.Clear()
                txtQtyInStock.Clear()
                txtQtyDamage.Clear()
            End If
        Else
            MsgBox("Please Select The Records First!", MsgBoxStyle.Critical, "GarvoVia")
        End If
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

        
    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
      
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Reads the user's name from the frmQuickLaunch default instance to personalise the
        ' prompt.
        If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Inserts the header row for the adjustment whose item rows Add has already committed under
    ''' the same txtAdjustmentId. Answering No closes the form without a header, but the item rows
    ''' and stock changes from Add remain.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try

            If txtDescription.Text = "" Then
                txtDescription.Text = "-"
            End If
            If conn.State = ConnectionState.Closed Then
                conn.Open()

            End If
            If MsgBox("Are You Sure To Save The Records ? You Cannot Make Changes in Items " & vbCr & " Once The Record is Added..", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
                ' Positional insert in DamageStock column order: adjustment id, date, description
                ' and entered-by.
                str = "Insert Into DamageStock values (?,?,?,?)"
                Dim cmd As OleDbCommand = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("?", txtAdjustmentId.Text)
                cmd.Parameters.AddWithValue("?", txtDate.Text)
                cmd.Parameters.AddWithValue("?", txtDescription.Text)
                cmd.Parameters.AddWithValue("?", txtEnteredBy.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Records Successfully Added!", MsgBoxStyle.Exclamation, "GarvoVia")
                ' Refills the DamageStock table of the frmDamageStock default instance, so its
                ' list shows the new record.
                frmDamageStock.DamageStockTableAdapter.Fill(frmDamageStock.PharmacyDataSet1.DamageStock)
                clearAllFields()
                Me.dgrdItems.Rows.Clear()
                Me.Close()
            Else
                MsgBox("Process Was Cancelled!!", MsgBoxStyle.Exclamation, "GarvoVia")
                clearAllFields()
                Me.dgrdItems.Rows.Clear()
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        End Try
    End Sub

    ''' <summary>
    ''' Closes the connection the handlers left open. Close on an already closed OleDbConnection
    ''' does not throw.
    ''' </summary>
    Private Sub frmDamageStockAdd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        conn.Close()
    End Sub
End Class
