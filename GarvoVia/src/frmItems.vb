' Lists, searches, deletes and prints pharmacy item rows from the Items table of an Access
' database, and hands rows on to the add and edit forms. Each handler opens a single class-level
' OleDb connection when it is first needed. That connection stays open between events and closes
' when the form closes, while the print handlers open their own short-lived connections. Searches
' replace the grid's DataSource with a fresh table, while load and delete bind it back to the
' designer's typed dataset. The Flag field, set by a click on the grid, gates deleting and
' printing a single row.
Imports System.Data.OleDb
Public Class frmItems
    ''' <summary>
    ''' Every handler except the print ones uses this connection. Handlers open it only when it is
    ''' Closed, so it stays open across events until frmItems_FormClosed closes it.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Holds the SQL text of the latest command built by btnAddNew_Click or btnDelete_Click, reused
    ''' instead of a local variable.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Becomes True on a click on the grid, and nothing in this class sets it back to False, so it
    ''' records only that the grid was clicked at some point, not which row is current.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmItems_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filling the typed dataset's Items table populates the grid through its designer binding,
        ' so the form opens showing every item.
        Me.ItemsTableAdapter.Fill(Me.PharmacyDataSet.Items)

    End Sub
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Dim dta As OleDbDataAdapter
        Dim dta2 As OleDbDataAdapter
        Dim dt As DataTable
        Dim dt2 As DataTable
        Try
            ' The shared connection may already be open from an earlier event, and opening it
            ' again would throw, so the state is checked first.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "select * from Items"
            dta = New OleDbDataAdapter(str, conn)
            dt = New DataTable
            dta.Fill(dt)

            ' When SL.isRegistered is True, the add form opens with no row count check.
            If SL.isRegistered = True Then
                frmItemsAdd.ShowDialog()
            Else
                str = "Select * from Items"
                dta2 = New OleDbDataAdapter(str, conn)
                dt2 = New DataTable
                dta2.Fill(dt2)
                ' Only an exact count of 5 rows shows frmTrial and then frmActivate in place of
                ' the add form. With 4 or 6 rows, for example, the add form still opens.
                If (dt2.Rows.Count = 5) Then
                    frmTrial.ShowDialog()
                    frmActivate.ShowDialog()
                Else
                    frmItemsAdd.ShowDialog()
                End If
            End If

        Catch ex As Exception
            ' Any connection or query failure, or an error raised while the dialogs run, ends up
            ' here as a critical message box.
            MsgBox(ex.Message, vbCritical, "GarvoVia")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The prompt starts with the user name shown on frmQuickLaunch and names this form by its
        ' caption.
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

#Region "Textboxes"
    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub
    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        ' Only Enter runs the exact-match search; other keys just edit the box and trigger the
        ' live search in TextChanged.
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' OleDb binds ? placeholders by position, so the name "@ItemNo" is only a label
                ' and the box's text is the value that matters.
                Dim da As New OleDbDataAdapter("Select * from Items where ItemNo=?", conn)
                da.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                Dim ds As New DataSet()
                da.Fill(ds, "Items")
                ' The box is cleared only after the parameter has already taken its text.
                txtItemNo.Text = ""
                ' Binding the grid to this result table detaches it from the designer's
                ' ItemsBindingSource until a delete rebinds it.
                dgrdItems.DataSource = ds.Tables(0)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub txtName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.Click

    End Sub
    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Same exact-match pattern as the ItemNo search, comparing the whole MedicineName
                ' value.
                Dim da As New OleDbDataAdapter("Select * from Items where MedicineName=?", conn)
                da.SelectCommand.Parameters.AddWithValue("@MedicineName", txtName.Text)
                Dim ds As New DataSet()
                da.Fill(ds, "Items")
                txtName.Text = ""
                dgrdItems.DataSource = ds.Tables(0)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub txtBatchNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBatchNo.Click

    End Sub
    Private Sub txtBatchNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBatchNo.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Exact match on BatchNo, so a batch number shared by several items returns all of
                ' them.
                Dim da As New OleDbDataAdapter("Select * from Items where BatchNo=?", conn)
                da.SelectCommand.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                Dim ds As New DataSet()
                da.Fill(ds, "Items")
                txtBatchNo.Text = ""
                dgrdItems.DataSource = ds.Tables(0)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
#End Region

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Loads a fresh untyped table of all rows instead of refilling the typed dataset, so
            ' the grid stays detached from ItemsBindingSource.
            Dim da As New OleDbDataAdapter("Select * from Items", conn)
            Dim ds As New DataSet()
            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)
            txtItemNo.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

#Region "grid"
    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        ' Only a mouse click sets this flag, not keyboard navigation, and delete and
        ' print-selected both require it.
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' CurrentRow is Nothing when the grid has no rows; the .Index access then throws and
            ' the empty Catch ends the handler without any message.
            Dim selrow As Integer = dgrdItems.CurrentRow.Index
            ' Cells are read by column position, so this copy depends on the grid's column order.
            ' Appending "" turns each cell value into text for the edit form's boxes.
            frmItemsEdit.txtItemNo.Text = dgrdItems.Item(0, selrow).Value & ""
            frmItemsEdit.txtItemType.Text = dgrdItems.Item(1, selrow).Value & ""
            frmItemsEdit.cmbCompany.Text = dgrdItems.Item(2, selrow).Value & ""
            frmItemsEdit.txtName.Text = dgrdItems.Item(3, selrow).Value & ""
            frmItemsEdit.txtBatchNo.Text = dgrdItems.Item(4, selrow).Value & ""
            frmItemsEdit.txtCostPrice.Text = dgrdItems.Item(5, selrow).Value & ""
            frmItemsEdit.txtSellingPrice.Text = dgrdItems.Item(6, selrow).Value & ""
            frmItemsEdit.txtQtyAvailable.Text = dgrdItems.Item(7, selrow).Value & ""
            frmItemsEdit.txtExpiryDate.Text = dgrdItems.Item(7, selrow).Value & ""
            frmItemsEdit.txtAdditionalNotes.Text = dgrdItems.Item(9, selrow).Value & ""
            frmItemsEdit.txtExpiryDate.Text = dgrdItems.Item(10, selrow).Value & ""
            ' The edit form is shown modally and this handler does not reload the grid afterwards.
            frmItemsEdit.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
#End Region

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim selrow As Integer = If(dgrdItems.CurrentRow Is Nothing, -1, dgrdItems.CurrentRow.Index)
            ' A grid with no current row gets the prompt to select a record.
            If Flag = True AndAlso selrow >= 0 Then
                ' The prompt shows the value in column 2 of the row, while the delete itself keys
                ' on column 0.
                If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are You Sure To Delete Item Types " & dgrdItems.Item(2, selrow).Value & " Record?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    str = "Delete from Items where ItemNo=?"
                    Dim cmd As New OleDbCommand(str, conn)
                    ' The ItemNo from column 0 is sent as text, and every row with that ItemNo is
                    ' deleted.
                    cmd.Parameters.AddWithValue("@ItemNo", dgrdItems.Item(0, selrow).Value & "")
                    cmd.ExecuteNonQuery()
                    MsgBox("The Record has Been Deleted Successfully", vbInformation, "GarvoVia")
                    ' Refilling the typed table and rebinding to ItemsBindingSource returns the
                    ' grid to the full list, replacing any search result that was showing.
                    ItemsTableAdapter.Fill(PharmacyDataSet.Items)
                    dgrdItems.DataSource = ItemsBindingSource
                Else
                    MsgBox("Delete Procedure Was Cancelled", vbExclamation, "GarvoVia")
                End If
            Else
                MsgBox("Please Select A Record First", MsgBoxStyle.Critical, "No Record Selected")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#Region "Print"
    Private Sub btnPrint_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.ButtonClick

    End Sub
    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            ' Opens its own connection instead of the shared conn, and closes it after the viewer
            ' is shown.
            Dim conStr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Dim con As New OleDbConnection(conStr)
            con.Open()
            Dim sql As String = "SELECT * FROM Items"
            Dim da As New OleDbDataAdapter(sql, con)
            Dim ds As New DataSet
            ' Both tables go into one DataSet under the names "Items" and "StoreInfo", so the
            ' report receives the item rows and the store details together.
            da.Fill(ds, "Items")
            sql = "SELECT * FROM StoreInfo where StoreName=?"
            Dim dap As New OleDbDataAdapter(sql, con)
            ' The store row is picked by the company name shown on frmQuickLaunch. If no row
            ' matches, StoreInfo is empty and only item data reaches the report.
            dap.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            dap.Fill(ds, "StoreInfo")
            Dim rpt As New rptItemsAll
            rpt.SetDataSource(ds)
            frmReportsViewerItemsAll.CrystalReportViewer1.ReportSource = rpt
            ' The viewer is shown as a non-modal MDI child of frmMain, so this handler returns
            ' while the report stays open.
            frmReportsViewerItemsAll.MdiParent = frmMain
            frmReportsViewerItemsAll.Show()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            ' Flag only shows that the grid was clicked once; the row printed is whichever row is
            ' current now.
            If Flag = True Then
                Dim selrow As Integer = dgrdItems.CurrentRow.Index
                Dim conStr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                Dim con As New OleDbConnection(conStr)
                con.Open()
                Dim sql As String = "SELECT * FROM Items where ItemNo=?"
                Dim da As New OleDbDataAdapter(sql, con)
                ' Only the current row's ItemNo is queried, so the rptItems report gets that item,
                ' or every row sharing that ItemNo.
                da.SelectCommand.Parameters.AddWithValue("@ItemNo", dgrdItems.Item(0, selrow).Value & "")
                Dim ds As New DataSet
                da.Fill(ds, "Items")
                sql = "SELECT * FROM StoreInfo where StoreName=?"
                Dim dap As New OleDbDataAdapter(sql, con)
                dap.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                dap.Fill(ds, "StoreInfo")
                Dim rpt As New rptItems
                rpt.SetDataSource(ds)
                frmReportsViewerItems.CrystalReportViewer1.ReportSource = rpt
                frmReportsViewerItems.MdiParent = frmMain
                frmReportsViewerItems.Show()
                con.Close()
            Else
                MsgBox("No Records Selected!", MsgBoxStyle.Critical, "Error!")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Live Search"
    ''' <summary>
    ''' Runs on every change to the box's text, so each keystroke issues a new query on the shared
    ''' connection.
    ''' </summary>
    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New OleDbDataAdapter("Select * from Items where ItemNo LIKE ?", conn)
            ' Appending % makes this a prefix match. Typing "AB" matches ItemNo values such as
            ' "AB" and "AB12" but not "XAB", and an empty box becomes "%", which matches every
            ' row.
            da.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text & "%")
            Dim ds As New DataSet()
            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New OleDbDataAdapter("Select * from Items where MedicineName LIKE ?", conn)
            ' Same prefix rule applied to MedicineName.
            da.SelectCommand.Parameters.AddWithValue("@MedicineName", txtName.Text & "%")
            Dim ds As New DataSet()
            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub txtBatchNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBatchNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New OleDbDataAdapter("Select * from Items where BatchNo LIKE ?", conn)
            ' Same prefix rule applied to BatchNo.
            da.SelectCommand.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text & "%")
            Dim ds As New DataSet()
            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
    Private Sub frmItems_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the shared connection that the handlers left open.
        conn.Close()
    End Sub
End Class
