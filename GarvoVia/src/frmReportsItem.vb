' Builds an item listing report from an Access database and shows it in a Crystal Reports viewer
' inside the main window. The handlers offer three queries: every item, items whose medicine name
' starts with the typed text, and items whose manufacturer name starts with the typed text. Each
' run opens its own connection and fills one DataSet with an Items table and a StoreInfo table. It
' then binds that DataSet to a new rptItemsAll and hands it to the viewer form. The StoreInfo row
' is picked by the company name label on frmQuickLaunch, so that label must hold the store name
' before a report is run. Each search runs from either a button click or Enter in the matching
' text box, and both routes use the same query.
Imports CrystalDecisions.Windows.Forms
Imports System.Data
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmReportsItem

  
    ''' <summary>
    ''' Lists every row of Items with no filter. The names passed to Fill, Items and StoreInfo,
    ''' become the DataSet table names that SetDataSource offers to the report.
    ''' </summary>
    Private Sub btnSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSales.Click
        Try

            Dim ConnStr As String
            ' |DataDirectory| is resolved at run time to the application's data directory, so
            ' Pharmacy.mdb is found there rather than at a fixed path.
            ConnStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            ' Using disposes the connection even when a Fill throws. Any error reaches the Catch
            ' and is only shown in a message box, so nothing propagates from the handler.
            Using myConnection As New OleDbConnection(ConnStr)

            myConnection.Open()
            Dim strSql As String = "SELECT * FROM Items"
            Dim da As New OleDbDataAdapter(strSql, myConnection)
            Dim ds As New DataSet
            da.Fill(ds, "Items")

            ' OleDb binds ? placeholders by position, not by name, so the name given to
            ' AddWithValue does not matter; only the order of added parameters does.
            strSql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim Sodb As New OleDbDataAdapter(strSql, myConnection)
            ' If no StoreInfo row matches the label text, Fill still creates the StoreInfo table
            ' but leaves it with zero rows.
            Sodb.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            Sodb.Fill(ds, "StoreInfo")

            Dim rpt As New rptItemsAll
            ' SetDataSource receives the whole DataSet, so both tables must be filled before this
            ' call.
            rpt.SetDataSource(ds)
            ' frmReportsViewerItemsAll is reached through its default instance. A second run while
            ' it is open replaces the report source on that same window instead of opening
            ' another.
            frmReportsViewerItemsAll.CrystalReportViewer1.ReportSource = rpt
            ' Setting MdiParent makes the viewer a child window of frmMain.
            frmReportsViewerItemsAll.MdiParent = frmMain
            frmReportsViewerItemsAll.Show()
            myConnection.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as btnSales_Click, but limited to Items whose MedicineName begins with the text
    ''' box value.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Try

            Dim ConnStr As String

            ConnStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

            Using myConnection As New OleDbConnection(ConnStr)

            myConnection.Open()
            Dim strSql As String = "SELECT * FROM Items where MedicineName LIKE ?"
            Dim da As New OleDbDataAdapter(strSql, myConnection)
            ' Appending % makes a prefix match. Typing "Para" sends "Para%", which matches
            ' "Paracetamol" but not "Xpara". An empty box sends "%", which matches every non-null
            ' name.
            da.SelectCommand.Parameters.AddWithValue("@MedicineName", txtItemName.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Items")

            strSql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim Sodb As New OleDbDataAdapter(strSql, myConnection)
            Sodb.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            Sodb.Fill(ds, "StoreInfo")

            Dim rpt As New rptItemsAll
            rpt.SetDataSource(ds)
            frmReportsViewerItemsAll.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewerItemsAll.MdiParent = frmMain
            frmReportsViewerItemsAll.Show()
            myConnection.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The typed character's code is 13 for Enter, the same value as Keys.Enter, so pressing Enter
    ''' repeats the CloudStartMenuButton3 search with the same prefix pattern.
    ''' </summary>
    Private Sub txtItemName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemName.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try

                Dim ConnStr As String

                ConnStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

                Using myConnection As New OleDbConnection(ConnStr)

                myConnection.Open()
                Dim strSql As String = "SELECT * FROM Items where MedicineName LIKE ?"
                Dim da As New OleDbDataAdapter(strSql, myConnection)
                da.SelectCommand.Parameters.AddWithValue("@MedicineName", txtItemName.Text & "%")
                Dim ds As New DataSet
                da.Fill(ds, "Items")

                strSql = "SELECT * FROM StoreInfo where StoreName= ?"
                Dim Sodb As New OleDbDataAdapter(strSql, myConnection)
                Sodb.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                Sodb.Fill(ds, "StoreInfo")

                Dim rpt As New rptItemsAll
                rpt.SetDataSource(ds)
                frmReportsViewerItemsAll.CrystalReportViewer1.ReportSource = rpt
                frmReportsViewerItemsAll.MdiParent = frmMain
                frmReportsViewerItemsAll.Show()
                myConnection.Close()
                End Using
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged

    End Sub

    ''' <summary>
    ''' Filters Items by manufacturer prefix. The column name ManufactruerName is used exactly as
    ''' written in the query text, and the parameter is tied to it only by the ? position.
    ''' </summary>
    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        Try

            Dim ConnStr As String

            ConnStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

            Using myConnection As New OleDbConnection(ConnStr)

            myConnection.Open()
            Dim strSql As String = "SELECT * FROM Items where ManufactruerName LIKE ?"
            Dim da As New OleDbDataAdapter(strSql, myConnection)
            ' As with the medicine search, "Ab" becomes "Ab%" and an empty box matches every
            ' non-null manufacturer.
            da.SelectCommand.Parameters.AddWithValue("@ManufactruerName", txtManufacturer.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Items")

            strSql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim Sodb As New OleDbDataAdapter(strSql, myConnection)
            Sodb.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            Sodb.Fill(ds, "StoreInfo")

            Dim rpt As New rptItemsAll
            rpt.SetDataSource(ds)
            frmReportsViewerItemsAll.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewerItemsAll.MdiParent = frmMain
            frmReportsViewerItemsAll.Show()
            myConnection.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter in the manufacturer box runs the same query as CloudStartMenuButton4_Click, so any
    ''' change to one should be mirrored in the other.
    ''' </summary>
    Private Sub txtManufacturer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtManufacturer.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try

                Dim ConnStr As String

                ConnStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

                Using myConnection As New OleDbConnection(ConnStr)

                myConnection.Open()
                Dim strSql As String = "SELECT * FROM Items where ManufactruerName LIKE ?"
                Dim da As New OleDbDataAdapter(strSql, myConnection)
                da.SelectCommand.Parameters.AddWithValue("@ManufactruerName", txtManufacturer.Text & "%")
                Dim ds As New DataSet
                da.Fill(ds, "Items")

                strSql = "SELECT * FROM StoreInfo where StoreName= ?"
                Dim Sodb As New OleDbDataAdapter(strSql, myConnection)
                Sodb.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                Sodb.Fill(ds, "StoreInfo")

                Dim rpt As New rptItemsAll
                rpt.SetDataSource(ds)
                frmReportsViewerItemsAll.CrystalReportViewer1.ReportSource = rpt
                frmReportsViewerItemsAll.MdiParent = frmMain
                frmReportsViewerItemsAll.Show()
                myConnection.Close()
                End Using
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtManufacturer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtManufacturer.TextChanged

    End Sub

    ''' <summary>
    ''' Asks for confirmation using the full name label on frmQuickLaunch and this form's caption.
    ''' Only a Yes answer closes the form, and No leaves it open.
    ''' </summary>
    Private Sub CloudStartMenuButton7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

   
End Class
