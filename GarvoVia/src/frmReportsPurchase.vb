''' <summary>
''' Builds purchase reports from the Pharmacy.mdb database and shows them in viewer forms inside the
''' main MDI window. Each report handler opens its own Jet connection and fills one DataSet with two
''' tables: a filtered Purchase or PurchaseItem table, and the StoreInfo rows matching the company
''' name shown on frmQuickLaunch. It then binds that DataSet to a new report instance and hands the
''' report to a viewer form. The all-purchases, single-date, date-range and vendor-prefix filters
''' share rptPurchaseAll and its viewer, while the item-name filter uses rptPurchaseByItem. Pressing
''' Enter in a text box runs the same query as its button.
''' </summary>
Public Class frmReportsPurchase

    Private Sub btnSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSales.Click
        Try
            Dim connetionString As String
            Dim adapter As System.Data.OleDb.OleDbDataAdapter
            ' The |DataDirectory| token is resolved by ADO.NET to the application's data folder,
            ' so Pharmacy.mdb is looked up there; every handler in this form builds this same
            ' string.
            connetionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" + "Pharmacy.mdb" + ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            ' The Using block disposes the connection even when a fill throws and control jumps to
            ' the Catch; the explicit Close at the end runs only on the success path.
            Using connection As New System.Data.OleDb.OleDbConnection(connetionString)
            Dim sql As String
            connection.Open()
            ' No filter here, so every purchase row goes into the report.
            sql = "SELECT * FROM Purchase"
            adapter = New System.Data.OleDb.OleDbDataAdapter(sql, connection)
            Dim ds As New DataSet
            ' The name passed to Fill becomes the DataTable name inside the shared DataSet, so the
            ' report receives the Purchase rows and the StoreInfo rows together in one source.
            adapter.Fill(ds, "Purchase")
            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim adapter2 As New System.Data.OleDb.OleDbDataAdapter(sql, connection)
            ' OLE DB binds ? placeholders by position, not by name, so "@StoreName" is only a
            ' label. The value is the company name currently shown on frmQuickLaunch, and if no
            ' store row has exactly that name the StoreInfo table is simply empty.
            adapter2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            adapter2.Fill(ds, "StoreInfo")
            ' A fresh report instance is created on every click, so each run shows only the
            ' DataSet built in this call.
            Dim r As New rptPurchaseAll
            r.SetDataSource(ds)

            ' This uses the viewer form's default instance, so while it is open, repeated runs
            ' reuse the same window and replace its report source.
            frmReportsViewerPurchaseAll.CrystalReportViewer1.ReportSource = r
            ' Setting MdiParent makes the viewer a child window inside frmMain before it is shown.
            frmReportsViewerPurchaseAll.MdiParent = frmMain
            frmReportsViewerPurchaseAll.Show()

            connection.Close()
            End Using
        Catch ex As Exception
            ' A failure such as a missing database file or a query error lands here. The user sees
            ' only the message, and the viewer is not updated, because Show comes after both
            ' fills.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Try
            Dim connetionString As String
            Dim adapter As System.Data.OleDb.OleDbDataAdapter
            connetionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" + "Pharmacy.mdb" + ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Using connection As New System.Data.OleDb.OleDbConnection(connetionString)
            Dim sql As String
            connection.Open()
            sql = "SELECT * FROM Purchase where PurchaseDate=?"
            adapter = New System.Data.OleDb.OleDbDataAdapter(sql, connection)
            ' The single ? takes the picker's Text, a string, rather than its Value, so matching
            ' depends on how the provider converts that text when comparing it with PurchaseDate.
            adapter.SelectCommand.Parameters.AddWithValue("@PurchaseDate", dtpdate.Text)
            Dim ds As New DataSet
            adapter.Fill(ds, "Purchase")
            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim adapter2 As New System.Data.OleDb.OleDbDataAdapter(sql, connection)
            adapter2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            adapter2.Fill(ds, "StoreInfo")
            Dim r As New rptPurchaseAll
            r.SetDataSource(ds)

            frmReportsViewerPurchaseAll.CrystalReportViewer1.ReportSource = r
            frmReportsViewerPurchaseAll.MdiParent = frmMain
            frmReportsViewerPurchaseAll.Show()

            connection.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Try
            Dim connetionString As String
            Dim adapter As System.Data.OleDb.OleDbDataAdapter
            connetionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" + "Pharmacy.mdb" + ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Using connection As New System.Data.OleDb.OleDbConnection(connetionString)
            Dim sql As String
            connection.Open()
            ' BETWEEN includes both ends, so picking the same date in both boxes returns that one
            ' day's rows.
            sql = "SELECT * FROM Purchase where PurchaseDate BETWEEN ? AND ?"
            adapter = New System.Data.OleDb.OleDbDataAdapter(sql, connection)
            ' From must be added before To because the two placeholders are filled strictly in
            ' order.
            adapter.SelectCommand.Parameters.AddWithValue("@FromDate", dtpFrom.Text)
            adapter.SelectCommand.Parameters.AddWithValue("@ToDate", dtpTo.Text)
            Dim ds As New DataSet
            adapter.Fill(ds, "Purchase")

            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim adapter2 As New System.Data.OleDb.OleDbDataAdapter(sql, connection)
            adapter2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            adapter2.Fill(ds, "StoreInfo")
            Dim r As New rptPurchaseAll
            r.SetDataSource(ds)

            frmReportsViewerPurchaseAll.CrystalReportViewer1.ReportSource = r
            frmReportsViewerPurchaseAll.MdiParent = frmMain
            frmReportsViewerPurchaseAll.Show()

            connection.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Try
            Dim connetionString As String
            Dim adapter As System.Data.OleDb.OleDbDataAdapter
            connetionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" + "Pharmacy.mdb" + ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Using connection As New System.Data.OleDb.OleDbConnection(connetionString)
            Dim sql As String
            connection.Open()
            sql = "SELECT * FROM PurchaseItem where MedicineName LIKE ?"
            adapter = New System.Data.OleDb.OleDbDataAdapter(sql, connection)
            ' The trailing % turns the typed text into a prefix match. For example, typing Para
            ' binds Para%, which matches every medicine name starting with Para, while an empty
            ' box binds just %, which matches all non-null names.
            adapter.SelectCommand.Parameters.AddWithValue("@MedicineName", txtItemName.Text & "%")
            Dim ds As New DataSet
            adapter.Fill(ds, "PurchaseItem")

            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim adapter2 As New System.Data.OleDb.OleDbDataAdapter(sql, connection)
            adapter2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            adapter2.Fill(ds, "StoreInfo")
            ' Item searches read PurchaseItem instead of Purchase and use rptPurchaseByItem with
            ' its own viewer form.
            Dim r As New rptPurchaseByItem
            r.SetDataSource(ds)

            frmReportsViewerPurchaseByItem.CrystalReportViewer1.ReportSource = r
            frmReportsViewerPurchaseByItem.MdiParent = frmMain
            frmReportsViewerPurchaseByItem.Show()

            connection.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the CloudStartMenuButton3 search, so Enter in the box gives the same report as the
    ''' button.
    ''' </summary>
    Private Sub txtItemName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemName.KeyPress
        ' Keys.Enter is 13, the carriage return that KeyPress delivers for the Enter key, so only
        ' Enter runs the search; other keys type normally.
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                Dim connetionString As String
                Dim adapter As System.Data.OleDb.OleDbDataAdapter
                connetionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" + "Pharmacy.mdb" + ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                Using connection As New System.Data.OleDb.OleDbConnection(connetionString)
                Dim sql As String
                connection.Open()
                sql = "SELECT * FROM PurchaseItem where MedicineName LIKE ?"
                adapter = New System.Data.OleDb.OleDbDataAdapter(sql, connection)
                adapter.SelectCommand.Parameters.AddWithValue("@MedicineName", txtItemName.Text & "%")
                Dim ds As New DataSet
                adapter.Fill(ds, "PurchaseItem")

                sql = "SELECT * FROM StoreInfo where StoreName= ?"
                Dim adapter2 As New System.Data.OleDb.OleDbDataAdapter(sql, connection)
                adapter2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                adapter2.Fill(ds, "StoreInfo")
                Dim r As New rptPurchaseByItem
                r.SetDataSource(ds)

                frmReportsViewerPurchaseByItem.CrystalReportViewer1.ReportSource = r
                frmReportsViewerPurchaseByItem.MdiParent = frmMain
                frmReportsViewerPurchaseByItem.Show()

                connection.Close()
                End Using
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged

    End Sub

    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        Try
            Dim connetionString As String
            Dim adapter As System.Data.OleDb.OleDbDataAdapter
            connetionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" + "Pharmacy.mdb" + ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Using connection As New System.Data.OleDb.OleDbConnection(connetionString)
            Dim sql As String
            connection.Open()
            sql = "SELECT * FROM Purchase where VendorName LIKE ? "
            adapter = New System.Data.OleDb.OleDbDataAdapter(sql, connection)
            ' The text box named txtCustomerName supplies a prefix for VendorName, using the same
            ' % suffix as the item search, and the result reuses the all-purchases report and its
            ' viewer.
            adapter.SelectCommand.Parameters.AddWithValue("@VendorName", txtCustomerName.Text & "%")
            Dim ds As New DataSet
            adapter.Fill(ds, "Purchase")

            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim adapter2 As New System.Data.OleDb.OleDbDataAdapter(sql, connection)
            adapter2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            adapter2.Fill(ds, "StoreInfo")
            Dim r As New rptPurchaseAll
            r.SetDataSource(ds)

            frmReportsViewerPurchaseAll.CrystalReportViewer1.ReportSource = r
            frmReportsViewerPurchaseAll.MdiParent = frmMain
            frmReportsViewerPurchaseAll.Show()

            connection.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter in the vendor box runs the same query and report as CloudStartMenuButton5.
    ''' </summary>
    Private Sub txtCustomerName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCustomerName.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                Dim connetionString As String
                Dim adapter As System.Data.OleDb.OleDbDataAdapter
                connetionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" + "Pharmacy.mdb" + ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                Using connection As New System.Data.OleDb.OleDbConnection(connetionString)
                Dim sql As String
                connection.Open()
                sql = "SELECT * FROM Purchase where VendorName LIKE ? "
                adapter = New System.Data.OleDb.OleDbDataAdapter(sql, connection)
                adapter.SelectCommand.Parameters.AddWithValue("@VendorName", txtCustomerName.Text & "%")
                Dim ds As New DataSet
                adapter.Fill(ds, "Purchase")

                sql = "SELECT * FROM StoreInfo where StoreName= ?"
                Dim adapter2 As New System.Data.OleDb.OleDbDataAdapter(sql, connection)
                adapter2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                adapter2.Fill(ds, "StoreInfo")
                Dim r As New rptPurchaseAll
                r.SetDataSource(ds)

                frmReportsViewerPurchaseAll.CrystalReportViewer1.ReportSource = r
                frmReportsViewerPurchaseAll.MdiParent = frmMain
                frmReportsViewerPurchaseAll.Show()

                connection.Close()
                End Using
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtCustomerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomerName.TextChanged

    End Sub

    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        ' Asks for confirmation, addressing the user by the full name shown on frmQuickLaunch and
        ' naming this form by its caption. The form closes only on Yes; No leaves it open.
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
