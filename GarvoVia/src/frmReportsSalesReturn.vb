' Builds sales-return reports from the pharmacy Access database. Each handler opens its own
' connection and fills a new DataSet with two tables: the store's header row, and the return rows
' picked by its filter (all, one date, a date range, a customer-name prefix or an item-name
' prefix). It passes that DataSet to a Crystal report and shows the report in a viewer form as an
' MDI child of frmMain. The handlers share no state; they only read from and write to other forms,
' and the store row comes from the company name shown on frmQuickLaunch.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Public Class frmReportsSalesReturn

    ''' <summary>
    ''' Unfiltered report: every SalesReturn row goes in. SetDataSource matches the report's tables
    ''' to the DataSet table names passed to Fill (SalesReturn and StoreInfo), so renaming them
    ''' would leave the report with no data.
    ''' </summary>
    Private Sub btnSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSales.Click
        Try
            Dim strcon As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"
            Dim strsql As String
            Using cn As New OleDbConnection(strcon)
            cn.Open()

            strsql = "SELECT * FROM SalesReturn"
            Dim adapter As New OleDb.OleDbDataAdapter(strsql, cn)
            Dim ds As New DataSet
            adapter.Fill(ds, "SalesReturn")

            strsql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim adapter2 As New OleDb.OleDbDataAdapter(strsql, cn)
            ' OleDb binds parameters by position, not by name, so this name is only a label and
            ' the value fills the single ? mark. If the frmQuickLaunch label is empty or matches
            ' no store, the report header gets no row.
            adapter2.SelectCommand.Parameters.AddWithValue("StoreName", frmQuickLaunch.lblCompanyName.Text)
            adapter2.Fill(ds, "StoreInfo")

            Dim cr As rptSalesReturnAll
            cr = New rptSalesReturnAll
            cr.SetDataSource(ds)
            ' The viewer is a default form instance, so repeated clicks reuse the same window and
            ' only swap its ReportSource.
            frmReportsViewerSalesReturnAll.CrystalReportViewer1.ReportSource = cr
            frmReportsViewerSalesReturnAll.MdiParent = frmMain
            frmReportsViewerSalesReturnAll.Show()
            ' The DataSet keeps its rows after the connection closes, so the report can still
            ' render from it once the viewer is shown.
            cn.Close()
            End Using

        Catch myerror As Exception
            ' Any failure ends here, such as a missing database file or date text the provider
            ' cannot convert. The report is then not shown and only the message appears.
            MsgBox(myerror.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Single-day report: rows whose ReturnDate equals the date picker's display text, which relies
    ''' on the provider converting that text to a date. ReturnDate values that carry a time of day
    ''' would not equal a bare date.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Try
            Dim strcon As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"
            Dim strsql As String
            Using cn As New OleDbConnection(strcon)
            cn.Open()

            strsql = "SELECT * FROM SalesReturn where ReturnDate=?"
            Dim adapter As New OleDb.OleDbDataAdapter(strsql, cn)
            adapter.SelectCommand.Parameters.AddWithValue("ReturnDate", dtpdate.Text)
            Dim ds As New DataSet
            adapter.Fill(ds, "SalesReturn")

            strsql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim adapter2 As New OleDb.OleDbDataAdapter(strsql, cn)
            adapter2.SelectCommand.Parameters.AddWithValue("StoreName", frmQuickLaunch.lblCompanyName.Text)
            adapter2.Fill(ds, "StoreInfo")

            Dim cr As rptSalesReturnAll
            cr = New rptSalesReturnAll
            cr.SetDataSource(ds)
            frmReportsViewerSalesReturnAll.CrystalReportViewer1.ReportSource = cr
            frmReportsViewerSalesReturnAll.MdiParent = frmMain
            frmReportsViewerSalesReturnAll.Show()
            cn.Close()
            End Using

        Catch myerror As Exception
            MsgBox(myerror.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Date-range report, inclusive at both ends, shown in the same all-returns layout.
    ''' </summary>
    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Try
            Dim strcon As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"
            Dim strsql As String
            Using cn As New OleDbConnection(strcon)
            cn.Open()

            strsql = "SELECT * FROM SalesReturn where ReturnDate >= ? and ReturnDate <= ?"
            Dim adapter As New OleDb.OleDbDataAdapter(strsql, cn)
            ' The values fill the ? marks in the order they are added, so FromDate must come
            ' before ToDate. Swapped, the filter becomes ReturnDate >= To and <= From, which is
            ' empty whenever From is earlier than To. Example: From 1 March and To 31 March
            ' returns rows dated 1 March through 31 March.
            adapter.SelectCommand.Parameters.AddWithValue("FromDate", dtpFrom.Text)
            adapter.SelectCommand.Parameters.AddWithValue("ToDate", dtpTo.Text)
            Dim ds As New DataSet
            adapter.Fill(ds, "SalesReturn")

            strsql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim adapter2 As New OleDb.OleDbDataAdapter(strsql, cn)
            adapter2.SelectCommand.Parameters.AddWithValue("StoreName", frmQuickLaunch.lblCompanyName.Text)
            adapter2.Fill(ds, "StoreInfo")

            Dim cr As rptSalesReturnAll
            cr = New rptSalesReturnAll
            cr.SetDataSource(ds)
            frmReportsViewerSalesReturnAll.CrystalReportViewer1.ReportSource = cr
            frmReportsViewerSalesReturnAll.MdiParent = frmMain
            frmReportsViewerSalesReturnAll.Show()
            cn.Close()
            End Using

        Catch myerror As Exception
            MsgBox(myerror.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Per-item report: it reads SalesReturnItem and uses rptSalesReturnByItem. StoreInfo is filled
    ''' first here, but the order of Fill calls does not matter because each adds its own named
    ''' table.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Try
        Dim strcon As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"
        Dim strsql As String
        Using cn As New OleDbConnection(strcon)
        cn.Open()

        Dim ds As New DataSet
        strsql = "SELECT * FROM StoreInfo where StoreName= ?"
        Dim adapter2 As New OleDb.OleDbDataAdapter(strsql, cn)
        adapter2.SelectCommand.Parameters.AddWithValue("StoreName", frmQuickLaunch.lblCompanyName.Text)
        adapter2.Fill(ds, "StoreInfo")

        strsql = "SELECT * FROM SalesReturnItem where MedicineName LIKE ?"
        Dim adapter As New OleDb.OleDbDataAdapter(strsql, cn)
        ' Appending % makes this a prefix match. Typing Para gives Para%, which matches any
        ' medicine name starting with Para; an empty box gives %, which lists every item. A % or _
        ' typed by the user also acts as a wildcard.
        adapter.SelectCommand.Parameters.AddWithValue("MedicineName", txtItemName.Text & "%")
        adapter.Fill(ds, "SalesReturnItem")

        Dim cr As rptSalesReturnByItem
        cr = New rptSalesReturnByItem
        cr.SetDataSource(ds)
        frmReportsViewerSalesReturnByItem.CrystalReportViewer1.ReportSource = cr
        frmReportsViewerSalesReturnByItem.MdiParent = frmMain
        frmReportsViewerSalesReturnByItem.Show()
        cn.Close()
        End Using

        Catch myerror As Exception
            MsgBox(myerror.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter produces character 13, which equals Keys.Enter; other keys do nothing here. This runs
    ''' the same queries and report as CloudStartMenuButton3, so a change to one path must be copied
    ''' to the other.
    ''' </summary>
    Private Sub txtItemName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemName.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then

            Try
                Dim strcon As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"
                Dim strsql As String
                Using cn As New OleDbConnection(strcon)
                cn.Open()

                Dim ds As New DataSet
                strsql = "SELECT * FROM StoreInfo where StoreName= ?"
                Dim adapter2 As New OleDb.OleDbDataAdapter(strsql, cn)
                adapter2.SelectCommand.Parameters.AddWithValue("StoreName", frmQuickLaunch.lblCompanyName.Text)
                adapter2.Fill(ds, "StoreInfo")

                strsql = "SELECT * FROM SalesReturnItem where MedicineName LIKE ?"
                Dim adapter As New OleDb.OleDbDataAdapter(strsql, cn)
                adapter.SelectCommand.Parameters.AddWithValue("MedicineName", txtItemName.Text & "%")
                adapter.Fill(ds, "SalesReturnItem")

                Dim cr As rptSalesReturnByItem
                cr = New rptSalesReturnByItem
                cr.SetDataSource(ds)
                frmReportsViewerSalesReturnByItem.CrystalReportViewer1.ReportSource = cr
                frmReportsViewerSalesReturnByItem.MdiParent = frmMain
                frmReportsViewerSalesReturnByItem.Show()
                cn.Close()
                End Using

            Catch myerror As Exception
                MsgBox(myerror.Message)
            End Try

        End If
    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged

    End Sub

    ''' <summary>
    ''' Customer report: a prefix match on SalesReturn.CustomerName, using the same % rule as the
    ''' item search, shown in the all-returns layout. An empty box lists every return.
    ''' </summary>
    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        Try
            Dim strcon As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"
            Dim strsql As String
            Using cn As New OleDbConnection(strcon)
            cn.Open()

            Dim ds As New DataSet
            strsql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim adapter2 As New OleDb.OleDbDataAdapter(strsql, cn)
            adapter2.SelectCommand.Parameters.AddWithValue("StoreName", frmQuickLaunch.lblCompanyName.Text)
            adapter2.Fill(ds, "StoreInfo")

            strsql = "SELECT * FROM SalesReturn where CustomerName LIKE ?"
            Dim adapter As New OleDb.OleDbDataAdapter(strsql, cn)
            adapter.SelectCommand.Parameters.AddWithValue("CustomerName", txtCustomerName.Text & "%")
            adapter.Fill(ds, "SalesReturn")

            Dim cr As rptSalesReturnAll
            cr = New rptSalesReturnAll
            cr.SetDataSource(ds)
            frmReportsViewerSalesReturnAll.CrystalReportViewer1.ReportSource = cr
            frmReportsViewerSalesReturnAll.MdiParent = frmMain
            frmReportsViewerSalesReturnAll.Show()
            cn.Close()
            End Using

        Catch myerror As Exception
            MsgBox(myerror.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        ' Asks for confirmation using the full name shown on frmQuickLaunch and this form's
        ' caption. Only Yes closes the form; No leaves it open.
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
