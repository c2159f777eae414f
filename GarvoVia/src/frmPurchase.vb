' Lists purchase records from the pharmacy Access database in a grid and lets the user search,
' add, edit, delete and print them. A form-level OleDb connection is opened on demand by the add,
' delete and search handlers and closed when the form closes, while the two print handlers open
' and close their own. A new purchase gets a number one above the first column of the row with the
' highest PurchaseNo, or 10001 for an empty table, and is entered in frmPurchaseAdd.
' Double-clicking a row hands its columns to frmPurchaseEdit, and deleting or printing one record
' requires Flag, which a click on the grid sets.
Imports System.Data.OleDb
Public Class frmPurchase
    ''' <summary>
    ''' Shared by the add, delete, search and show-all handlers; each opens it only when its State
    ''' is Closed, so it stays open between calls until frmPurchase_FormClosed closes it.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;" _
    & "Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Holds the SQL text of whichever handler ran last; every handler assigns it before use, so
    ''' its value carries no meaning from one call to the next.
    ''' </summary>
    Dim str As String
    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub
    ''' <summary>
    ''' Ctrl+N repeats the numbering and dialog sequence of btnAddNew_Click step for step, so a
    ''' change to one branch there must be copied here.
    ''' </summary>
    Private Sub frmPurchase_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control = True And e.KeyCode = Keys.N Then
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                str = "select * from Purchase"
                Dim A5 As New OleDbDataAdapter(str, conn)
                Dim dt5 As New DataTable
                A5.Fill(dt5)
                ' An empty Purchase table means there is no previous number to increment, so
                ' numbering starts at the fixed value 10001.
                If dt5.Rows.Count = 0 Then
                    frmPurchaseAdd.txtSalesNo.Text = "10001"
                    frmPurchaseAdd.txtDate.Text = Format(Now(), "yyyy/MM/dd")
                    Call frmPurchaseAdd.txtVendorNo.Select()
                    Call frmPurchaseAdd.ShowDialog()
                Else
                    ' When SL.isRegistered is true, the trial row-count check below is skipped and
                    ' the next number is issued directly.
                    If SL.isRegistered Then
                        str = "select * from Purchase ORDER BY PurchaseNo DESC"
                        Dim A3 As New OleDbDataAdapter(str, conn)
                        Dim dt3 As New DataTable
                        A3.Fill(dt3)
                        ' Row 0 of the descending query is the highest PurchaseNo; if its first
                        ' column holds 10007, the dialog opens with 10008.
                        frmPurchaseAdd.txtSalesNo.Text = Val(dt3.Rows(0).Item(0) + 1)
                        frmPurchaseAdd.txtDate.Text = Format(Now(), "yyyy/MM/dd")
                        Call frmPurchaseAdd.txtVendorNo.Select()
                        Call frmPurchaseAdd.ShowDialog()
                    Else
                        str = "select * from Purchase"
                        Dim A2 As New OleDbDataAdapter(str, conn)
                        Dim dt1 As New DataTable
                        A2.Fill(dt1)
                        ' Without registration, exactly five existing purchases show frmTrial and
                        ' then frmActivate in sequence instead of opening frmPurchaseAdd.
                        If dt1.Rows.Count = 5 Then
                            Call frmTrial.ShowDialog()
                            Call frmActivate.ShowDialog()

                        Else
                            str = "select * from Purchase ORDER BY PurchaseNo DESC"
                            Dim A4 As New OleDbDataAdapter(str, conn)
                            Dim dt4 As New DataTable
                            A4.Fill(dt4)
                            frmPurchaseAdd.txtSalesNo.Text = Val(dt4.Rows(0).Item(0) + 1)
                            frmPurchaseAdd.txtDate.Text = Format(Now(), "yyyy/MM/dd")
                            Call frmPurchaseAdd.txtVendorNo.Select()
                            Call frmPurchaseAdd.ShowDialog()
                        End If

                    End If
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
            End Try
        End If
    End Sub

    Private Sub frmPurchase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the typed dataset that the grid is bound to at design time; the search and
        ' show-all handlers later replace that binding with plain tables.
        Me.PurchaseTableAdapter.Fill(Me.PharmacyDataSet.Purchase)
    End Sub

    ''' <summary>
    ''' Issues the next purchase number and opens frmPurchaseAdd modally, with the date preset to
    ''' today as yyyy/MM/dd and focus requested on the vendor number box.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "select * from Purchase"
            Dim A1 As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            A1.Fill(dt)
            ' The count comes from loading every Purchase row into a DataTable, and the same table
            ' is loaded again below for the unregistered check.
            If dt.Rows.Count = 0 Then
                frmPurchaseAdd.txtSalesNo.Text = "10001"
                frmPurchaseAdd.txtDate.Text = Format(Now(), "yyyy/MM/dd")
                Call frmPurchaseAdd.txtVendorNo.Select()
                Call frmPurchaseAdd.ShowDialog()
            Else
                If SL.isRegistered Then
                    str = "select * from Purchase ORDER BY PurchaseNo DESC"
                    Dim A3 As New OleDbDataAdapter(str, conn)
                    Dim dt3 As New DataTable
                    A3.Fill(dt3)
                    frmPurchaseAdd.txtSalesNo.Text = Val(dt3.Rows(0).Item(0) + 1)
                    frmPurchaseAdd.txtDate.Text = Format(Now(), "yyyy/MM/dd")
                    Call frmPurchaseAdd.txtVendorNo.Select()
                    Call frmPurchaseAdd.ShowDialog()
                Else
                    str = "select * from Purchase"
                    Dim A2 As New OleDbDataAdapter(str, conn)
                    Dim dt1 As New DataTable
                    A2.Fill(dt1)
                    ' For example, with four purchases saved the else branch still numbers and
                    ' opens the add dialog; with five the trial and activation dialogs appear
                    ' instead.
                    If dt1.Rows.Count = 5 Then
                        Call frmTrial.ShowDialog()
                        Call frmActivate.ShowDialog()

                    Else
                        str = "select * from Purchase ORDER BY PurchaseNo DESC"
                        Dim A4 As New OleDbDataAdapter(str, conn)
                        Dim dt4 As New DataTable
                        A4.Fill(dt4)
                        ' The same increment rule as the registered branch: first column of the
                        ' highest PurchaseNo row plus one.
                        frmPurchaseAdd.txtSalesNo.Text = Val(dt4.Rows(0).Item(0) + 1)
                        frmPurchaseAdd.txtDate.Text = Format(Now(), "yyyy/MM/dd")
                        Call frmPurchaseAdd.txtVendorNo.Select()
                        Call frmPurchaseAdd.ShowDialog()
                    End If

                End If
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        End Try
    End Sub
    ''' <summary>
    ''' Becomes True on the first click on the grid; nothing in this form resets it, so later Delete
    ''' and Print Selected calls stay enabled.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True

    End Sub
    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        ' Copies columns 0 to 9 of the current row into frmPurchaseEdit by position, so the grid's
        ' column order must match this mapping of number, date, vendor, address, amounts, tax,
        ' discount and total.
        Dim s As Integer = dgrdItems.CurrentRow.Index
        frmPurchaseEdit.txtSalesNo.Text = dgrdItems.Item(0, s).Value
        frmPurchaseEdit.txtDate.Text = dgrdItems.Item(1, s).Value
        frmPurchaseEdit.txtVendorNo.Text = dgrdItems.Item(2, s).Value
        frmPurchaseEdit.txtVendorName.Text = dgrdItems.Item(3, s).Value
        frmPurchaseEdit.txtAddress.Text = dgrdItems.Item(4, s).Value
        frmPurchaseEdit.txtAmount.Text = dgrdItems.Item(5, s).Value
        frmPurchaseEdit.txtTax.Text = dgrdItems.Item(6, s).Value
        frmPurchaseEdit.txtAdditionalTax.Text = dgrdItems.Item(7, s).Value
        frmPurchaseEdit.txtDiscount.Text = dgrdItems.Item(8, s).Value
        frmPurchaseEdit.txtTotalAmount.Text = dgrdItems.Item(9, s).Value
        Call frmPurchaseEdit.ShowDialog()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim msg As String
        ' The prompt is prefixed with the logged-in name taken from frmQuickLaunch.lblFullName,
        ' giving text such as that name followed by ", Are You Sure To Close" and the form
        ' caption.
        msg = ", Are You Sure To Close " & Me.Text & " ?"
        Dim Response1 As MsgBoxResult
        Response1 = MsgBox("" & frmQuickLaunch.lblFullName.Text & msg, MsgBoxStyle.YesNo, "GarvoVia")
        If Response1 = MsgBoxResult.Yes Then
            Me.Close()
            Exit Sub
        End If
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' Uses -1 when the grid has no current row, so the check below rejects the delete
            ' before any cell is read.
            Dim s As Integer = If(dgrdItems.CurrentRow Is Nothing, -1, dgrdItems.CurrentRow.Index)
            Dim cmd As OleDbCommand
            Dim cmd1 As OleDbCommand
            If Flag AndAlso s >= 0 Then
                ' The confirmation names the value in column 2 of the selected row, which the edit
                ' mapping treats as the vendor number.
                If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are You Sure To Delete " & dgrdItems.Item(2, s).Value & " Record?. " & vbCr & " You Will Not Be Able To Restore It Once The Record is Deleted.", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    ' The purchase header is deleted first, then every PurchaseItem row whose
                    ' ItemPurchaseNo matches the same column-0 value.
                    str = "Delete from Purchase where PurchaseNo=?"
                    cmd = New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("@PurchaseNo", Convert.ToString(dgrdItems.Item(0, s).Value))
                    cmd.ExecuteNonQuery()
                    str = "Delete from PurchaseItem where ItemPurchaseNo=?"
                    cmd1 = New OleDbCommand(str, conn)
                    cmd1.Parameters.AddWithValue("@ItemPurchaseNo", Convert.ToString(dgrdItems.Item(0, s).Value))
                    cmd1.ExecuteNonQuery()
                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information, "GarvoVia")
                    ' Refilling the typed dataset and rebinding to PurchaseBindingSource is needed
                    ' because a prior search or Show All may have pointed the grid at a detached
                    ' table that would still show the deleted row.
                    Me.PurchaseTableAdapter.Fill(Me.PharmacyDataSet.Purchase)
                    dgrdItems.DataSource = PurchaseBindingSource
                Else
                    MsgBox("Delete Procedure Was Cancelled", MsgBoxStyle.Exclamation, "GarvoVia")
                    Exit Sub
                End If
            Else
                MsgBox("Please Select A Record First", MsgBoxStyle.Critical, "No Record Selected")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub
    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        ' The Enter key arrives as character code 13, which equals the numeric value of
        ' Keys.Enter, so this comparison catches Enter in the search box.
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                Dim da As New OleDbDataAdapter("Select * from Purchase where PurchaseNo=?", conn)
                da.SelectCommand.Parameters.AddWithValue("@PurchaseNo", txtItemNo.Text)
                Dim ds As New DataSet
                da.Fill(ds, "Purchase")
                ' Binding to the freshly filled table shows only the matching purchases; the box
                ' is then cleared so the next search starts empty.
                dgrdItems.DataSource = ds.Tables(0)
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
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' Matches PurchaseDate against the typed text passed as a parameter, so the entry
                ' must match the stored date, such as the yyyy/MM/dd form the add dialog presets.
                Dim da As New OleDbDataAdapter("Select * from Purchase where PurchaseDate=?", conn)
                da.SelectCommand.Parameters.AddWithValue("@PurchaseDate", txtSalesDate.Text)
                Dim ds As New DataSet
                da.Fill(ds, "Purchase")
                dgrdItems.DataSource = ds.Tables(0)
                txtSalesDate.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Restores the full list after a search, but as a plain DataTable rather than through
            ' PurchaseBindingSource.
            Dim da As New OleDbDataAdapter("Select * from Purchase", conn)
            Dim ds As New DataSet
            da.Fill(ds, "Purchase")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            Dim strConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;" _
& "Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            ' A local connection shadows the form's conn field, so this report neither depends on
            ' nor changes the shared connection's state.
            Dim conn As New OleDbConnection(strConnection)
            conn.Open()
            Dim strQuery As String = "SELECT * FROM Purchase"
            Dim MyDataAdapter As New OleDbDataAdapter(strQuery, conn)
            Dim dataSet As New DataSet
            MyDataAdapter.Fill(dataSet, "Purchase")
            ' Only the StoreInfo row whose StoreName equals the company name shown on
            ' frmQuickLaunch is loaded for the report heading.
            strQuery = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim adp As New OleDbDataAdapter(strQuery, conn)
            adp.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            adp.Fill(dataSet, "StoreInfo")
            Dim rpt As New rptPurchaseAll
            ' Both tables go into one DataSet under the names Purchase and StoreInfo, which
            ' rpt.SetDataSource hands to the report together.
            rpt.SetDataSource(dataSet)
            frmReportsViewerPurchaseAll.CrystalReportViewer1.ReportSource = rpt
            ' The viewer opens as a non-modal MDI child of frmMain, so the local connection is
            ' closed right after Show returns.
            frmReportsViewerPurchaseAll.MdiParent = frmMain
            frmReportsViewerPurchaseAll.Show()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            If Flag Then
                ' The selected purchase is identified by the grid's current row; its column-0
                ' value keys all three queries below.
                Dim s As Integer = dgrdItems.CurrentRow.Index
                Dim strConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;" _
    & "Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                Dim conn As New OleDbConnection(strConnection)
                conn.Open()
                Dim strQuery As String = "SELECT * FROM Purchase where PurchaseNo=?"
                Dim MyDataAdapter As New OleDbDataAdapter(strQuery, conn)
                MyDataAdapter.SelectCommand.Parameters.AddWithValue("@PurchaseNo", Convert.ToString(dgrdItems.Item(0, s).Value))
                Dim dataSet As New DataSet
                MyDataAdapter.Fill(dataSet, "Purchase")
                ' Loads the line items of the selected purchase so the report can show them beside
                ' the header and store details.
                strQuery = "SELECT * FROM PurchaseItem where ItemPurchaseNo=?"
                Dim prd As New OleDbDataAdapter(strQuery, conn)
                prd.SelectCommand.Parameters.AddWithValue("@ItemPurchaseNo", Convert.ToString(dgrdItems.Item(0, s).Value))
                prd.Fill(dataSet, "PurchaseItem")
                strQuery = "SELECT * FROM StoreInfo where StoreName= ?"
                Dim adp As New OleDbDataAdapter(strQuery, conn)
                adp.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                adp.Fill(dataSet, "StoreInfo")
                Dim rpt As New rptPurchase
                rpt.SetDataSource(dataSet)
                frmReportsViewerPurchase.CrystalReportViewer1.ReportSource = rpt
                frmReportsViewerPurchase.MdiParent = frmMain
                frmReportsViewerPurchase.Show()
                conn.Close()
            Else
                MsgBox("No Records Selected!", MsgBoxStyle.Critical, "Error!")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmPurchase_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the shared connection that the add, delete and search handlers left open.
        conn.Close()
    End Sub
End Class
