' Provides a lookup dialog for picking a stock item during a sale. Typing in any of three boxes
' runs a prefix search on one column of the Items table and shows the result in the grid.
' Double-clicking a row checks its expiry against the sales form's date, then copies the row's
' fields into frmSalesAdd and closes. All searches share one connection, opened on first use and
' closed when the form closes.
Imports System.Data.OleDb
Public Class frmSalesAddSelectItem

    
    Dim conn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>")
    Dim str As String
    Dim Flag As Boolean

    Private Sub frmSalesAddSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the grid's initial data through the typed data set before any search text is
        ' typed.
        Me.ItemsTableAdapter.Fill(Me.PharmacyDataSet.Items)

    End Sub

    Private Sub frmSalesAddSelectItem_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the connection that the search handlers leave open; Close on a connection that
        ' was never opened does nothing.
        conn.Close()
    End Sub

    
    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.Click

    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged
        Try
            ' The connection stays open after the first search and is reused by later ones until the form closes.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' OleDb binds ? parameters by position, so the parameter name added below is not
            ' matched against the query.
            Dim cmd As New OleDbDataAdapter("Select * from Items where MedicineName LIKE ?", conn)
            ' The appended % makes this a prefix match: "Par" matches "Paracetamol", and an empty
            ' box gives "%", which matches every row.
            cmd.SelectCommand.Parameters.AddWithValue("@MedicineName", txtItemName.Text & "%")

            Dim dt As New DataSet
            cmd.Fill(dt, "Items")
            ' Each keystroke builds a new DataSet, and binding its single "Items" table replaces
            ' whatever the grid showed before.
            dgrdItems.DataSource = dt.Tables(0)
        Catch ex As Exception
            ' On failure the grid keeps its previous result.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtItemType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.Click

    End Sub

    Private Sub txtItemType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim cmd As New OleDbDataAdapter("Select * from Items where ItemTypes LIKE ?", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@ItemTypes", txtItemType.Text & "%")

            Dim dt As New DataSet
            cmd.Fill(dt, "Items")
            dgrdItems.DataSource = dt.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' If no row is current, the exception is caught below and shown as a message.
            Dim idx As Integer = dgrdItems.CurrentRow.Index
            ' Columns are read by position from a Select * result, so a change to the Items column
            ' order changes which values are copied.
            frmSalesAdd.txtExpiryDate.Text = dgrdItems.Item(10, idx).Value
            ' An expired item only raises the warning: no fields are copied and the dialog stays
            ' open.
            If CDate(frmSalesAdd.txtExpiryDate.Text) < CDate(frmSalesAdd.txtDate.Text) Then
                MsgBox("The Selected Medicine Expired! Please Check Stock", MsgBoxStyle.Critical)
            Else

            
                Dim DaysLeft As Integer

                Dim expiry As System.DateTime = frmSalesAdd.txtExpiryDate.Text
                Dim today As System.DateTime = frmSalesAdd.txtDate.Text

                ' Days counts whole days, so an expiry five days after the sale date gives 5 and
                ' the same day gives 0.
                Dim span1 As System.TimeSpan = expiry.Subtract(today)

                DaysLeft = span1.Days


                MsgBox("This Medicine Will Expire in " & DaysLeft & " Days", MsgBoxStyle.Information)

                ' Column 0 holds the item number, 3 the name, 5 and 6 the cost and sale prices, 7
                ' the stock quantity and 2 the manufacturer.
                frmSalesAdd.txtItemNo.Text = dgrdItems.Item(0, idx).Value
                frmSalesAdd.txtMedicineName.Text = dgrdItems.Item(3, idx).Value
                frmSalesAdd.txtCostPrice.Text = dgrdItems.Item(5, idx).Value
                frmSalesAdd.txtSalePrice.Text = dgrdItems.Item(6, idx).Value
                frmSalesAdd.txtQtyInStock.Text = dgrdItems.Item(7, idx).Value
                frmSalesAdd.txtManufacturer.Text = dgrdItems.Item(2, idx).Value
                ' Moves focus to the quantity box so the sale can continue once this dialog
                ' closes.
                frmSalesAdd.txtSaleQty.Select()
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Matches on the item number's leading characters in the same way as the name search.
            Dim cmd As New OleDbDataAdapter("Select * from Items where ItemNo LIKE ?", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text & "%")

            Dim dt As New DataSet
            cmd.Fill(dt, "Items")
            dgrdItems.DataSource = dt.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Closes without copying anything to the sales form.
        Me.Close()

    End Sub

   
End Class
