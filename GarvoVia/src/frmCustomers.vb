' Shows the customer table in a grid and lets the user search it, add, edit, delete and print
' customers. The form-level connection is opened on demand by each handler and closed only when
' the form closes, while the two print handlers open and close their own connections. Searches and
' Show All rebind the grid to a fresh DataTable, and a successful delete refills the typed dataset
' and rebinds the grid to CustomerBindingSource. A click on the grid sets Flag, which is what
' delete and print-selected check before they act on the current row.
Imports System.Data.OleDb
Public Class frmCustomers
    ''' <summary>
    ''' Shared by the search, add, delete and show-all handlers, each of which opens it only when it
    ''' is closed, so it stays open across calls until FormClosed.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' SQL text buffer reused by several handlers, and each one assigns it before use.
    ''' </summary>
    Dim str As String
    Private Sub frmCustomers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the typed dataset's Customer table, the same table the delete handler refills
        ' before rebinding the grid to CustomerBindingSource.
        Me.CustomerTableAdapter.Fill(Me.PharmacyDataSet.Customer)

    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "select * from Customer"
            Dim adp As New OleDbDataAdapter(str, conn)
            Dim dst As New DataTable
            ' The whole table is read only so its row count can pick between the two numbering
            ' cases below.
            adp.Fill(dst)
            If dst.Rows.Count = 0 Then
                ' With no customers yet, numbering starts at 10001.
                frmCustomersAdd.txtCustomerNo.Text = "10001"
                frmCustomersAdd.ShowDialog()
            Else
                ' Descending order puts the highest CustomerNo in row 0, and the code reads that
                ' value from the first column.
                str = "select * from Customer ORDER BY CustomerNo DESC"
                Dim adq As New OleDbDataAdapter(str, conn)
                Dim dsq As New DataTable
                adq.Fill(dsq)
                ' Next number is the highest plus one, for example 10057 gives 10058, and Val
                ' turns the sum into a number before it is assigned as text.
                frmCustomersAdd.txtCustomerNo.Text = Val(dsq.Rows(0).Item(0) + 1)
                frmCustomersAdd.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub dgrdCustomers_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdCustomers.CellContentClick

    End Sub

    ''' <summary>
    ''' Set only by a grid click and not reset by any handler here, so after the first click delete
    ''' and print-selected stay enabled.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub dgrdCustomers_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdCustomers.Click
        Flag = True
    End Sub

    Private Sub dgrdCustomers_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdCustomers.DoubleClick
        Try
            ' With no current row this line throws, and the Catch shows the message instead of
            ' opening the edit form.
            Dim i As Integer = dgrdCustomers.CurrentRow.Index
            ' Cells are copied by position: columns 0 to 8 must be number, type, name, address,
            ' city, state, zip, country and phone, in that order, or the edit form is filled
            ' wrongly.
            frmCustomersEdit.txtCustomerNo.Text = dgrdCustomers.Item(0, i).Value
            frmCustomersEdit.cmbCustomerTypes.Text = dgrdCustomers.Item(1, i).Value
            frmCustomersEdit.txtName.Text = dgrdCustomers.Item(2, i).Value
            frmCustomersEdit.txtAddress.Text = dgrdCustomers.Item(3, i).Value
            frmCustomersEdit.txtCity.Text = dgrdCustomers.Item(4, i).Value
            frmCustomersEdit.txtState.Text = dgrdCustomers.Item(5, i).Value
            frmCustomersEdit.txtZip.Text = dgrdCustomers.Item(6, i).Value
            frmCustomersEdit.txtCountry.Text = dgrdCustomers.Item(7, i).Value
            frmCustomersEdit.txtPhoneNo.Text = dgrdCustomers.Item(8, i).Value
            ' ShowDialog blocks until the edit form closes, and the grid is not refreshed
            ' afterwards.
            frmCustomersEdit.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.Click
    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        ' Only Enter runs the search, because Keys.Enter is 13, the carriage-return character, and
        ' other keys are typed normally.
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' OleDb binds parameters by position, so the "?" name passed next is ignored and
                ' only the order of Add calls matters.
                Dim da As New OleDbDataAdapter("Select * from Customer where CustomerNo=?", conn)
                da.SelectCommand.Parameters.AddWithValue("?", txtItemNo.Text)
                Dim ds As New DataSet
                da.Fill(ds, "Customer")
                ' The grid now shows a standalone table that holds only the matches, not the typed
                ' dataset.
                dgrdCustomers.DataSource = ds.Tables(0)
                ' Clearing the box leaves it ready for the next number.
                txtItemNo.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtSalesDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSalesDate.Click
    End Sub

    Private Sub txtSalesDate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSalesDate.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' Exact match on CustomerName, taken from the box named txtSalesDate.
                Dim da As New OleDbDataAdapter("Select * from Customer where CustomerName=?", conn)
                da.SelectCommand.Parameters.AddWithValue("?", txtSalesDate.Text)
                Dim ds As New DataSet
                da.Fill(ds, "Customer")
                dgrdCustomers.DataSource = ds.Tables(0)
                txtSalesDate.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtCity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCity.Click
    End Sub

    Private Sub txtCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCity.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' Exact match on City, so partial text finds nothing.
                Dim da As New OleDbDataAdapter("Select * from Customer where City=?", conn)
                da.SelectCommand.Parameters.AddWithValue("?", txtCity.Text)
                Dim ds As New DataSet
                da.Fill(ds, "Customer")
                dgrdCustomers.DataSource = ds.Tables(0)
                txtCity.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Reloads every customer into a new table, independent of the typed dataset.
            Dim da As New OleDbDataAdapter("Select * from Customer", conn)
            Dim ds As New DataSet
            da.Fill(ds, "Customer")
            dgrdCustomers.DataSource = ds.Tables(0)
            ' Only the number box is cleared, and the name and city boxes are left as they are.
            txtItemNo.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' Gives -1 when there is no current row, which the i >= 0 test below then rejects.
            Dim i As Integer = If(dgrdCustomers.CurrentRow Is Nothing, -1, dgrdCustomers.CurrentRow.Index)
            If Flag = True AndAlso i >= 0 Then
                ' Column 2 is shown as the record's name in the prompt, and column 0 is used as
                ' the key.
                If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Delete " & dgrdCustomers.Item(2, i).Value & " Record?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    str = "Delete from Customer where CustomerNo=?"
                    Dim cmd As New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("?", dgrdCustomers.Item(0, i).Value)
                    ' Deletes every row whose CustomerNo equals the grid's column 0 value.
                    cmd.ExecuteNonQuery()
                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information, "GarvoVia")
                    ' Refilling and rebinding is needed because an earlier search may have pointed
                    ' the grid at a standalone table that still shows the deleted row.
                    Me.CustomerTableAdapter.Fill(Me.PharmacyDataSet.Customer)
                    dgrdCustomers.DataSource = CustomerBindingSource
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

    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            ' Uses a separate connection opened and closed inside this handler, not the shared
            ' conn.
            Dim mystring As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Dim myconnection As New OleDbConnection(mystring)
            myconnection.Open()
            Dim sql As String = "SELECT * FROM Customer"
            Dim myadapter As New OleDbDataAdapter(sql, myconnection)
            Dim ds As New DataSet()
            myadapter.Fill(ds, "Customer")
            ' Adds a StoreInfo table to the same DataSet, matched on the company name shown on the
            ' quick-launch form, so the report gets both tables from one source.
            sql = "SELECT * FROM StoreInfo where StoreName=?"
            Dim myadapter2 As New OleDbDataAdapter(sql, myconnection)
            myadapter2.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
            myadapter2.Fill(ds, "StoreInfo")
            Dim rptDoc As New rptCustomerAll
            rptDoc.SetDataSource(ds)
            ' Uses the viewer form's default instance and shows it as an MDI child of frmMain.
            frmReportsViewerCustomerAll.CrystalReportViewer1.ReportSource = rptDoc
            frmReportsViewerCustomerAll.MdiParent = frmMain
            frmReportsViewerCustomerAll.Show()
            myconnection.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            ' Flag only records that the grid was clicked, so a missing current row still throws
            ' and the error appears through the Catch.
            If Flag = True Then
                Dim i As Integer = dgrdCustomers.CurrentRow.Index
                Dim mystring As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                Dim myconnection As New OleDbConnection(mystring)
                myconnection.Open()
                Dim sql As String = "SELECT * FROM Customer where CustomerNo=?"
                Dim myadapter As New OleDbDataAdapter(sql, myconnection)
                ' Prints only the customer whose number is in column 0 of the current row.
                myadapter.SelectCommand.Parameters.AddWithValue("?", dgrdCustomers.Item(0, i).Value)
                Dim ds As New DataSet()
                myadapter.Fill(ds, "Customer")
                sql = "SELECT * FROM StoreInfo where StoreName=?"
                Dim myadapter2 As New OleDbDataAdapter(sql, myconnection)
                myadapter2.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
                myadapter2.Fill(ds, "StoreInfo")
                Dim rptDoc As New rptCustomer
                rptDoc.SetDataSource(ds)
                frmReportsViewerCustomer.CrystalReportViewer1.ReportSource = rptDoc
                frmReportsViewerCustomer.MdiParent = frmMain
                frmReportsViewerCustomer.Show()
                myconnection.Close()
            Else
                MsgBox("No Records Selected!", MsgBoxStyle.Critical, "Error!")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmCustomers_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the shared connection that the handlers above left open, and closing an already
        ' closed OleDbConnection does nothing.
        conn.Close()
    End Sub
End Class
