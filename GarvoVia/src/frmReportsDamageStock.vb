' Builds Crystal Reports of damaged stock from the Pharmacy Access database when a button is
' clicked or Enter is pressed in the item box. Each handler opens its own OLE DB connection. It
' fills one DataSet with a damage table (all rows, one date, a date range, or items by name
' prefix) plus the StoreInfo row for the company named on frmQuickLaunch. It then binds that
' DataSet to a report and shows it in a viewer form hosted inside frmMain. Any error is shown as a
' message box.
Imports System.IO
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Printing

Public Class frmReportsDamageStock

    ''' <summary>
    ''' Shows every DamageStock row, unfiltered, using the all-rows report layout.
    ''' </summary>
    Private Sub btnSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSales.Click
        Try
            'open new file
            Dim strCon As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"
            ' Using disposes the connection on leaving the block, including when a Fill throws and
            ' the Close below is never reached.
            Using cnCon As New OleDbConnection(strCon)
            cnCon.Open()
            Dim sql As String = "SELECT * FROM DamageStock"
            Dim cmd As New OleDbDataAdapter(sql, cnCon)
            Dim MyDatasource As New DataSet
            ' Naming the table puts these rows in a DataTable called DamageStock. The second Fill
            ' adds StoreInfo beside it, so the report receives both tables from one SetDataSource
            ' call.
            cmd.Fill(MyDatasource, "DamageStock")
            'fill to dataset
            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim CmdStore As New OleDbDataAdapter(sql, cnCon)
            ' OLE DB binds ? placeholders by position, not by parameter name. The store header row
            ' is picked by the company label on frmQuickLaunch, so if no store has that name,
            ' StoreInfo stays empty.
            CmdStore.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
            CmdStore.Fill(MyDatasource, "StoreInfo")
            Dim rptDamageStockAll1 As New rptDamageStockAll
            rptDamageStockAll1.SetDataSource(MyDatasource)
            frmReportsViewerDamageStockAll.CrystalReportViewer1.ReportSource = rptDamageStockAll1
            ' Setting MdiParent makes the viewer a child window inside frmMain. The default form
            ' instance is used, so a later click puts its new report into the same viewer.
            frmReportsViewerDamageStockAll.MdiParent = frmMain
            frmReportsViewerDamageStockAll.Show()

            cnCon.Close()
            End Using

        Catch ex As Exception
            ' Any failure while opening, querying or loading the report lands here. If it happens
            ' before Show, no viewer appears.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as btnSales, limited to rows whose AdjustmentDate equals the date chosen in
    ''' dtpdate.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Try
            'open new file
            Dim strCon As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"
            Using cnCon As New OleDbConnection(strCon)
            cnCon.Open()
            Dim sql As String = "SELECT * FROM DamageStock where AdjustmentDate=?"
            Dim cmd As New OleDbDataAdapter(sql, cnCon)
            ' The picker's displayed Text string, not its Value, is what gets compared with
            ' AdjustmentDate.
            cmd.SelectCommand.Parameters.AddWithValue("?", dtpdate.Text)
            Dim MyDatasource As New DataSet
            cmd.Fill(MyDatasource, "DamageStock")
            'fill to dataset
            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim CmdStore As New OleDbDataAdapter(sql, cnCon)
            CmdStore.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
            CmdStore.Fill(MyDatasource, "StoreInfo")
            Dim rptDamageStockAll1 As New rptDamageStockAll
            rptDamageStockAll1.SetDataSource(MyDatasource)
            frmReportsViewerDamageStockAll.CrystalReportViewer1.ReportSource = rptDamageStockAll1
            frmReportsViewerDamageStockAll.MdiParent = frmMain
            frmReportsViewerDamageStockAll.Show()

            cnCon.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Date-range version of the report. BETWEEN includes both ends, so choosing the same day in
    ''' both pickers gives the same rows as the single-date report.
    ''' </summary>
    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Try
            'open new file
            Dim strCon As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"
            Using cnCon As New OleDbConnection(strCon)
            cnCon.Open()
            Dim sql As String = "SELECT * FROM DamageStock where AdjustmentDate BETWEEN ? AND ?"
            Dim cmd As New OleDbDataAdapter(sql, cnCon)
            ' Parameters bind in the order they are added, so dtpFrom must be added before dtpTo
            ' to fill the first and second ? respectively.
            cmd.SelectCommand.Parameters.AddWithValue("?", dtpFrom.Text)
            cmd.SelectCommand.Parameters.AddWithValue("?", dtpTo.Text)
            Dim MyDatasource As New DataSet
            cmd.Fill(MyDatasource, "DamageStock")
            'fill to dataset
            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim CmdStore As New OleDbDataAdapter(sql, cnCon)
            CmdStore.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
            CmdStore.Fill(MyDatasource, "StoreInfo")
            Dim rptDamageStockAll1 As New rptDamageStockAll
            rptDamageStockAll1.SetDataSource(MyDatasource)
            frmReportsViewerDamageStockAll.CrystalReportViewer1.ReportSource = rptDamageStockAll1
            frmReportsViewerDamageStockAll.MdiParent = frmMain
            frmReportsViewerDamageStockAll.Show()

            cnCon.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Searches the per-item damage table by medicine name and shows the by-item report in its own
    ''' viewer form.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Try
            'open new file
            Dim strCon As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"
            Using cnCon As New OleDbConnection(strCon)
            cnCon.Open()
            Dim sql As String = "SELECT * FROM DamageStockItem where MedicineName LIKE ?"
            Dim cmd As New OleDbDataAdapter(sql, cnCon)
            ' Appending % makes a prefix match: typing Para matches Paracetamol but not Cold Para.
            ' An empty box becomes % alone and returns every row.
            cmd.SelectCommand.Parameters.AddWithValue("?", txtItemName.Text & "%")
            Dim MyDatasource As New DataSet
            cmd.Fill(MyDatasource, "DamageStockItem")
            'fill to dataset
            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim CmdStore As New OleDbDataAdapter(sql, cnCon)
            CmdStore.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
            CmdStore.Fill(MyDatasource, "StoreInfo")
            Dim rptDamageStockByItem1 As New rptDamageStockByItem
            rptDamageStockByItem1.SetDataSource(MyDatasource)
            frmReportsViewerDamageStockByItem.CrystalReportViewer1.ReportSource = rptDamageStockByItem1
            frmReportsViewerDamageStockByItem.MdiParent = frmMain
            frmReportsViewerDamageStockByItem.Show()

            cnCon.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Enter in the item box runs the same query and report as CloudStartMenuButton3, so
    ''' both paths give identical output.
    ''' </summary>
    Private Sub txtItemName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemName.KeyPress
        ' Enter arrives as character 13, which equals Keys.Enter, so the comparison succeeds.
        ' Other keys fall through and are typed normally.
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                'open new file
                Dim strCon As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"
                Using cnCon As New OleDbConnection(strCon)
                cnCon.Open()
                Dim sql As String = "SELECT * FROM DamageStockItem where MedicineName LIKE ?"
                Dim cmd As New OleDbDataAdapter(sql, cnCon)
                cmd.SelectCommand.Parameters.AddWithValue("?", txtItemName.Text & "%")
                Dim MyDatasource As New DataSet
                cmd.Fill(MyDatasource, "DamageStockItem")
                'fill to dataset
                sql = "SELECT * FROM StoreInfo where StoreName= ?"
                Dim CmdStore As New OleDbDataAdapter(sql, cnCon)
                CmdStore.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
                CmdStore.Fill(MyDatasource, "StoreInfo")
                Dim rptDamageStockByItem1 As New rptDamageStockByItem
                rptDamageStockByItem1.SetDataSource(MyDatasource)
                frmReportsViewerDamageStockByItem.CrystalReportViewer1.ReportSource = rptDamageStockByItem1
                frmReportsViewerDamageStockByItem.MdiParent = frmMain
                frmReportsViewerDamageStockByItem.Show()

                cnCon.Close()
                End Using

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Typing alone runs no search; only Enter or the search button does.
    ''' </summary>
    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged

    End Sub
End Class
