' A lookup dialog for the Items table that searches as the user types and passes a chosen row back
' to frmPurchaseAdd. Load fills the designer-bound dataset. Each of the three search boxes reruns
' a prefix LIKE query on one shared connection and rebinds the grid. Double-clicking a row checks
' its expiry date against frmPurchaseAdd's date. If the item has not expired, the row's fields are
' copied into that form and the dialog closes.
Imports System.Data.OleDb
Public Class frmPurchaseAddSelectItem

    ''' <summary>
    ''' Shared by all three search handlers; it is opened on the first search and closed only in
    ''' FormClosed.
    ''' </summary>
    Dim conn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>")

    Dim str As String
    Dim Flag As Boolean

    Private Sub frmPurchaseAddSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid shows the full Items table from this dataset until the first search replaces
        ' its data source.
        Me.ItemsTableAdapter.Fill(Me.PharmacyDataSet.Items)
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            ' Opening only when closed lets repeated keystrokes reuse the same open connection.
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim da As New OleDbDataAdapter("Select * from Items where ItemNo LIKE ?", conn)
            ' The trailing % makes this a prefix match, so typing "AB" matches "AB12". An empty
            ' box gives "%", which matches every row with a non-null ItemNo. OLE DB binds "?" by
            ' position, so the parameter name is not used for matching.
            da.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            ' Each keystroke binds a new DataTable, so earlier results are discarded.
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtItemType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemType.Click

    End Sub

    Private Sub txtItemType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemType.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim da As New OleDbDataAdapter("Select * from Items where ItemTypes LIKE ?", conn)
            da.SelectCommand.Parameters.AddWithValue("@ItemTypes", txtItemType.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtItemName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemName.Click

    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim da As New OleDbDataAdapter("Select * from Items where MedicineName LIKE ?", conn)
            da.SelectCommand.Parameters.AddWithValue("@MedicineName", txtItemName.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            Dim c As Integer

            c = dgrdItems.CurrentRow.Index
            ' The expiry date is written to the purchase form before the check, so it stays there
            ' even when the item is rejected.
            frmPurchaseAdd.txtExpiryDate.Text = dgrdItems.Item(10, c).Value

            Dim expired As Boolean
            ' Values are compared as dates only when both texts parse. Otherwise they fall back to
            ' plain string ordering, where "9" sorts after "10".
            If IsDate(frmPurchaseAdd.txtExpiryDate.Text) AndAlso IsDate(frmPurchaseAdd.txtDate.Text) Then
                expired = CDate(frmPurchaseAdd.txtExpiryDate.Text) < CDate(frmPurchaseAdd.txtDate.Text)
            Else
                expired = frmPurchaseAdd.txtExpiryDate.Text < frmPurchaseAdd.txtDate.Text
            End If
            If expired Then
                MsgBox("The Selected Medicine Expired! Please Check Stock", MsgBoxStyle.Critical)
                ' Leaving here keeps the dialog open so another row can be chosen.
                Exit Sub
            End If
            frmPurchaseAdd.txtItemNo.Text = dgrdItems.Item(0, c).Value
            frmPurchaseAdd.txtMedicineName.Text = dgrdItems.Item(3, c).Value
            frmPurchaseAdd.txtSalePrice.Text = dgrdItems.Item(5, c).Value
            frmPurchaseAdd.txtQtyInStock.Text = dgrdItems.Item(7, c).Value
            ' Focus goes to the quantity box so the user can type the amount next.
            frmPurchaseAdd.txtSaleQty.Select()

            Me.Close()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub frmPurchaseAddSelectItem_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This releases the connection that the search handlers left open.
        conn.Close()
    End Sub
End Class
