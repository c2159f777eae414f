' Lists purchase orders from the Pharmacy Access database in a grid, where the user can search by
' order number or date, open add and edit dialogs, delete an order together with its item lines,
' and print reports. One class-level connection is opened on demand by each handler that queries
' it, and it is closed only when the form closes. The print handlers open and close their own
' local connection instead. Clicking the grid sets Flag, which delete and print-selected check
' before they act on the current row.
Imports System.Data.OleDb
Public Class frmPurchaseOrder
    ''' <summary>
    ''' Shared by the load, search, add and delete handlers. Each of them opens it only if it is
    ''' closed, so it stays open between calls until FormClosed.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Scratch SQL text that several handlers reuse.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Set to True by any click on the grid and never reset in this form. After the first click,
    ''' delete and print-selected accept whichever row is current.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmPurchaseOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PurchaseOrderTableAdapter.Fill(Me.PharmacyDataSet.PurchaseOrder)

    End Sub

    ''' <summary>
    ''' Proposes the next order number. An empty table gives "10001". Otherwise it takes the highest
    ''' OrderNo plus one, so a top order of 10057 yields 10058. The add dialog is shown modally, and
    ''' the grid is not refreshed afterwards here.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            str = "select * from PurchaseOrder"
            Dim DataAdapter As New OleDbDataAdapter(str, conn)
            Dim OrderTable As New DataTable()
            ' This first fill only tests whether any orders exist.
            DataAdapter.Fill(OrderTable)
            If OrderTable.Rows.Count = 0 Then
                frmPurchaseOrderAdd.txtSalesNo.Text = "10001"
                frmPurchaseOrderAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                frmPurchaseOrderAdd.txtVendorNo.Select()
                frmPurchaseOrderAdd.ShowDialog()
            Else
                ' Sorting descending puts the highest OrderNo in row 0. The next line reads it as
                ' column 0, so OrderNo must be the first column of the table.
                str = "select * from PurchaseOrder ORDER BY OrderNo DESC"
                Dim DataAdapter2 As New OleDbDataAdapter(str, conn)
                Dim OrderTable2 As New DataTable()
                DataAdapter2.Fill(OrderTable2)

                ' Adds 1 to the late-bound cell value, then passes the sum through Val before it
                ' lands in the text box.
                frmPurchaseOrderAdd.txtSalesNo.Text = Val(OrderTable2.Rows(0).Item(0) + 1)
                frmPurchaseOrderAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                frmPurchaseOrderAdd.txtVendorNo.Select()
                frmPurchaseOrderAdd.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The prompt addresses the user by the full name shown on the quick-launch form.
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    ''' <summary>
    ''' Copies the first six grid columns of the current row into the edit dialog by position.
    ''' Whatever source the grid is bound to must keep this column order: order number, date, vendor
    ''' number, vendor name, address, description.
    ''' </summary>
    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Dim I As Integer
        I = dgrdItems.CurrentRow.Index
        frmPurchaseOrderEdit.txtSalesNo.Text = dgrdItems.Item(0, I).Value
        frmPurchaseOrderEdit.txtDate.Text = dgrdItems.Item(1, I).Value
        frmPurchaseOrderEdit.txtVendorNo.Text = dgrdItems.Item(2, I).Value
        frmPurchaseOrderEdit.txtVendorName.Text = dgrdItems.Item(3, I).Value
        frmPurchaseOrderEdit.txtAddress.Text = dgrdItems.Item(4, I).Value
        frmPurchaseOrderEdit.txtDescription.Text = dgrdItems.Item(5, I).Value
        frmPurchaseOrderEdit.ShowDialog()
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        ' The search runs only when Enter is pressed, since Keys.Enter and the Enter character
        ' both equal 13.
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                ' OleDb parameters are positional, so the "?" name is ignored and the single value
                ' fills the single placeholder.
                Dim cmd As New OleDbDataAdapter("Select * from PurchaseOrder where OrderNo=?", conn)
                cmd.SelectCommand.Parameters.AddWithValue("?", txtItemNo.Text)
                Dim ds As New DataSet

                cmd.Fill(ds, "Purchase")
                dgrdItems.DataSource = ds.Tables(0)
                ' The grid now shows only the matching rows, or none if nothing matched. The box
                ' is cleared for the next search.
                txtItemNo.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtSalesDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalesDate.Click

    End Sub

    Private Sub txtSalesDate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSalesDate.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                ' The typed text goes in as a string parameter for the Date column. Rows appear
                ' only where Jet's comparison of that string with the stored value succeeds.
                Dim cmd As New OleDbDataAdapter("Select * from PurchaseOrder where Date=?", conn)
                cmd.SelectCommand.Parameters.AddWithValue("?", txtSalesDate.Text)
                Dim ds As New DataSet

                cmd.Fill(ds, "PurchaseOrder")
                dgrdItems.DataSource = ds.Tables(0)
                txtSalesDate.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Rebinds the grid to a fresh, detached table of every order rather than to the designer
    ''' binding source.
    ''' </summary>
    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            Dim cmd As New OleDbDataAdapter("Select * from PurchaseOrder", conn)
            Dim ds As New DataSet

            cmd.Fill(ds, "PurchaseOrder")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim I As Integer
            I = If(dgrdItems.CurrentRow Is Nothing, -1, dgrdItems.CurrentRow.Index)
            If Flag = True AndAlso I >= 0 Then
                ' The prompt names the value in column 2, which the edit mapping treats as the
                ' vendor number.
                If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are You Sure To Delete " & dgrdItems.Item(2, I).Value & " Record?. " _
                       & vbCr & " You Will Not Be Able To Restore It Once The Record is Deleted.", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If

                    ' Deletes the header row first, then the item lines that carry the same order
                    ' number taken from grid column 0.
                    str = "Delete from PurchaseOrder where OrderNo=?"
                    Dim cmd As New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("?", dgrdItems.Item(0, I).Value)
                    cmd.ExecuteNonQuery()

                    str = "Delete from PurchaseOrderItem where ItemOrderNo=?"
                    Dim cmd1 As New OleDbCommand(str, conn)
                    cmd1.Parameters.AddWithValue("?", dgrdItems.Item(0, I).Value)
                    cmd1.ExecuteNonQuery()

                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information, "GarvoVia")
                    ' Refills the designer dataset and rebinds the grid to its binding source,
                    ' because a search may have left the grid showing a detached table.
                    Me.PurchaseOrderTableAdapter.Fill(Me.PharmacyDataSet.PurchaseOrder)
                    dgrdItems.DataSource = PurchaseOrderBindingSource
                Else
                    MsgBox("Delete Procedure Was Cancelled", MsgBoxStyle.Exclamation, "GarvoVia")
                End If
            Else
                MsgBox("Please Select A Record First", MsgBoxStyle.Critical, "No Record Selected")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the all-orders report from every PurchaseOrder row plus the StoreInfo row whose
    ''' StoreName matches the company name on the quick-launch form.
    ''' </summary>
    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            Dim CID As Integer
            CID = dgrdItems.CurrentRow.Index
            Dim DBPath As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            ' This local connection shadows the class field and is closed at the end of the Try
            ' block.
            Dim conn As New OleDbConnection(DBPath)

            conn.Open()

            Dim CustQuery As String
            CustQuery = "SELECT * FROM PurchaseOrder"
            Dim CustCommand As New OleDbDataAdapter(CustQuery, conn)
            Dim CustDS As New DataSet
            CustCommand.Fill(CustDS, "PurchaseOrder")

            CustQuery = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim ComCommand As New OleDbDataAdapter(CustQuery, conn)
            ComCommand.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
            ' Both tables are loaded into one DataSet under the names "PurchaseOrder" and
            ' "StoreInfo" before it is handed to the report.
            ComCommand.Fill(CustDS, "StoreInfo")

            Dim report As New rptPurchaseOrderAll()
            report.SetDataSource(CustDS)
            frmReportsViewerPurchaseOrderAll.CrystalReportViewer1.ReportSource = report
            ' The viewer opens as a non-modal MDI child of frmMain, so this handler returns right
            ' away.
            frmReportsViewerPurchaseOrderAll.MdiParent = frmMain
            frmReportsViewerPurchaseOrderAll.Show()

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints one order. It gathers the header row, its PurchaseOrderItem lines and the store row
    ''' into one DataSet, all keyed on grid column 0 of the current row, and only after the grid has
    ''' been clicked.
    ''' </summary>
    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            If Flag = True Then
                Dim CID As Integer
                CID = dgrdItems.CurrentRow.Index

                Dim DBPath As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                Dim conn As New OleDbConnection(DBPath)

                conn.Open()

                Dim CustQuery As String
                CustQuery = "SELECT * FROM PurchaseOrder where OrderNo=?"
                Dim CustCommand As New OleDbDataAdapter(CustQuery, conn)
                CustCommand.SelectCommand.Parameters.AddWithValue("?", dgrdItems.Item(0, CID).Value)
                Dim CustDS As New DataSet
                CustCommand.Fill(CustDS, "PurchaseOrder")

                CustQuery = "SELECT * FROM PurchaseOrderItem where ItemOrderNo=?"
                Dim OrderCommand As New OleDbDataAdapter(CustQuery, conn)
                OrderCommand.SelectCommand.Parameters.AddWithValue("?", dgrdItems.Item(0, CID).Value)
                ' Items are linked to the header through ItemOrderNo, the same key the delete
                ' handler uses.
                OrderCommand.Fill(CustDS, "PurchaseOrderItem")

                CustQuery = "SELECT * FROM StoreInfo where StoreName= ?"
                Dim ComCommand As New OleDbDataAdapter(CustQuery, conn)
                ComCommand.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
                ComCommand.Fill(CustDS, "StoreInfo")

                Dim report As New rptPurchaseOrder()
                report.SetDataSource(CustDS)
                frmReportsViewerPurchaseOrder.CrystalReportViewer1.ReportSource = report
                frmReportsViewerPurchaseOrder.MdiParent = frmMain
                frmReportsViewerPurchaseOrder.Show()

                conn.Close()
            Else
                MsgBox("No Records Selected!", MsgBoxStyle.Critical, "Error!")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Releases the shared connection when the form closes. Closing a connection that is already
    ''' closed raises no error.
    ''' </summary>
    Private Sub frmPurchaseOrder_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        conn.Close()
    End Sub
End Class
