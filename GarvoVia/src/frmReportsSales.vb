''' <summary>
''' Turns search input on a sales-report screen into Crystal report previews. Every search handler
''' follows the same path: open its own OLE DB connection to the Jet database, fill a fresh DataSet
''' with the filtered sales rows (table "Sales" or "SalesItem") plus the "StoreInfo" row whose
''' StoreName equals the company name shown on frmQuickLaunch, bind that DataSet to a new
''' rptSalesAll or rptSalesByItem, and show the matching viewer form inside frmMain. The handlers
''' keep no state of their own between runs; they share only the viewer forms' default instances,
''' whose report source each run replaces. Any exception is caught and shown as a message box.
''' </summary>
Public Class frmReportsSales


    ''' <summary>
    ''' Runs the item-name report when Enter is pressed in the item box, giving the same query and
    ''' report as CloudStartMenuButton3; every other key falls through and is typed normally.
    ''' </summary>
    Private Sub txtItemName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemName.KeyPress
        ' Keys.Enter is 13, the same code Asc gives for the carriage return that KeyPress delivers
        ' for the Enter key, so only that key passes this test.
        If Asc(e.KeyChar) = Keys.Enter Then
            Try

                Dim MyDataAdapter As OleDb.OleDbDataAdapter
                Dim MyDataAdapter1 As OleDb.OleDbDataAdapter
                Dim MyDataSet As DataSet
                ' |DataDirectory| is resolved by the data provider at run time, so the database
                ' file is looked up in the application's data directory rather than a fixed path.
                Dim myConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                ' The Using block disposes the connection when it ends, even if a Fill throws and
                ' control jumps to the Catch.
                Using myConnection As New OleDb.OleDbConnection(myConnectionString)
                Dim mysqlstr As String
                myConnection.Open()
                MyDataSet = New DataSet
                ' StoreInfo supplies the store details the report shows; it is filtered by the
                ' company name currently shown on frmQuickLaunch, so if that label matches no
                ' store, this table stays empty but the report still opens.
                mysqlstr = "SELECT * FROM StoreInfo where StoreName= ?"
                MyDataAdapter = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
                ' OLE DB binds parameters by position to each "?", not by the "@" name, so the
                ' name passed here is only a label.
                MyDataAdapter.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                MyDataAdapter.Fill(MyDataSet, "StoreInfo")
                ' LIKE with a trailing "%" gives a prefix match: typing "Para" sends "Para%" and
                ' matches item names that begin with "Para". An empty box sends just "%", which
                ' matches every row whose MedicineName is not null.
                mysqlstr = "SELECT * FROM SalesItem where MedicineName LIKE ?"
                MyDataAdapter1 = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
                MyDataAdapter1.SelectCommand.Parameters.AddWithValue("@MedicineName", txtItemName.Text & "%")
                ' The name given to Fill becomes the DataTable name inside the DataSet, which is
                ' how the report finds its SalesItem and StoreInfo tables after SetDataSource.
                MyDataAdapter1.Fill(MyDataSet, "SalesItem")
                ' A new report object is created on each run, so results never carry over from an
                ' earlier search.
                Dim rptDoc As New rptSalesByItem
                rptDoc.SetDataSource(MyDataSet)
                ' The viewer is the form's default instance, so repeated searches reuse one viewer
                ' window and only replace what it displays.
                frmReportsViewerSalesByItem.CrystalReportViewer1.ReportSource = rptDoc
                ' Setting MdiParent before Show makes the viewer open as a child window inside
                ' frmMain rather than as a separate top-level window.
                frmReportsViewerSalesByItem.MdiParent = frmMain
                frmReportsViewerSalesByItem.Show()
                myConnection.Close()
                End Using
            Catch exp As Exception
                ' Connection, query or report errors surface only as this message; nothing is
                ' shown in the viewer for that run.
                MsgBox(exp.Message)

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Left empty: typing in the item box starts no query; searching happens only on Enter or a
    ''' button click.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged

    End Sub

    ''' <summary>
    ''' Shows every sale with no filter: all Sales rows and all SalesItem rows are loaded together
    ''' with the StoreInfo row, then bound to rptSalesAll.
    ''' </summary>
    Private Sub btnSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSales.Click
        Try

            Dim MyDataAdapter As OleDb.OleDbDataAdapter
            Dim MyDataAdapter1 As OleDb.OleDbDataAdapter
            Dim MyDataAdapter11 As OleDb.OleDbDataAdapter
            Dim MyDataSet As DataSet
            Dim myConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Dim myConnection As New OleDb.OleDbConnection(myConnectionString)
            Dim mysqlstr As String
            myConnection.Open()
            mysqlstr = "SELECT * FROM Sales "
            MyDataAdapter = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
            MyDataSet = New DataSet
            ' The name passed to Fill must match the table name rptSalesAll expects; this handler
            ' fills three tables, while the other rptSalesAll handlers fill only Sales and
            ' StoreInfo.
            MyDataAdapter.Fill(MyDataSet, "Sales")
            mysqlstr = "SELECT * FROM SalesItem "
            MyDataAdapter11 = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
            MyDataAdapter11.Fill(MyDataSet, "SalesItem")
            mysqlstr = "SELECT * FROM StoreInfo where StoreName= ?"
            MyDataAdapter1 = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
            MyDataAdapter1.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            MyDataAdapter1.Fill(MyDataSet, "StoreInfo")
            Dim rptDoc As New rptSalesAll
            rptDoc.SetDataSource(MyDataSet)
            frmReportsViewerSalesAll.CrystalReportViewer1.ReportSource = rptDoc
            frmReportsViewerSalesAll.MdiParent = frmMain
            frmReportsViewerSalesAll.Show()
            myConnection.Close()
        Catch exp As Exception
            MsgBox(exp.Message)

        End Try
    End Sub

   
    ''' <summary>
    ''' Reports sales for the single date chosen in dtpdate.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Try

            Dim MyDataAdapter As OleDb.OleDbDataAdapter
            Dim MyDataAdapter11 As OleDb.OleDbDataAdapter
            Dim MyDataSet As DataSet
            Dim myConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Dim myConnection As New OleDb.OleDbConnection(myConnectionString)
            Dim mysqlstr As String
            myConnection.Open()
            mysqlstr = "SELECT * FROM Sales where SalesDate=?"
            MyDataAdapter = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
            ' The picker's displayed Text, not its Value, is sent, so whether rows match depends
            ' on the picker's display format and on how the provider converts that string for
            ' comparison with SalesDate.
            MyDataAdapter.SelectCommand.Parameters.AddWithValue("@SalesDate", dtpdate.Text)
            MyDataSet = New DataSet
            MyDataAdapter.Fill(MyDataSet, "Sales")
            mysqlstr = "SELECT * FROM StoreInfo where StoreName= ?"
            MyDataAdapter11 = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
            MyDataAdapter11.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            MyDataAdapter11.Fill(MyDataSet, "StoreInfo")
            Dim rptDoc As New rptSalesAll
            rptDoc.SetDataSource(MyDataSet)
            frmReportsViewerSalesAll.CrystalReportViewer1.ReportSource = rptDoc
            frmReportsViewerSalesAll.MdiParent = frmMain
            frmReportsViewerSalesAll.Show()
            myConnection.Close()
        Catch exp As Exception
            MsgBox(exp.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Reports sales between the dtpFrom and dtpTo dates.
    ''' </summary>
    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Try

            Dim MyDataAdapter As OleDb.OleDbDataAdapter
            Dim MyDataAdapter1 As OleDb.OleDbDataAdapter
            Dim MyDataSet As DataSet
            Dim myConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Dim myConnection As New OleDb.OleDbConnection(myConnectionString)
            Dim mysqlstr As String
            myConnection.Open()
            ' Both ends are inclusive: with From on the 1st and To on the 5th, sales dated on the
            ' 1st and on the 5th are included. If From is later than To, no row can satisfy both
            ' tests and the report is empty.
            mysqlstr = "SELECT * FROM Sales where SalesDate >= ?" & " and SalesDate <= ?"
            MyDataAdapter = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
            ' These two AddWithValue calls must stay in this order, because the first "?" receives
            ' the first parameter added and the second "?" the second.
            MyDataAdapter.SelectCommand.Parameters.AddWithValue("@FromDate", dtpFrom.Text)
            MyDataAdapter.SelectCommand.Parameters.AddWithValue("@ToDate", dtpTo.Text)
            MyDataSet = New DataSet
            MyDataAdapter.Fill(MyDataSet, "Sales")
            mysqlstr = "SELECT * FROM StoreInfo where StoreName= ?"
            MyDataAdapter1 = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
            MyDataAdapter1.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            MyDataAdapter1.Fill(MyDataSet, "StoreInfo")
            Dim rptDoc As New rptSalesAll
            rptDoc.SetDataSource(MyDataSet)
            frmReportsViewerSalesAll.CrystalReportViewer1.ReportSource = rptDoc
            frmReportsViewerSalesAll.MdiParent = frmMain
            frmReportsViewerSalesAll.Show()
            myConnection.Close()
        Catch exp As Exception
            MsgBox(exp.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Left empty: changing either range date runs nothing until CloudStartMenuButton2 is clicked.
    ''' </summary>
    Private Sub dtpTo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpTo.ValueChanged

    End Sub

    Private Sub dtpFrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpFrom.ValueChanged

    End Sub

    ''' <summary>
    ''' Closes this form only after the user confirms.
    ''' </summary>
    Private Sub CloudStartMenuButton7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        ' The prompt is built from the full name shown on frmQuickLaunch and this form's caption;
        ' any answer other than Yes leaves the form open.
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Button version of the item-name search that the item box runs on Enter: a prefix match on
    ''' SalesItem.MedicineName, shown with rptSalesByItem.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Try

            Dim MyDataAdapter As OleDb.OleDbDataAdapter
            Dim MyDataAdapter1 As OleDb.OleDbDataAdapter
            Dim MyDataSet As DataSet
            Dim myConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Dim myConnection As New OleDb.OleDbConnection(myConnectionString)
            Dim mysqlstr As String
            myConnection.Open()
            MyDataSet = New DataSet
            mysqlstr = "SELECT * FROM StoreInfo where StoreName= ?"
            MyDataAdapter = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
            MyDataAdapter.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            MyDataAdapter.Fill(MyDataSet, "StoreInfo")
            mysqlstr = "SELECT * FROM SalesItem where MedicineName LIKE ?"
            MyDataAdapter1 = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
            ' As in the Enter handler, the text gets only a trailing "%", so the match is on the
            ' start of the name, not anywhere within it.
            MyDataAdapter1.SelectCommand.Parameters.AddWithValue("@MedicineName", txtItemName.Text & "%")
            MyDataAdapter1.Fill(MyDataSet, "SalesItem")
            Dim rptDoc As New rptSalesByItem
            rptDoc.SetDataSource(MyDataSet)
            frmReportsViewerSalesByItem.CrystalReportViewer1.ReportSource = rptDoc
            frmReportsViewerSalesByItem.MdiParent = frmMain
            frmReportsViewerSalesByItem.Show()
            myConnection.Close()
        Catch exp As Exception
            MsgBox(exp.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Customer-name search from a button: matches the text anywhere in Sales.CustomerName and
    ''' shows the result with rptSalesAll.
    ''' </summary>
    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        Try

            Dim MyDataAdapter As OleDb.OleDbDataAdapter
            Dim MyDataAdapter1 As OleDb.OleDbDataAdapter
            Dim MyDataSet As DataSet
            Dim myConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Dim myConnection As New OleDb.OleDbConnection(myConnectionString)
            Dim mysqlstr As String
            myConnection.Open()
            mysqlstr = "SELECT * FROM Sales where CustomerName LIKE ?"
            MyDataAdapter = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
            ' Wildcards on both sides give a contains match: "ali" becomes "%ali%" and matches any
            ' name with "ali" inside it. This differs from pressing Enter in the box, which
            ' matches only at the start.
            MyDataAdapter.SelectCommand.Parameters.AddWithValue("@CustomerName", "%" & txtCustomerName.Text & "%")
            MyDataSet = New DataSet
            MyDataAdapter.Fill(MyDataSet, "Sales")
            mysqlstr = "SELECT * FROM StoreInfo where StoreName= ?"
            MyDataAdapter1 = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
            MyDataAdapter1.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            MyDataAdapter1.Fill(MyDataSet, "StoreInfo")
            Dim rptDoc As New rptSalesAll
            rptDoc.SetDataSource(MyDataSet)
            frmReportsViewerSalesAll.CrystalReportViewer1.ReportSource = rptDoc
            frmReportsViewerSalesAll.MdiParent = frmMain
            frmReportsViewerSalesAll.Show()
            myConnection.Close()
        Catch exp As Exception
            MsgBox(exp.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Enter in the customer box runs the customer-name report immediately.
    ''' </summary>
    Private Sub txtCustomerName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCustomerName.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try

                Dim MyDataAdapter As OleDb.OleDbDataAdapter
                Dim MyDataAdapter1 As OleDb.OleDbDataAdapter
                Dim MyDataSet As DataSet
                Dim myConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                Using myConnection As New OleDb.OleDbConnection(myConnectionString)
                Dim mysqlstr As String
                myConnection.Open()
                mysqlstr = "SELECT * FROM Sales where CustomerName LIKE ?"
                MyDataAdapter = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
                ' Only a trailing "%" is added here, so Enter finds names that start with the
                ' text, while CloudStartMenuButton5 finds names containing it anywhere.
                MyDataAdapter.SelectCommand.Parameters.AddWithValue("@CustomerName", txtCustomerName.Text & "%")
                MyDataSet = New DataSet
                MyDataAdapter.Fill(MyDataSet, "Sales")
                mysqlstr = "SELECT * FROM StoreInfo where StoreName= ?"
                MyDataAdapter1 = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
                MyDataAdapter1.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                MyDataAdapter1.Fill(MyDataSet, "StoreInfo")
                Dim rptDoc As New rptSalesAll
                rptDoc.SetDataSource(MyDataSet)
                frmReportsViewerSalesAll.CrystalReportViewer1.ReportSource = rptDoc
                frmReportsViewerSalesAll.MdiParent = frmMain
                frmReportsViewerSalesAll.Show()
                myConnection.Close()
                End Using
            Catch exp As Exception
                MsgBox(exp.Message)

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Left empty: no search is run while the customer name is being typed.
    ''' </summary>
    Private Sub txtCustomerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomerName.TextChanged

    End Sub

    ''' <summary>
    ''' Manufacturer search from a button: a prefix match on SalesItem.ManufacturerName, shown with
    ''' rptSalesByItem, the same report the item-name search uses.
    ''' </summary>
    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        Try

            Dim MyDataAdapter As OleDb.OleDbDataAdapter
            Dim MyDataAdapter1 As OleDb.OleDbDataAdapter
            Dim MyDataSet As DataSet
            Dim myConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Dim myConnection As New OleDb.OleDbConnection(myConnectionString)
            Dim mysqlstr As String
            myConnection.Open()
            MyDataSet = New DataSet
            mysqlstr = "SELECT * FROM StoreInfo where StoreName= ?"
            MyDataAdapter = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
            MyDataAdapter.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            MyDataAdapter.Fill(MyDataSet, "StoreInfo")
            mysqlstr = "SELECT * FROM SalesItem where ManufacturerName LIKE ?"
            MyDataAdapter1 = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
            ' With the trailing "%", typing "Gl" matches manufacturers whose names begin with
            ' "Gl"; an empty box matches every non-null manufacturer name.
            MyDataAdapter1.SelectCommand.Parameters.AddWithValue("@ManufacturerName", txtManufacturer.Text & "%")
            MyDataAdapter1.Fill(MyDataSet, "SalesItem")
            Dim rptDoc As New rptSalesByItem
            rptDoc.SetDataSource(MyDataSet)
            frmReportsViewerSalesByItem.CrystalReportViewer1.ReportSource = rptDoc
            frmReportsViewerSalesByItem.MdiParent = frmMain
            frmReportsViewerSalesByItem.Show()
            myConnection.Close()
        Catch exp As Exception
            MsgBox(exp.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Enter in the manufacturer box runs the same prefix query and report as
    ''' CloudStartMenuButton4.
    ''' </summary>
    Private Sub txtManufacturer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtManufacturer.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try

                Dim MyDataAdapter As OleDb.OleDbDataAdapter
                Dim MyDataAdapter1 As OleDb.OleDbDataAdapter
                Dim MyDataSet As DataSet
                Dim myConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                ' This connection sits outside a Using block, so it is released only by the
                ' explicit Close at the end of the Try.
                Dim myConnection As New OleDb.OleDbConnection(myConnectionString)
                Dim mysqlstr As String
                myConnection.Open()
                MyDataSet = New DataSet
                mysqlstr = "SELECT * FROM StoreInfo where StoreName= ?"
                MyDataAdapter = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
                MyDataAdapter.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                MyDataAdapter.Fill(MyDataSet, "StoreInfo")
                mysqlstr = "SELECT * FROM SalesItem where ManufacturerName LIKE ?"
                MyDataAdapter1 = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
                MyDataAdapter1.SelectCommand.Parameters.AddWithValue("@ManufacturerName", txtManufacturer.Text & "%")
                MyDataAdapter1.Fill(MyDataSet, "SalesItem")
                Dim rptDoc As New rptSalesByItem
                rptDoc.SetDataSource(MyDataSet)
                frmReportsViewerSalesByItem.CrystalReportViewer1.ReportSource = rptDoc
                frmReportsViewerSalesByItem.MdiParent = frmMain
                frmReportsViewerSalesByItem.Show()
                myConnection.Close()
            Catch exp As Exception
                MsgBox(exp.Message)

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Left empty: typing a manufacturer runs nothing until Enter or the button is used.
    ''' </summary>
    Private Sub txtManufacturer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtManufacturer.TextChanged

    End Sub

    ''' <summary>
    ''' Searches the Sales.Customer column using the text from the patient registration box and
    ''' shows the result with rptSalesAll.
    ''' </summary>
    Private Sub CloudStartMenuButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton6.Click
        Try

            Dim MyDataAdapter As OleDb.OleDbDataAdapter
            Dim MyDataAdapter1 As OleDb.OleDbDataAdapter
            Dim MyDataSet As DataSet
            Dim myConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Using myConnection As New OleDb.OleDbConnection(myConnectionString)
            Dim mysqlstr As String
            myConnection.Open()
            mysqlstr = "SELECT * FROM Sales where Customer LIKE ?"
            MyDataAdapter = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
            ' A contains match: the text can occur anywhere in the Customer value; an empty box
            ' becomes "%%", which matches every row whose Customer is not null.
            MyDataAdapter.SelectCommand.Parameters.AddWithValue("@Customer", "%" & txtPatientRegNo.Text & "%")
            MyDataSet = New DataSet
            MyDataAdapter.Fill(MyDataSet, "Sales")
            mysqlstr = "SELECT * FROM StoreInfo where StoreName= ?"
            MyDataAdapter1 = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
            MyDataAdapter1.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            MyDataAdapter1.Fill(MyDataSet, "StoreInfo")
            Dim rptDoc As New rptSalesAll
            rptDoc.SetDataSource(MyDataSet)
            frmReportsViewerSalesAll.CrystalReportViewer1.ReportSource = rptDoc
            frmReportsViewerSalesAll.MdiParent = frmMain
            frmReportsViewerSalesAll.Show()
            myConnection.Close()
            End Using
        Catch exp As Exception
            MsgBox(exp.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Searches sales by address and shows the matching Sales rows with the store details in
    ''' rptSalesAll.
    ''' </summary>
    Private Sub CloudStartMenuButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton8.Click
        Try

            Dim MyDataAdapter As OleDb.OleDbDataAdapter
            Dim MyDataAdapter1 As OleDb.OleDbDataAdapter
            Dim MyDataSet As DataSet
            Dim myConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Using myConnection As New OleDb.OleDbConnection(myConnectionString)
            Dim mysqlstr As String
            myConnection.Open()
            mysqlstr = "SELECT * FROM Sales where Address LIKE ?"
            MyDataAdapter = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
            ' A contains match, so part of a street or area name is enough: "Main" matches any
            ' address that contains "Main".
            MyDataAdapter.SelectCommand.Parameters.AddWithValue("@Address", "%" & txtAddress.Text & "%")
            MyDataSet = New DataSet
            MyDataAdapter.Fill(MyDataSet, "Sales")
            mysqlstr = "SELECT * FROM StoreInfo where StoreName= ?"
            MyDataAdapter1 = New OleDb.OleDbDataAdapter(mysqlstr, myConnection)
            MyDataAdapter1.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            MyDataAdapter1.Fill(MyDataSet, "StoreInfo")
            Dim rptDoc As New rptSalesAll
            rptDoc.SetDataSource(MyDataSet)
            frmReportsViewerSalesAll.CrystalReportViewer1.ReportSource = rptDoc
            frmReportsViewerSalesAll.MdiParent = frmMain
            frmReportsViewerSalesAll.Show()
            myConnection.Close()
            End Using
        Catch exp As Exception
            MsgBox(exp.Message)

        End Try
    End Sub
End Class
