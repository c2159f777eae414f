' Lists sales return records from the pharmacy database in a grid and lets the user add, edit,
' delete, search and print them. The form-level connection is opened by each querying handler only
' when closed, then left open until the form closes, while the two print handlers open and close
' their own connection. The grid starts on the typed table adapter's data, searches and Show All
' rebind it to plain tables, and a delete rebinds it to the binding source. Delete and
' print-selected both require Flag, which a click on the grid sets.
Imports System.Data.OleDb
Public Class frmSalesReturn
    ''' <summary>
    ''' Shared by the add, delete, search and show-all handlers and kept open between them;
    ''' FormClosed is the only place that closes it.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD")
    ''' <summary>
    ''' Scratch holder for SQL text, overwritten by each handler before use.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Set to True by a grid click and never set back to False here, so after one click the delete
    ''' and print-selected checks on it always pass.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmSalesReturn_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Fills the typed SalesReturn table, the same data the delete handler later rebinds to
        ' through SalesReturnBindingSource.
        Me.SalesReturnTableAdapter.Fill(Me.PharmacyDataSet.SalesReturn)
    End Sub
    Private Sub btnAddNew_Click(sender As System.Object, e As System.EventArgs) Handles btnAddNew.Click
        Try
            If (conn.State = ConnectionState.Closed) Then
                conn.Open()
            End If

            str = "select * from SalesReturn"

            Dim adp As OleDbDataAdapter = New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            adp.Fill(dt)
            ' An empty table has no highest number, so numbering starts at 10001.
            If dt.Rows.Count = 0 Then
                frmSalesReturnAdd.txtSalesReturnNo.Text = "10001"
                frmSalesReturnAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                frmSalesReturnAdd.txtSalesNo.Select()
                frmSalesReturnAdd.ShowDialog()

            Else
                ' Sorting descending puts the highest return number in the first row.
                str = "select * from SalesReturn ORDER BY SalesReturnNo DESC"
                Dim adp1 As OleDbDataAdapter = New OleDbDataAdapter(str, conn)
                Dim dt1 As New DataTable
                adp1.Fill(dt1)
                ' The next number is the highest plus one: if the top row holds 10007, the add
                ' form gets 10008.
                frmSalesReturnAdd.txtSalesReturnNo.Text = Val(dt1.Rows(0).Item(0) + 1)
                frmSalesReturnAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                frmSalesReturnAdd.txtSalesNo.Select()
                ' Shown modally; this grid is not refreshed after the add form closes.
                frmSalesReturnAdd.ShowDialog()

            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "GarvoVia")
        End Try

    End Sub


    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' Asks for confirmation, addressing the user by the name shown on frmQuickLaunch.
        If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", vbYesNo, "GarvoVia") = vbYes Then
            Me.Close()
        End If
    End Sub

    Private Sub dgrdItems_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(sender As Object, e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(sender As Object, e As System.EventArgs) Handles dgrdItems.DoubleClick
        ' Double-clicking with no current row would otherwise throw when reading CurrentRow.Index.
        If dgrdItems.CurrentRow Is Nothing Then
            Exit Sub
        End If
        Dim row As Integer = dgrdItems.CurrentRow.Index
        ' Columns are copied by position 0 to 12, so the grid's column order must match these
        ' edit-form fields.
        frmSalesReturnEdit.txtSalesReturnNo.Text = dgrdItems.Item(0, row).Value
        frmSalesReturnEdit.txtDate.Text = dgrdItems.Item(1, row).Value
        frmSalesReturnEdit.txtSalesNo.Text = dgrdItems.Item(2, row).Value
        frmSalesReturnEdit.txtSalesDate.Text = dgrdItems.Item(3, row).Value
        frmSalesReturnEdit.txtCustomerNo.Text = dgrdItems.Item(4, row).Value
        frmSalesReturnEdit.txtCustomerName.Text = dgrdItems.Item(5, row).Value
        frmSalesReturnEdit.txtAddress.Text = dgrdItems.Item(6, row).Value
        frmSalesReturnEdit.txtSoldBy.Text = dgrdItems.Item(7, row).Value
        frmSalesReturnEdit.txtAmount.Text = dgrdItems.Item(8, row).Value
        frmSalesReturnEdit.txtTax.Text = dgrdItems.Item(9, row).Value
        frmSalesReturnEdit.txtAdditionalTax.Text = dgrdItems.Item(10, row).Value
        frmSalesReturnEdit.txtTotalAmount.Text = dgrdItems.Item(11, row).Value
        frmSalesReturnEdit.txtAdditionalNotes.Text = dgrdItems.Item(12, row).Value

        frmSalesReturnEdit.ShowDialog()

    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click

        Try
            ' -1 marks "no current row" so the check below can reject it without throwing.
            Dim row As Integer = If(dgrdItems.CurrentRow Is Nothing, -1, dgrdItems.CurrentRow.Index)

            ' A delete needs both an earlier grid click and a current row.
            If (Flag = True) AndAlso row >= 0 Then
                If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are You Sure To Delete " & dgrdItems.Item(0, row).Value & " Record?. " & vbCr & " You Will Not Be Able To Restore It Once The Record is Deleted.", vbYesNo, "GarvoVia") = vbYes Then

                    If (conn.State = ConnectionState.Closed) Then

                        conn.Open()

                    End If

                    ' The header row is deleted first, then the item rows that share its number
                    ' through ItemReturnNo.
                    str = "Delete from SalesReturn where SalesReturnNo=?"

                    Dim cdm As OleDbCommand = New OleDbCommand(str, conn)
                    ' OleDb binds ? placeholders by order, not by name, so the parameter name is
                    ' only a label.
                    cdm.Parameters.AddWithValue("@SalesReturnNo", Convert.ToString(dgrdItems.Item(0, row).Value))

                    cdm.ExecuteNonQuery()

                    str = "Delete from SalesReturnItem where ItemReturnNo=?"

                    Dim cdm1 As OleDbCommand = New OleDbCommand(str, conn)
                    cdm1.Parameters.AddWithValue("@ItemReturnNo", Convert.ToString(dgrdItems.Item(0, row).Value))

                    cdm1.ExecuteNonQuery()

                    ' Runs only after both deletes succeed; a failure in either jumps to the
                    ' Catch.
                    MsgBox("The Record has Been Deleted Successfully", vbInformation, "GarvoVia")
                    ' The typed table is refilled and the grid bound back to it so it stops showing
                    ' the deleted return.
                    Me.SalesReturnTableAdapter.Fill(Me.PharmacyDataSet.SalesReturn)
                    ' Rebinding is needed because a search or Show All may have left the grid on
                    ' an untyped table.
                    Me.dgrdItems.DataSource = Me.SalesReturnBindingSource

                Else
                    ' Choosing No leaves both tables untouched.
                    MsgBox("Delete Procedure Was Cancelled", vbExclamation, "GarvoVia")
                End If
            Else
                MsgBox("Please Select A Record First", vbCritical, "No Record Selected")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtItemNo_Click(sender As Object, e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress

        ' A typed Enter arrives as character 13, which equals Keys.Enter, so only Enter runs the
        ' search.
        If Asc(e.KeyChar) = Keys.Enter Then

            Try
                If (conn.State = ConnectionState.Closed) Then

                    conn.Open()

                End If
                ' Looks up one return by its number; the grid is rebound to this untyped result
                ' table.
                Dim adp As OleDbDataAdapter = New OleDbDataAdapter("Select * from SalesReturn where SalesReturnNo=?", conn)
                adp.SelectCommand.Parameters.AddWithValue("@SalesReturnNo", txtItemNo.Text)
                Dim ds As DataSet = New DataSet
                adp.Fill(ds, "SalesReturn")
                Me.dgrdItems.DataSource = (ds.Tables(0))
                ' Clears the box so the next number can be typed at once.
                txtItemNo.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    Private Sub txtName_Click(sender As Object, e As System.EventArgs) Handles txtName.Click

    End Sub

    Private Sub txtName_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If (conn.State = ConnectionState.Closed) Then

                    conn.Open()

                End If
                ' Searches by sales number, so one sale can bring up several returns.
                Dim adp As OleDbDataAdapter = New OleDbDataAdapter("Select * from SalesReturn where SalesNo=?", conn)
                adp.SelectCommand.Parameters.AddWithValue("@SalesNo", txtName.Text)
                Dim ds As DataSet = New DataSet
                adp.Fill(ds, "SalesReturn")
                Me.dgrdItems.DataSource = (ds.Tables(0))
                txtName.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    Private Sub btnShowAll_Click(sender As Object, e As System.EventArgs) Handles btnShowAll.Click
        Try
            If (conn.State = ConnectionState.Closed) Then

                conn.Open()

            End If
            ' Reloads every return into a fresh untyped table, replacing any search result.
            Dim adp As OleDbDataAdapter = New OleDbDataAdapter("Select * from SalesReturn", conn)
            Dim ds As DataSet = New DataSet
            adp.Fill(ds, "SalesReturn")
            Me.dgrdItems.DataSource = (ds.Tables(0))
            ' Clears only the sales-number box; the return-number box is left as it is.
            txtName.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintAllToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            Dim Conn As OleDbConnection
            Dim Provider, SQl As String
            Dim Data As OleDbDataAdapter
            Dim Data1 As OleDbDataAdapter
            Dim ds As DataSet
            ' A local connection separate from the form's shared one, closed at the end of this
            ' handler.
            Provider = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"
            Conn = New OleDbConnection(Provider)
            Conn.Open()
            SQl = "SELECT * FROM SalesReturn"
            Data = New OleDbDataAdapter(SQl, Conn)
            ds = New DataSet()
            Data.Fill(ds, "SalesReturn")
            ' The StoreInfo row matching the company name on frmQuickLaunch goes into the same
            ' DataSet as the returns, under the table names the report receives through
            ' SetDataSource.
            SQl = "SELECT * FROM StoreInfo where StoreName= ?"
            Data1 = New OleDbDataAdapter(SQl, Conn)
            Data1.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            Data1.Fill(ds, "StoreInfo")
            Dim report As New rptSalesReturnAll
            report.SetDataSource(ds)
            frmReportsViewerSalesReturnAll.CrystalReportViewer1.ReportSource = report
            ' The viewer opens as an MDI child of frmMain rather than as a separate window.
            frmReportsViewerSalesReturnAll.MdiParent = frmMain
            frmReportsViewerSalesReturnAll.Show()
            ' Closing here does not affect the report, whose data is already held in the DataSet.
            Conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintSelectedToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            ' Relies on an earlier grid click; the current row's column 0 supplies the return
            ' number.
            If (Flag) = True Then

                Dim row As Integer = dgrdItems.CurrentRow.Index
                Dim Conn As OleDbConnection
                Dim Provider, SQl As String
                Dim Data As OleDbDataAdapter
                Dim Data1 As OleDbDataAdapter
                Dim Data2 As OleDbDataAdapter
                Dim ds As DataSet
                Provider = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"
                Conn = New OleDbConnection(Provider)
                Conn.Open()
                SQl = "SELECT * FROM SalesReturn where SalesReturnNo=?"
                Data = New OleDbDataAdapter(SQl, Conn)
                ' The same return number filters both the header and its item rows.
                Data.SelectCommand.Parameters.AddWithValue("@SalesReturnNo", Convert.ToString(dgrdItems.Item(0, row).Value))
                ds = New DataSet()
                Data.Fill(ds, "SalesReturn")
                ' Item rows are linked to the return by ItemReturnNo, the key the delete handler
                ' also uses.
                SQl = "SELECT * FROM SalesReturnItem where ItemReturnNo=?"
                Data2 = New OleDbDataAdapter(SQl, Conn)
                Data2.SelectCommand.Parameters.AddWithValue("@ItemReturnNo", Convert.ToString(dgrdItems.Item(0, row).Value))
                Data2.Fill(ds, "SalesReturnItem")

                SQl = "SELECT * FROM StoreInfo where StoreName= ?"
                Data1 = New OleDbDataAdapter(SQl, Conn)
                Data1.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                Data1.Fill(ds, "StoreInfo")
                ' Uses the single-return report, fed with header, items and store rows in one
                ' DataSet.
                Dim report As New rptSalesReturn
                report.SetDataSource(ds)
                frmReportsViewerSalesReturn.CrystalReportViewer1.ReportSource = report
                frmReportsViewerSalesReturn.MdiParent = frmMain
                frmReportsViewerSalesReturn.Show()
                Conn.Close()
            Else
                MsgBox("No Records Selected!", vbCritical, "Error!")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmSalesReturn_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the shared connection that the querying handlers left open.
        conn.Close()
    End Sub
End Class
