' Lets the user build a purchase order: pick a vendor and items through lookup boxes, add item
' lines, then save the order header. Vendor and item lookups run on each keypress over the shared
' OleDb connection and show matches in two pop-up grids, dgrd and dgrdSelectItems. Clicking a grid
' row copies its cells into the text boxes and hides the grid. btnAdd writes each item line to
' PurchaseOrderItem at once and mirrors it in dgrdItems. btnSave then writes the PurchaseOrder
' header with the same txtSalesNo, refreshes frmPurchaseOrder and closes.
Imports System.Data.OleDb
Public Class frmPurchaseOrderAdd

    ''' <summary>
    ''' One connection is shared by every handler here. Each handler opens it only if it is closed,
    ''' and FormClosed closes it, so it stays open across lookups and inserts.
    ''' </summary>
    Dim conn As New OleDbConnection _
      ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Holds the SQL text of the latest insert; btnAdd and btnSave both overwrite it before use.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean
    ''' <summary>
    ''' Double-clicking the form background hides both lookup grids, which dismisses a pop-up
    ''' without picking a row.
    ''' </summary>
    Private Sub frmPurchaseOrderAdd_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        dgrd.Visible = False
        dgrdSelectItems.Visible = False
    End Sub
    ''' <summary>
    ''' Loads Items and Vendor into the typed dataset and starts with both lookup grids hidden until
    ''' a text box is clicked or typed in.
    ''' </summary>
    Private Sub frmPurchaseOrderAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.ItemsTableAdapter.Fill(Me.PharmacyDataSet.Items)
        Me.VendorTableAdapter.Fill(Me.PharmacyDataSet.Vendor)

        dgrd.Visible = False
        dgrdSelectItems.Visible = False

    End Sub
    ''' <summary>
    ''' Blanks every TextBox and ComboBox held directly in the form's Controls collection; controls
    ''' inside panels or group boxes are not visited. On Error Resume Next makes any failing
    ''' assignment get skipped silently.
    ''' </summary>
    Sub clearAllFields()
        On Error Resume Next
        Dim obj As New Object
        For Each obj In Controls
            If TypeOf obj Is TextBox Or TypeOf obj Is ComboBox Then _
            obj.Text = ""
        Next
    End Sub
    ''' <summary>
    ''' Shows dgrd and refills the dataset's Vendor table from the database.
    ''' </summary>
    Private Sub txtVendorNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.Click
        dgrd.Visible = True
        Me.VendorTableAdapter.Fill(Me.PharmacyDataSet.Vendor)
    End Sub

    Private Sub txtVendorNo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVendorNo.KeyPress
        ' KeyPress fires before the key reaches Text, so the query uses the value typed so far
        ' with this character.
        If Asc(e.KeyChar) <> 0 Then
            ' A NUL key char is skipped. The lookup is an exact match: with "1" in the box and the
            ' caret at the end, typing "2" queries VendorNo = "12", and Backspace then queries
            ' "1". Each keystroke builds a new DataSet and rebinds dgrd to it.
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                Dim da As New OleDbDataAdapter("Select * from Vendor where VendorNo=?", conn)
                da.SelectCommand.Parameters.AddWithValue("@VendorNo", TextAfterKey(txtVendorNo, e.KeyChar))
                Dim ds As New DataSet
                da.Fill(ds, "Vendor")
                ' dgrd now shows only the matching rows, possibly none, and dgrd_Click reads their
                ' columns by position.
                dgrd.DataSource = ds.Tables(0)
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

    ''' <summary>
    ''' Copies the current row of dgrd into the vendor fields by column position: 0 is the number
    ''' and 1 is the name. Cells 2 and 3 are joined with a comma, so "A" and "B" become "A, B".
    ''' </summary>
    Private Sub dgrd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrd.Click
        Dim index As Integer
        index = dgrd.CurrentRow.Index

        txtVendorNo.Text = dgrd.Item(0, index).Value
        txtVendorName.Text = dgrd.Item(1, index).Value
        txtAddress.Text = dgrd.Item(2, index).Value & ", " & dgrd.Item(3, index).Value
        dgrd.Visible = False

    End Sub

    ''' <summary>
    ''' Shows dgrdSelectItems and refills the dataset's Items table from the database.
    ''' </summary>
    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click
        dgrdSelectItems.Visible = True
        Me.ItemsTableAdapter.Fill(Me.PharmacyDataSet.Items)
    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        ' Same exact-match lookup as the vendor box, run against Items by ItemNo, rebinding
        ' dgrdSelectItems on each keystroke.
        If Asc(e.KeyChar) <> 0 Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                Dim da As New OleDbDataAdapter("Select * from Items where ItemNo=?", conn)
                da.SelectCommand.Parameters.AddWithValue("@ItemNo", TextAfterKey(txtItemNo, e.KeyChar))
                Dim ds As New DataSet
                da.Fill(ds, "Items")
                dgrdSelectItems.DataSource = ds.Tables(0)
                dgrdSelectItems.Visible = True
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    Private Sub dgrdSelectItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdSelectItems.CellContentClick

    End Sub

    ''' <summary>
    ''' Fills the item fields from the current row by column position: 0 is the item number, 2 the
    ''' medicine name and 6 the quantity in stock. Columns 1 and 3 to 5 are not read.
    ''' </summary>
    Private Sub dgrdSelectItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdSelectItems.Click
        Dim index As Integer
        index = dgrdSelectItems.CurrentRow.Index
        txtItemNo.Text = dgrdSelectItems.Item(0, index).Value
        txtMedicineName.Text = dgrdSelectItems.Item(2, index).Value

        txtQtyInStock.Text = dgrdSelectItems.Item(6, index).Value
        dgrdSelectItems.Visible = False
    End Sub

  
    ''' <summary>
    ''' Adds one line to the order being built. The line is inserted into PurchaseOrderItem right
    ''' away, not when the order is saved, and is keyed by txtSalesNo, which btnSave later uses for
    ''' the header.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Try

            ' Only the item number and quantity are checked for emptiness. txtSaleQty is passed as
            ' text, so the database converts it, or the insert fails into the Catch.
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical, "GarvoVia")
                Exit Sub
            End If

            If txtSaleQty.Text = "" Then
                MsgBox("Please Enter Qty.", MsgBoxStyle.Critical, "GarvoVia")
                Exit Sub
            End If

            If MsgBox("Are You Sure To Add Items ? ", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                    End If

                ' OleDb binds ? placeholders by position, not by parameter name, so the four
                ' AddWithValue calls must stay in the table's column order.
                str = "Insert into PurchaseOrderItem values(?,?,?,?)"

                Dim cmd As OleDbCommand = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@SalesNo", txtSalesNo.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@MedicineName", txtMedicineName.Text)
                cmd.Parameters.AddWithValue("@Qty", txtSaleQty.Text)
                cmd.ExecuteNonQuery()

                ' Rows.Add returns the new row's index, which is used to fill its three cells.
                ' This grid is only a local list of the lines added so far.
                Dim r As Integer = dgrdItems.Rows.Add()

                dgrdItems.Item(0, r).Value = txtItemNo.Text
                dgrdItems.Item(1, r).Value = txtMedicineName.Text
                dgrdItems.Item(2, r).Value = txtSaleQty.Text

                ' The item fields are cleared on both the confirm and the decline path, so the
                ' next line starts empty.
                txtItemNo.Text = ""
                txtMedicineName.Clear()
                txtQtyInStock.Clear()
                txtSaleQty.Clear()

            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information, "No Modification!")
                txtItemNo.Text = ""
                txtMedicineName.Clear()
                txtQtyInStock.Clear()
                txtSaleQty.Clear()

            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation, addressing the user by the name shown on frmQuickLaunch, and closes
    ''' only on Yes.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
      
        Try
            ' A vendor is required, and an empty description is stored as "-" instead of an empty
            ' string.
            If txtVendorNo.Text = "" Then
                MsgBox("Please Enter Vendor Info. First", MsgBoxStyle.Critical, "Error!")
                Exit Sub
            End If

            If txtDescription.Text = "" Then
                txtDescription.Text = "-"

            End If


            If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are you Sure To Save The Records ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then

                If conn.State = ConnectionState.Closed Then
                    conn.Open()

                End If
                ' Six positional values in PurchaseOrder column order. txtSalesNo here matches the
                ' value each item line was inserted with.
                str = "insert into PurchaseOrder values (?,?,?,?,?,?)"
                Dim cmd As OleDbCommand = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@SalesNo", txtSalesNo.Text)
                cmd.Parameters.AddWithValue("@OrderDate", txtDate.Text)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Records Added Successfully", MsgBoxStyle.Information, "GarvoVia")

                Call clearAllFields()
                ' Refills frmPurchaseOrder's PurchaseOrder table so the new header appears there.
                frmPurchaseOrder.PurchaseOrderTableAdapter.Fill(frmPurchaseOrder.PharmacyDataSet.PurchaseOrder)
                'clear rows in data grid
                dgrdItems.Rows.Clear()
                Me.Close()
            Else
                ' Declining clears the form and closes it but deletes nothing, so item lines
                ' already inserted by btnAdd stay in PurchaseOrderItem.
                MsgBox("Process Was Cancelled!!", MsgBoxStyle.Exclamation, "GarvoVia")
                Call clearAllFields()
                'clear rows in data grid
                dgrdItems.Rows.Clear()
                Me.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        End Try
    End Sub

    ''' <summary>
    ''' Closes the shared connection, which the handlers opened on first use.
    ''' </summary>
    Private Sub frmPurchaseOrderAdd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        conn.Close()
    End Sub
End Class
