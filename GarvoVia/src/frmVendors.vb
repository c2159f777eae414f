' Lists vendor records from an Access (Jet) database in a grid and lets the user add, edit,
' delete, search and print them. One form-level OleDb connection is opened on demand by the add,
' delete, search and show-all handlers and closed only when the form closes, while the two print
' handlers open and close their own. Adding and editing pass values to frmVendorsAdd and
' frmVendorsEdit, which are shown modally; deleting and searching query the Vendor table directly.
' Flag records whether the grid has been clicked, and delete and print-selected do nothing until
' it is set.
Imports System.Data.OleDb

Public Class frmVendors

    ''' <summary>
    ''' Shared by most handlers and left open between them. The |DataDirectory| token is expanded at
    ''' run time to the application's data folder.
    ''' </summary>
    Dim conn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Scratch holder for SQL text, reassigned by each handler before use, so no value carries from
    ''' one handler to the next.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Set on any grid click and never cleared in this form, so after one click the delete and
    ''' print-selected guards stay satisfied.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmVendors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the typed dataset table that the grid shows through VendorBindingSource.
        Me.VendorTableAdapter.Fill(Me.PharmacyDataSet.Vendor)

    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' This first query only tests whether any vendor exists.
            str = "select * from Vendor"
            Dim da As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then
                ' With no vendors, numbering starts at 10001.
                frmVendorsAdd.txtVendorNo.Text = "10001"
                frmVendorsAdd.ShowDialog()
            Else
                ' Sorting descending puts the highest VendorNo in row 0, assuming VendorNo is the
                ' first column.
                str = "select * from Vendor ORDER BY VendorNo DESC"
                Dim da2 As New OleDbDataAdapter(str, conn)
                Dim dt2 As New DataTable
                da2.Fill(dt2)
                ' Example: a top VendorNo of 10007 gives 10008 in the add form's number box.
                frmVendorsAdd.txtVendorNo.Text = Val(dt2.Rows(0).Item(0) + 1)
                frmVendorsAdd.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "GarvoVia")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The prompt is addressed by the user name shown on frmQuickLaunch; answering No leaves
        ' the form open.
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub dgrdVendors_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdVendors.CellContentClick

    End Sub

    Private Sub dgrdVendors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdVendors.Click
        Flag = True
    End Sub

    Private Sub dgrdVendors_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdVendors.DoubleClick
        Dim x As Integer
        ' Columns are read by position below, so columns 0 to 7 of the grid must stay in the order
        ' VendorNo, name, address, city, state, zip, country, phone.
        x = dgrdVendors.CurrentRow.Index

        frmVendorsEdit.txtVendorNo.Text = dgrdVendors(0, x).Value
        frmVendorsEdit.txtName.Text = dgrdVendors(1, x).Value
        frmVendorsEdit.txtAddress.Text = dgrdVendors(2, x).Value
        frmVendorsEdit.txtCity.Text = dgrdVendors(3, x).Value
        frmVendorsEdit.txtState.Text = dgrdVendors(4, x).Value
        frmVendorsEdit.txtZip.Text = dgrdVendors(5, x).Value
        frmVendorsEdit.txtCountry.Text = dgrdVendors(6, x).Value
        frmVendorsEdit.txtPhoneNo.Text = dgrdVendors(7, x).Value
        frmVendorsEdit.ShowDialog()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim x As Integer
        Try
            ' -1 stands for no current row, so the guard below rejects it without touching the
            ' grid.
            x = If(dgrdVendors.CurrentRow Is Nothing, -1, dgrdVendors.CurrentRow.Index)
            If Flag = True AndAlso x >= 0 Then
                ' Column 1 supplies the vendor name shown in the confirmation.
                If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are You Sure To Delete " & dgrdVendors(1, x).Value & " Record?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' OleDb binds ? placeholders by position, so the parameter name added below is
                    ' only a label.
                    str = "Delete from Vendor where VendorNo=?"
                    Dim dcmd As New OleDbCommand(str, conn)
                    dcmd.Parameters.AddWithValue("@VendorNo", dgrdVendors(0, x).Value)
                    dcmd.ExecuteNonQuery()
                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information, "GarvoVia")
                    ' Refilling and rebinding restores the full list without the deleted row, even
                    ' if a search had replaced the grid's DataSource with a standalone table.
                    Me.VendorTableAdapter.Fill(Me.PharmacyDataSet.Vendor)
                    dgrdVendors.DataSource = VendorBindingSource
                Else
                    MsgBox("Delete Procedure Was Cancelled", MsgBoxStyle.Exclamation, "GarvoVia")

                End If
            Else
                MsgBox("Please Select A Record First", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "No Record Selected")

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub txtVendorNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.Click

    End Sub

    Private Sub txtVendorNo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVendorNo.KeyPress
        ' Only the Enter key runs the search; other keys reach the text box as usual.
        If Asc(e.KeyChar) = Keys.Return Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                Dim da As New OleDbDataAdapter("Select * from Vendor where VendorNo=?", conn)
                ' The box text is bound as the single positional parameter, so the match is exact,
                ' not partial.
                da.SelectCommand.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                Dim ds As New DataSet
                da.Fill(ds, "Vendor")
                ' The grid now shows only the matches, detached from VendorBindingSource; Show All
                ' or a delete brings back the full list.
                dgrdVendors.DataSource = ds.Tables(0)
                ' Clearing the box readies it for the next search while the results stay in the
                ' grid.
                txtVendorNo.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtVendorName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorName.Click

    End Sub

    Private Sub txtVendorName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVendorName.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Same pattern as the number search, matching the vendor name exactly.
                Dim da As New OleDbDataAdapter("Select * from Vendor where VendorName=?", conn)
                da.SelectCommand.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                Dim ds As New DataSet
                da.Fill(ds, "Vendor")
                dgrdVendors.DataSource = ds.Tables(0)
                txtVendorName.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtCity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.Click

    End Sub

    Private Sub txtCity_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCity.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Same pattern again, matching the city exactly.
                Dim da As New OleDbDataAdapter("Select * from Vendor where City=?", conn)
                da.SelectCommand.Parameters.AddWithValue("@City", txtCity.Text)
                Dim ds As New DataSet
                da.Fill(ds, "Vendor")
                dgrdVendors.DataSource = ds.Tables(0)
                txtCity.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnShowAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Loads every vendor into a new standalone table instead of refilling the typed
            ' dataset.
            Dim da As New OleDbDataAdapter("Select * from Vendor", conn)
            Dim ds As New DataSet

            da.Fill(ds, "Vendor")

            Me.dgrdVendors.DataSource = ds.Tables(0)
            ' Only the vendor number box is cleared; the name and city boxes keep their text.
            Me.txtVendorNo.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try

            Dim x As Integer = dgrdVendors.CurrentRow.Index

            Dim strconn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

            ' This local connection hides the form-level one, so the report query runs on its own
            ' connection, closed at the end of the handler.
            Dim conn As New OleDbConnection(strconn)
            conn.Open()

            Dim scmd As String = "SELECT * FROM Vendor"

            Dim da1 As New OleDbDataAdapter(scmd, conn)

            Dim ds As New DataSet

            ' The table names Vendor and StoreInfo given here are the names the report reads after
            ' SetDataSource.
            da1.Fill(ds, "Vendor")

            Dim spcmd As String = "SELECT * FROM StoreInfo where StoreName= ?"

            Dim da2 As New OleDbDataAdapter(spcmd, conn)
            ' The store header row is chosen by the company name shown on frmQuickLaunch.
            da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

            da2.Fill(ds, "StoreInfo")

            Dim crpt As New rptVendorsAll

            crpt.SetDataSource(ds)

            frmReportsViewerVendorsAll.CrystalReportViewer1.ReportSource = crpt

            ' The viewer opens as a child window of frmMain.
            frmReportsViewerVendorsAll.MdiParent = frmMain
            frmReportsViewerVendorsAll.Show()

            conn.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try

            ' Requires an earlier grid click; otherwise only the error message is shown.
            If Flag = True Then

                Dim x As Integer = dgrdVendors.CurrentRow.Index

                Dim strconn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

                Dim conn As New OleDbConnection(strconn)
                conn.Open()

                Dim scmd As String = "SELECT * FROM Vendor where VendorNo=?"

                Dim da1 As New OleDbDataAdapter(scmd, conn)
                ' The report is limited to the vendor whose number is in column 0 of the current
                ' row.
                da1.SelectCommand.Parameters.AddWithValue("@VendorNo", dgrdVendors(0, x).Value)

                Dim ds As New DataSet

                da1.Fill(ds, "Vendor")

                Dim spcmd As String = "SELECT * FROM StoreInfo where StoreName= ?"

                Dim da2 As New OleDbDataAdapter(spcmd, conn)
                da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

                ' As in the print-all handler, StoreInfo shares the DataSet with Vendor so the
                ' report sees both tables.
                da2.Fill(ds, "StoreInfo")

                Dim rpt As New rptVendors

                rpt.SetDataSource(ds)

                frmReportsViewerVendors.CrystalReportViewer1.ReportSource = rpt

                frmReportsViewerVendors.MdiParent = frmMain
                frmReportsViewerVendors.Show()

                conn.Close()
            Else
                MsgBox("No Records Selected!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error!")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmVendors_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the shared connection; calling Close on a connection that is already closed does
        ' not raise an error.
        conn.Close()
    End Sub
End Class
