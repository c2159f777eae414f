' Lists the sale records of a Jet database in a grid, where the user can search, open, delete and
' print them. One form-level connection is opened on first use by the search, add and delete
' handlers and is closed when the form closes. Each search fills a new DataSet and binds the grid
' to its table, while load and delete use the designer's typed Sales table. New sales are numbered
' from the highest existing SalesNo and handed to frmSalesAdd, and a double-click copies a row
' into frmSalesEdit. Reports are built from a DataSet with tables named Sales, StoreInfo and
' SalesItem and shown in viewers that are MDI children of frmMain.
Imports System.Data.OleDb

Public Class frmSales
    ''' <summary>
    ''' The search, add and delete handlers share this connection and open it only when it is
    ''' closed. It stays open until FormClosed. The two print handlers build their own connection
    ''' from the same string.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Holds the SQL text of the query being built. Each handler sets it before creating a command,
    ''' so the value left by an earlier handler never matters.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Set to True only by a click on the grid. No handler here sets it back to False, so after the
    ''' first click, delete and print-selected act on whatever row is current.
    ''' </summary>
    Dim Flag As Boolean

    ''' <summary>
    ''' Ctrl+N starts a new sale with the same steps as the Add New button. Because = binds tighter
    ''' than And, the test reads as e.Control And (e.KeyCode = Keys.N).
    ''' </summary>
    Private Sub frmSales_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control And e.KeyCode = Keys.N Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Reads every sale only to count the rows. An empty table gives the first sale the
                ' number 10001.
                str = "select * from Sales"
                Dim sa As New OleDbDataAdapter(str, conn)
                Dim dt As New DataTable
                sa.Fill(dt)
                If dt.Rows.Count = 0 Then
                    frmSalesAdd.txtSalesNo.Text = "10001"
                    frmSalesAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                    frmSalesAdd.txtSoldBy.Text = frmQuickLaunch.lblFullName.Text
                    frmSalesAdd.txtCustomerNo.Select()
                    frmSalesAdd.ShowDialog()
                Else
                    ' When SL.isRegistered is True, a number is issued whatever the number of
                    ' existing sales.
                    If SL.isRegistered = True Then
                        str = "select * from Sales ORDER BY SalesNo DESC"
                        Dim sa2 As New OleDbDataAdapter(str, conn)
                        Dim dt2 As New DataTable
                        sa2.Fill(dt2)
                        ' Sorting descending puts the highest SalesNo in row 0, and its first
                        ' column plus one becomes the new number: 10007 gives 10008. The date is
                        ' written as yyyy/MM/dd, and the seller is copied from the full-name label
                        ' on frmQuickLaunch.
                        frmSalesAdd.txtSalesNo.Text = Val(dt2.Rows(0).Item(0) + 1)
                        frmSalesAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                        frmSalesAdd.txtSoldBy.Text = frmQuickLaunch.lblFullName.Text
                        frmSalesAdd.txtCustomerNo.Select()
                        frmSalesAdd.ShowDialog()
                    Else
                        str = "select * from Sales"
                        Dim sa31 As New OleDbDataAdapter(str, conn)
                        Dim dt31 As New DataTable
                        sa31.Fill(dt31)
                        ' Only an exact count of five takes this branch. With four or six rows the
                        ' Else branch opens frmSalesAdd. With five rows, frmTrial and then
                        ' frmActivate are shown, both modal, one after the other, and no sale form
                        ' opens.
                        If dt31.Rows.Count = 5 Then
                            frmTrial.ShowDialog()
                            frmActivate.ShowDialog()
                        Else
                            str = "select * from Sales ORDER BY SalesNo DESC"
                            Dim sa3 As New OleDbDataAdapter(str, conn)
                            Dim dt3 As New DataTable
                            sa3.Fill(dt3)
                            frmSalesAdd.txtSalesNo.Text = Val(dt3.Rows(0).Item(0) + 1)
                            frmSalesAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                            frmSalesAdd.txtSoldBy.Text = frmQuickLaunch.lblFullName.Text
                            frmSalesAdd.txtCustomerNo.Select()
                            frmSalesAdd.ShowDialog()
                        End If
                    End If
                End If
            Catch ex As Exception
                ' Any database or form error is reported in a critical message box (style 16).
                ' When it happens before ShowDialog, frmSalesAdd is not opened.
                MsgBox(ex.Message, 16, "GarvoVia")
            End Try
        End If
    End Sub

    Private Sub frmSales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the typed Sales table through the designer's table adapter. The delete handler
        ' refills this same table and then binds the grid back to SalesBindingSource.
        Me.SalesTableAdapter.Fill(Me.PharmacyDataSet.Sales)

    End Sub

    ''' <summary>
    ''' Repeats the Ctrl+N handler step for step: 10001 for an empty table, otherwise the highest
    ''' SalesNo plus one, with the five-row check when SL.isRegistered is False. A change to either
    ''' copy needs the same change in the other.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "select * from Sales"
            Dim sa As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            sa.Fill(dt)
            If dt.Rows.Count = 0 Then
                frmSalesAdd.txtSalesNo.Text = "10001"
                frmSalesAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                frmSalesAdd.txtSoldBy.Text = frmQuickLaunch.lblFullName.Text
                frmSalesAdd.txtCustomerNo.Select()
                frmSalesAdd.ShowDialog()
            Else
                If SL.isRegistered = True Then
                    str = "select * from Sales ORDER BY SalesNo DESC"
                    Dim sa2 As New OleDbDataAdapter(str, conn)
                    Dim dt2 As New DataTable
                    sa2.Fill(dt2)
                    frmSalesAdd.txtSalesNo.Text = Val(dt2.Rows(0).Item(0) + 1)
                    frmSalesAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                    frmSalesAdd.txtSoldBy.Text = frmQuickLaunch.lblFullName.Text
                    frmSalesAdd.txtCustomerNo.Select()
                    frmSalesAdd.ShowDialog()
                Else
                    str = "select * from Sales"
                    Dim sa31 As New OleDbDataAdapter(str, conn)
                    Dim dt31 As New DataTable
                    sa31.Fill(dt31)
                    If dt31.Rows.Count = 5 Then
                        frmTrial.ShowDialog()
                        frmActivate.ShowDialog()
                    Else
                        str = "select * from Sales ORDER BY SalesNo DESC"
                        Dim sa3 As New OleDbDataAdapter(str, conn)
                        Dim dt3 As New DataTable
                        sa3.Fill(dt3)
                        frmSalesAdd.txtSalesNo.Text = Val(dt3.Rows(0).Item(0) + 1)
                        frmSalesAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                        frmSalesAdd.txtSoldBy.Text = frmQuickLaunch.lblFullName.Text
                        frmSalesAdd.txtCustomerNo.Select()
                        frmSalesAdd.ShowDialog()
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, 16, "GarvoVia")
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Asks for confirmation, addressing the user by the full name on frmQuickLaunch and naming
        ' this form by its caption. Only Yes closes the form, which then raises FormClosed and
        ' closes the shared connection.
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the sale in the current row, then all of its item lines. It needs Flag, which is set
    ''' only by a click on the grid, so a row that was merely keyboard-focused cannot be deleted. A
    ''' grid with no current row gets the prompt to select a record.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim i As Integer
            i = If(dgrdItems.CurrentRow Is Nothing, -1, dgrdItems.CurrentRow.Index)
            If Flag = True AndAlso i >= 0 Then
                ' The prompt quotes the third grid column of the row. The deletes themselves are
                ' keyed on the first column, the sale number.
                If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Delete " & dgrdItems.Item(2, i).Value & " Record?. " & vbCr & " You Will Not Be Able To Restore It Once The Record is Deleted.", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    str = "Delete from Sales where SalesNo=?"
                    Dim cmd As New OleDbCommand(str, conn)
                    ' The sale number is passed as a string parameter. The same value is bound
                    ' again below to remove the item lines.
                    cmd.Parameters.AddWithValue("?", Convert.ToString(dgrdItems.Item(0, i).Value))
                    cmd.ExecuteNonQuery()

                    ' Item lines belong to a sale through ItemSalesNo, which holds the sale's
                    ' SalesNo. They are removed after the Sales row.
                    str = "Delete from SalesItem where ItemSalesNo=?"
                    Dim cmd2 As New OleDbCommand(str, conn)
                    cmd2.Parameters.AddWithValue("?", Convert.ToString(dgrdItems.Item(0, i).Value))
                    cmd2.ExecuteNonQuery()
                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information, "GarvoVia")
                    ' The refill reaches the grid once it is bound to SalesBindingSource again; after
                    ' a search it shows a separate DataTable.
                    Me.SalesTableAdapter.Fill(Me.PharmacyDataSet.Sales)
                    dgrdItems.DataSource = SalesBindingSource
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

    Private Sub txtItemNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        ' Pressing Enter repeats the exact SalesNo search that txtItemNo_TextChanged already runs
        ' on every change of the text.
        If Asc(e.KeyChar) = Keys.Enter Then

            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Matches SalesNo exactly. The grid is bound to the table of a new DataSet, which
                ' replaces SalesBindingSource as its source until a delete binds it back.
                Dim da As New OleDbDataAdapter("Select * from Sales where SalesNo=?", conn)
                da.SelectCommand.Parameters.AddWithValue("?", txtItemNo.Text)
                Dim ds As New DataSet
                da.Fill(ds, "Sales")
                dgrdItems.DataSource = ds.Tables(0)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    Private Sub txtSalesDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSalesDate.Click

    End Sub

    Private Sub txtSalesDate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSalesDate.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then

        End If
    End Sub

    ''' <summary>
    ''' Shows every sale by binding the grid to a new table holding the whole Sales table.
    ''' </summary>
    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New OleDbDataAdapter("Select * from Sales", conn)
            Dim ds As New DataSet
            da.Fill(ds, "Sales")
            dgrdItems.DataSource = ds.Tables(0)
            ' If the date box held text, clearing it raises txtSalesDate_TextChanged. That handler
            ' searches with "%%" and binds the grid again, this time to the rows whose SalesDate
            ' is not null.
            txtSalesDate.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints every sale. The report's DataSet holds the whole Sales table plus the StoreInfo rows
    ''' whose StoreName equals the company name label on frmQuickLaunch.
    ''' </summary>
    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Dim cs As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Try

            Dim i As Integer
            i = dgrdItems.CurrentRow.Index
            Dim cn As New OleDbConnection(cs)
            ' Uses a private connection, which is closed after the viewer is shown.
            cn.Open()

            Dim s As String = "SELECT * FROM Sales "
            Dim daa1 As New OleDbDataAdapter(s, cn)
            Dim dss As New DataSet
            daa1.Fill(dss, "Sales")
            s = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim daa1a1 As New OleDbDataAdapter(s, cn)
            daa1a1.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
            ' Both fills target the same DataSet under different table names, which is how the
            ' report tells the Sales and StoreInfo data apart.
            daa1a1.Fill(dss, "StoreInfo")

            Dim crp As New rptSalesAll
            crp.SetDataSource(dss)
            frmReportsViewerSalesAll.CrystalReportViewer1.ReportSource = crp
            ' The viewer opens as a non-modal MDI child of frmMain, so this form stays usable
            ' while the report is shown.
            frmReportsViewerSalesAll.MdiParent = frmMain
            frmReportsViewerSalesAll.Show()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints one sale. The DataSet for rptSales holds that sale's Sales row, the StoreInfo row for
    ''' the current company name and the sale's SalesItem lines. Without an earlier click on the
    ''' grid it shows "No Records Selected!" instead.
    ''' </summary>
    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Dim cs As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Try
            If Flag = True Then
                Dim i As Integer
                i = dgrdItems.CurrentRow.Index
                Dim cn As New OleDbConnection(cs)
                cn.Open()

                Dim s As String = "SELECT * FROM Sales where SalesNo=?"
                Dim daa As New OleDbDataAdapter(s, cn)
                ' The first grid column of the current row is the sale number. The same value
                ' filters the SalesItem lines further down.
                daa.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(dgrdItems.Item(0, i).Value))
                Dim ds As New DataSet
                daa.Fill(ds, "Sales")

                s = "SELECT * FROM StoreInfo where StoreName= ?"
                Dim daa1 As New OleDbDataAdapter(s, cn)
                daa1.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
                daa1.Fill(ds, "StoreInfo")

                ' Item lines are selected by ItemSalesNo, which matches the sale's SalesNo, as in
                ' the delete handler.
                s = "SELECT * FROM SalesItem where ItemSalesNo= ?"
                Dim daa2 As New OleDbDataAdapter(s, cn)
                daa2.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(dgrdItems.Item(0, i).Value))
                daa2.Fill(ds, "SalesItem")


                Dim crp As New rptSales
                crp.SetDataSource(ds)
                frmReportsViewerSales.CrystalReportViewer1.ReportSource = crp
                frmReportsViewerSales.MdiParent = frmMain
                frmReportsViewerSales.Show()
                cn.Close()
            Else
                MsgBox("No Records Selected!", MsgBoxStyle.Critical, "Error!")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    ''' <summary>
    ''' Flag is set only here. btnDelete_Click and PrintSelectedToolStripMenuItem_Click test it
    ''' before they act on the current row.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    ''' <summary>
    ''' Opens the current sale for editing by copying the first eleven grid columns, by position,
    ''' into frmSalesEdit. The mapping relies on the column order: number, date, customer number,
    ''' customer name, address, seller, amount, tax, additional tax, discount, total. Reordering the
    ''' columns would put values in the wrong fields.
    ''' </summary>
    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            Dim i As Integer
            i = dgrdItems.CurrentRow.Index()

            frmSalesEdit.txtSalesNo.Text = CStr(dgrdItems.Item(0, i).Value)
            frmSalesEdit.txtDate.Text = CStr(dgrdItems.Item(1, i).Value)
            frmSalesEdit.txtCustomerNo.Text = CStr(dgrdItems.Item(2, i).Value)
            frmSalesEdit.txtCustomerName.Text = CStr(dgrdItems.Item(3, i).Value)
            frmSalesEdit.txtAddress.Text = CStr(dgrdItems.Item(4, i).Value)
            frmSalesEdit.txtSoldBy.Text = CStr(dgrdItems.Item(5, i).Value)
            frmSalesEdit.txtAmount.Text = CStr(dgrdItems.Item(6, i).Value)
            frmSalesEdit.txtTax.Text = CStr(dgrdItems.Item(7, i).Value)
            frmSalesEdit.txtAdditionalTax.Text = CStr(dgrdItems.Item(8, i).Value)
            frmSalesEdit.txtDiscount.Text = CStr(dgrdItems.Item(9, i).Value)
            frmSalesEdit.txtTotalAmount.Text = CStr(dgrdItems.Item(10, i).Value)

            ' Opens the edit form modally. Any exception above, such as there being no current
            ' row, is caught without a message, and the edit form is then not shown.
            frmSalesEdit.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each change of the text runs the exact-match query and binds the grid again. A partly typed
    ''' number therefore shows only a sale that has exactly that number, if one exists.
    ''' </summary>
    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New OleDbDataAdapter("Select * from Sales where SalesNo=?", conn)
            da.SelectCommand.Parameters.AddWithValue("?", txtItemNo.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Sales")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Substring search on SalesDate: the text is wrapped in % on both sides, so "05" matches any
    ''' date that contains 05, whether in the month or the day.
    ''' </summary>
    Private Sub txtSalesDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalesDate.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New OleDbDataAdapter("Select * from Sales where SalesDate LIKE ?", conn)
            da.SelectCommand.Parameters.AddWithValue("?", "%" & txtSalesDate.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Sales")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripTextBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox2.Click

    End Sub

    ''' <summary>
    ''' The same substring pattern, applied to the Customer column. An empty box gives "%%", which
    ''' matches every row whose Customer is not null.
    ''' </summary>
    Private Sub ToolStripTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox2.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New OleDbDataAdapter("Select * from Sales where Customer LIKE ?", conn)
            da.SelectCommand.Parameters.AddWithValue("?", "%" & ToolStripTextBox2.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Sales")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripTextBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox3.Click

    End Sub

    ''' <summary>
    ''' The same substring search against CustomerName. Each keystroke replaces the grid's table
    ''' with the new result.
    ''' </summary>
    Private Sub ToolStripTextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox3.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New OleDbDataAdapter("Select * from Sales where CustomerName LIKE ?", conn)
            da.SelectCommand.Parameters.AddWithValue("?", "%" & ToolStripTextBox3.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Sales")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripTextBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox4.Click

    End Sub

    ''' <summary>
    ''' The same substring search against Address. A row whose Address is null never matches, not
    ''' even for an empty box.
    ''' </summary>
    Private Sub ToolStripTextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox4.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New OleDbDataAdapter("Select * from Sales where Address LIKE ?", conn)
            da.SelectCommand.Parameters.AddWithValue("?", "%" & ToolStripTextBox4.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Sales")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmSales_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the connection shared by the search, add and delete handlers. The print handlers
        ' close their own connections.
        conn.Close()
    End Sub
End Class
