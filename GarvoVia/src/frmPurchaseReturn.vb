''' <summary>
''' Lists purchase-return records in a grid and lets the user search them by return number or by
''' purchase number, open one for editing, delete one together with its item rows, start a new one
''' with the next number, and print reports. One form-level OleDb connection serves the add, delete
''' and search handlers. Each of those handlers opens it only when it is closed, and it stays open
''' until the form closes. The print handlers open their own connection instead. A click on the grid
''' sets a flag that delete and print-selected require before they act on the current row.
''' </summary>
Public Class frmPurchaseReturn
    
    Private Sub frmPurchaseReturn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filling the typed dataset table populates the grid through the designer's binding
        ' source, which delete rebinds to after refilling.
        Me.PurchaseReturnTableAdapter.Fill(Me.PharmacyDataSet.PurchaseReturn)

    End Sub

    ''' <summary>
    ''' Shared by the add, delete and search handlers, so it is left open between events and closed
    ''' only in FormClosed.
    ''' </summary>
    Dim conn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>")
    ''' <summary>
    ''' Scratch SQL text, overwritten by each handler before use.
    ''' </summary>
    Dim str As String
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "select * from PurchaseReturn"
            Dim adp As New OleDb.OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            ' This first query only tests whether any purchase-return row exists.
            adp.Fill(dt)


            ' With no rows yet, numbering starts at 10001.
            If dt.Rows.Count = 0 Then
                frmPurchaseReturnAdd.txtSalesReturnNo.Text = "10001"
                frmPurchaseReturnAdd.txtDate.Text = Format(Now(), "yyyy/MM/dd")
                frmPurchaseReturnAdd.txtSalesNo.Select()
                frmPurchaseReturnAdd.ShowDialog()
            Else
                ' Sorting descending puts the row with the highest PurchaseReturnNo first, so row
                ' 0 carries the number to increment.
                str = "select * from PurchaseReturn ORDER BY PurchaseReturnNo DESC"
                Dim adp1 As New OleDb.OleDbDataAdapter(str, conn)
                Dim dt1 As New DataTable
                adp1.Fill(dt1)
                ' The first column of that row is incremented before Val converts it, e.g. 10007
                ' becomes 10008 in the add form.
                frmPurchaseReturnAdd.txtSalesReturnNo.Text = Val(dt1.Rows(0).Item(0) + 1)
                frmPurchaseReturnAdd.txtDate.Text = Format(Now(), "yyyy/MM/dd")
                ' Focus goes to the purchase-number box before the modal add dialog opens, so
                ' typing starts there.
                frmPurchaseReturnAdd.txtSalesNo.Select()
                frmPurchaseReturnAdd.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "GarvoVia")
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    ''' <summary>
    ''' Set by the first grid click, and checked by delete and print-selected before they use
    ''' CurrentRow; nothing in this form clears it.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Dim i As Integer
        ' Fields are copied by column position 0 to 11, so the grid's column order must match the
        ' edit form's fields.
        i = dgrdItems.CurrentRow.Index
        frmPurchaseReturnEdit.txtSalesReturnNo.Text = dgrdItems.Item(0, i).Value
        frmPurchaseReturnEdit.txtDate.Text = dgrdItems.Item(1, i).Value
        frmPurchaseReturnEdit.txtSalesNo.Text = dgrdItems.Item(2, i).Value
        frmPurchaseReturnEdit.txtSalesDate.Text = dgrdItems.Item(3, i).Value
        frmPurchaseReturnEdit.txtVendorNo.Text = dgrdItems.Item(4, i).Value
        frmPurchaseReturnEdit.txtVendorName.Text = dgrdItems.Item(5, i).Value
        frmPurchaseReturnEdit.txtAddress.Text = dgrdItems.Item(6, i).Value
        frmPurchaseReturnEdit.txtAmount.Text = dgrdItems.Item(7, i).Value
        frmPurchaseReturnEdit.txtTax.Text = dgrdItems.Item(8, i).Value
        frmPurchaseReturnEdit.txtAdditionalTax.Text = dgrdItems.Item(9, i).Value
        frmPurchaseReturnEdit.txtTotalAmount.Text = dgrdItems.Item(10, i).Value
        frmPurchaseReturnEdit.txtAdditionalNotes.Text = dgrdItems.Item(11, i).Value
        ' Shown modally, so this handler waits until the edit form closes.
        frmPurchaseReturnEdit.ShowDialog()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The confirmation is addressed by the name shown on the quick launch form.
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try

            Dim i As Integer
            ' With an empty grid CurrentRow is Nothing, and the prompt to select a record is shown.
            i = If(dgrdItems.CurrentRow Is Nothing, -1, dgrdItems.CurrentRow.Index)
            If Flag = True AndAlso i >= 0 Then
                ' Column 0 of the current row supplies the return number shown in the prompt and
                ' used as the delete key.
                If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are You Sure To Delete " & dgrdItems.Item(0, i).Value & " Record?. " & vbCr & " You Will Not Be Able To Restore It Once The Record is Deleted.", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    ' OleDb binds ? placeholders by position, so the parameter names added below
                    ' are labels only.
                    str = "Delete from PurchaseReturn where PurchaseReturnNo=?"
                    Dim cmd1 As New OleDb.OleDbCommand(str, conn)
                    cmd1.Parameters.AddWithValue("@PurchaseReturnNo", Convert.ToString(dgrdItems.Item(0, i).Value))
                    cmd1.ExecuteNonQuery()
                    ' Item rows are removed by the same return number, which the item table stores
                    ' in PurchaseReturnItemNo.
                    str = "Delete from PurchaseReturnItem where PurchaseReturnItemNo=?"
                    Dim cmd2 As New OleDb.OleDbCommand(str, conn)
                    cmd2.Parameters.AddWithValue("@PurchaseReturnItemNo", Convert.ToString(dgrdItems.Item(0, i).Value))
                    cmd2.ExecuteNonQuery()
                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information, "GarvoVia")
                    ' The adapter is refilled and the binding source reassigned because the search
                    ' and show-all handlers replace the grid's DataSource with a plain DataTable.
                    Me.PurchaseReturnTableAdapter.Fill(Me.PharmacyDataSet.PurchaseReturn)
                    dgrdItems.DataSource = PurchaseReturnBindingSource
                Else
                    MsgBox("Delete Procedure Was Cancelled", MsgBoxStyle.Exclamation, "GarvoVia")
                End If
            Else
                ' Reached when the grid was never clicked or has no current row.
                MsgBox("Please Select A Record First", MsgBoxStyle.Critical, "No Record Selected")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress

        ' Only the Enter key runs the search; other keys type normally.
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                Dim adp2 As New OleDb.OleDbDataAdapter("Select * from PurchaseReturn where PurchaseReturnNo=?", conn)
                ' The typed text is passed as a parameter rather than joined into the SQL.
                adp2.SelectCommand.Parameters.AddWithValue("@PurchaseReturnNo", txtItemNo.Text)
                Dim ds2 As New DataSet
                adp2.Fill(ds2, "PurchaseReturn")
                ' Rebinding to this table shows only the matches; no match leaves the grid empty.
                Me.dgrdItems.DataSource = ds2.Tables(0)
                ' The box is cleared after each search, even one that matched nothing.
                txtItemNo.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.Click

    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Reloads every record into a fresh table, undoing any earlier search filter.
            Dim adp3 As New OleDb.OleDbDataAdapter("Select * from PurchaseReturn", conn)
            Dim ds3 As New DataSet
            adp3.Fill(ds3, "PurchaseReturn")
            Me.dgrdItems.DataSource = ds3.Tables(0)
            txtItemNo.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' Searches the PurchaseNo column with this box's text, using the same Enter-key
                ' pattern as the return-number search.
                Dim adp4 As New OleDb.OleDbDataAdapter("Select * from PurchaseReturn where PurchaseNo=?", conn)
                adp4.SelectCommand.Parameters.AddWithValue("@PurchaseNo", txtName.Text)
                Dim ds4 As New DataSet
                adp4.Fill(ds4, "PurchaseReturn")
                Me.dgrdItems.DataSource = ds4.Tables(0)
                txtName.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            Dim i As Integer
            i = dgrdItems.CurrentRow.Index
            ' Printing uses its own connection, opened and closed here, separate from the shared
            ' one.
            Dim Constr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
            Dim cn As New OleDb.OleDbConnection(Constr)
            cn.Open()
            Dim STRSQL As String = "SELECT * FROM PurchaseReturn"
            Dim da As New OleDb.OleDbDataAdapter(STRSQL, cn)
            Dim ds As New DataSet
            ' The table names given to Fill, PurchaseReturn and StoreInfo, name the tables in the
            ' DataSet handed to the report.
            da.Fill(ds, "PurchaseReturn")
            STRSQL = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim da1 As New OleDb.OleDbDataAdapter(STRSQL, cn)
            ' The store header row is chosen by the company name shown on the quick launch form.
            da1.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            da1.Fill(ds, "StoreInfo")
            Dim rpt As New rptPurchaseReturnAll
            rpt.SetDataSource(ds)
            frmReportsViewerPurchaseReturnAll.CrystalReportViewer1.ReportSource = rpt
            ' The viewer opens as a child window of the main form, and Show returns without
            ' waiting.
            frmReportsViewerPurchaseReturnAll.MdiParent = frmMain
            frmReportsViewerPurchaseReturnAll.Show()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            ' Prints only after a grid click has set the flag; otherwise an error box is shown.
            If Flag = True Then
                Dim i As Integer
                i = dgrdItems.CurrentRow.Index
                Dim Constr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>"
                Dim cn As New OleDb.OleDbConnection(Constr)
                cn.Open()
                Dim STRSQL As String = "SELECT * FROM PurchaseReturn where PurchaseReturnNo=?"
                Dim da As New OleDb.OleDbDataAdapter(STRSQL, cn)
                ' The current row's return number, converted to text, filters the header query.
                da.SelectCommand.Parameters.AddWithValue("@PurchaseReturnNo", Convert.ToString(dgrdItems.Item(0, i).Value))
                Dim ds As New DataSet
                da.Fill(ds, "PurchaseReturn")
                STRSQL = "SELECT * FROM PurchaseReturnItem where PurchaseReturnItemNo=?"
                Dim da2 As New OleDb.OleDbDataAdapter(STRSQL, cn)
                ' The same return number selects the item rows through PurchaseReturnItemNo,
                ' matching how delete removes them.
                da2.SelectCommand.Parameters.AddWithValue("@PurchaseReturnItemNo", Convert.ToString(dgrdItems.Item(0, i).Value))
                da2.Fill(ds, "PurchaseReturnItem")
                STRSQL = "SELECT * FROM StoreInfo where StoreName= ?"
                Dim da1 As New OleDb.OleDbDataAdapter(STRSQL, cn)
                da1.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                ' Header, item and store tables all go into one DataSet, so the report gets all
                ' three from a single source.
                da1.Fill(ds, "StoreInfo")
                Dim rpt As New rptPurchaseReturn
                rpt.SetDataSource(ds)
                frmReportsViewerPurchaseReturn.CrystalReportViewer1.ReportSource = rpt
                frmReportsViewerPurchaseReturn.MdiParent = frmMain
                frmReportsViewerPurchaseReturn.Show()
                cn.Close()
            Else
                MsgBox("No Records Selected!", MsgBoxStyle.Critical, "Error!")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmPurchaseReturn_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the shared connection that the handlers left open.
        conn.Close()
    End Sub
End Class
