' Builds purchase-return reports from the pharmacy Access database and shows them in Crystal
' Reports viewer forms. Each search handler opens its own OleDb connection. It fills one DataSet
' with the matching PurchaseReturn or PurchaseReturnItem rows, plus the StoreInfo row for the
' company named on the quick-launch form. It then binds that DataSet to a new report and shows the
' viewer as a child of the main MDI form. The handlers share no state; each repeats the same
' connect, fill, bind and show sequence, differing only in the filter query and in which report
' and viewer receive the data. Any failure along that path is shown as a message box, and no
' viewer is opened.
Imports System.Data.OleDb
Public Class frmReportsPurchaseReturn

    ''' <summary>
    ''' Shows every purchase return, unfiltered, in the all-returns report.
    ''' </summary>
    Private Sub btnSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSales.Click
        Try
            Dim mydata As OleDbDataAdapter
            Dim mydata2 As OleDbDataAdapter
            Dim myds As DataSet
            Dim StrConnection As String
            StrConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"

            ' The Using block disposes the connection even when a query or the report binding
            ' throws, before the Catch shows the message.
            Using myconn As New OleDbConnection(StrConnection)
            myconn.Open()

            Dim SQLQuery As String
            SQLQuery = "SELECT * FROM PurchaseReturn"
            mydata = New OleDbDataAdapter(SQLQuery, myconn)
            myds = New DataSet
            ' Fill on a connection that is already open leaves it open, so the second adapter
            ' below reuses the same connection.
            mydata.Fill(myds, "PurchaseReturn")

            SQLQuery = "SELECT * FROM StoreInfo where StoreName= ?"
            mydata2 = New OleDbDataAdapter(SQLQuery, myconn)
            ' OleDb parameters are positional: the name "?" is ignored and the value binds to the
            ' one placeholder. The store name is read from the quick-launch form's label, so the
            ' header row follows whatever company that form shows; if no StoreInfo row has that
            ' name, the table is empty.
            mydata2.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
            ' Both tables land in one DataSet under the names given to Fill, which is how the
            ' report receives them together.
            mydata2.Fill(myds, "StoreInfo")


            Dim MyReport As New rptPurchaseReturnAll
            MyReport.SetDataSource(myds)
            ' The viewer is the default instance of its form, so repeated searches reuse one
            ' window and replace its report source rather than opening new windows.
            frmReportsViewerPurchaseReturnAll.CrystalReportViewer1.ReportSource = MyReport
            frmReportsViewerPurchaseReturnAll.MdiParent = frmMain
            frmReportsViewerPurchaseReturnAll.Show()
            myconn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Limits the all-returns report to returns on the single date chosen in dtpdate.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Try
            Dim mydata As OleDbDataAdapter
            Dim mydata2 As OleDbDataAdapter
            Dim myds As DataSet
            Dim StrConnection As String
            StrConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"

            Using myconn As New OleDbConnection(StrConnection)
            myconn.Open()

            Dim SQLQuery As String
            SQLQuery = "SELECT * FROM PurchaseReturn where ReturnDate=?"
            mydata = New OleDbDataAdapter(SQLQuery, myconn)
            ' The picker's displayed text, not its Value, is sent, so the match relies on the
            ' provider converting that text to a date equal to the stored ReturnDate.
            mydata.SelectCommand.Parameters.AddWithValue("?", dtpdate.Text)
            myds = New DataSet
            mydata.Fill(myds, "PurchaseReturn")
            SQLQuery = "SELECT * FROM StoreInfo where StoreName= ?"
            mydata2 = New OleDbDataAdapter(SQLQuery, myconn)
            mydata2.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
            mydata2.Fill(myds, "StoreInfo")


            Dim MyReport As New rptPurchaseReturnAll
            MyReport.SetDataSource(myds)
            frmReportsViewerPurchaseReturnAll.CrystalReportViewer1.ReportSource = MyReport
            frmReportsViewerPurchaseReturnAll.MdiParent = frmMain
            frmReportsViewerPurchaseReturnAll.Show()
            myconn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Limits the all-returns report to returns dated from dtpFrom through dtpTo.
    ''' </summary>
    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Try
            Dim mydata As OleDbDataAdapter
            Dim mydata2 As OleDbDataAdapter
            Dim myds As DataSet
            Dim StrConnection As String
            StrConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"

            Using myconn As New OleDbConnection(StrConnection)
            myconn.Open()

            Dim SQLQuery As String
            SQLQuery = "SELECT * FROM PurchaseReturn where ReturnDate BETWEEN ? AND ?"
            mydata = New OleDbDataAdapter(SQLQuery, myconn)
            ' Values bind to the placeholders in the order they are added, so dtpFrom must be
            ' added before dtpTo. BETWEEN includes both ends, so a From and To on the same day
            ' returns that day's rows.
            mydata.SelectCommand.Parameters.AddWithValue("?", dtpFrom.Text)
            mydata.SelectCommand.Parameters.AddWithValue("?", dtpTo.Text)
            myds = New DataSet
            mydata.Fill(myds, "PurchaseReturn")
            SQLQuery = "SELECT * FROM StoreInfo where StoreName= ?"
            mydata2 = New OleDbDataAdapter(SQLQuery, myconn)
            mydata2.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
            mydata2.Fill(myds, "StoreInfo")


            Dim MyReport As New rptPurchaseReturnAll
            MyReport.SetDataSource(myds)
            frmReportsViewerPurchaseReturnAll.CrystalReportViewer1.ReportSource = MyReport
            frmReportsViewerPurchaseReturnAll.MdiParent = frmMain
            frmReportsViewerPurchaseReturnAll.Show()
            myconn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Filters returns by the start of the vendor name typed in txtCustomerName.
    ''' </summary>
    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        Try
            Dim mydata As OleDbDataAdapter
            Dim mydata2 As OleDbDataAdapter
            Dim myds As DataSet
            Dim StrConnection As String
            StrConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"

            Using myconn As New OleDbConnection(StrConnection)
            myconn.Open()

            Dim SQLQuery As String
            SQLQuery = "SELECT * FROM PurchaseReturn where VendorName LIKE ?"
            mydata = New OleDbDataAdapter(SQLQuery, myconn)
            ' Appending "%" makes a prefix match: typing "Ab" sends "Ab%", which matches any
            ' vendor name starting with Ab. An empty box sends only "%", which matches every
            ' non-null vendor name.
            mydata.SelectCommand.Parameters.AddWithValue("?", txtCustomerName.Text & "%")
            myds = New DataSet
            mydata.Fill(myds, "PurchaseReturn")
            SQLQuery = "SELECT * FROM StoreInfo where StoreName= ?"
            mydata2 = New OleDbDataAdapter(SQLQuery, myconn)
            mydata2.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
            mydata2.Fill(myds, "StoreInfo")


            Dim MyReport As New rptPurchaseReturnAll
            MyReport.SetDataSource(myds)
            frmReportsViewerPurchaseReturnAll.CrystalReportViewer1.ReportSource = MyReport
            frmReportsViewerPurchaseReturnAll.MdiParent = frmMain
            frmReportsViewerPurchaseReturnAll.Show()
            myconn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Enter in the vendor box runs the same prefix search as CloudStartMenuButton5, so a
    ''' change to one query should be mirrored in the other.
    ''' </summary>
    Private Sub txtCustomerName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCustomerName.KeyPress
        ' Asc of the carriage-return character is 13, the same value as Keys.Enter; any other key
        ' falls through without querying.
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                Dim mydata As OleDbDataAdapter
                Dim mydata2 As OleDbDataAdapter
                Dim myds As DataSet
                Dim StrConnection As String
                StrConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"

                Using myconn As New OleDbConnection(StrConnection)
                myconn.Open()

                Dim SQLQuery As String
                SQLQuery = "SELECT * FROM PurchaseReturn where VendorName LIKE ?"
                mydata = New OleDbDataAdapter(SQLQuery, myconn)
                mydata.SelectCommand.Parameters.AddWithValue("?", txtCustomerName.Text & "%")
                myds = New DataSet
                mydata.Fill(myds, "PurchaseReturn")
                SQLQuery = "SELECT * FROM StoreInfo where StoreName= ?"
                mydata2 = New OleDbDataAdapter(SQLQuery, myconn)
                mydata2.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
                mydata2.Fill(myds, "StoreInfo")


                Dim MyReport As New rptPurchaseReturnAll
                MyReport.SetDataSource(myds)
                frmReportsViewerPurchaseReturnAll.CrystalReportViewer1.ReportSource = MyReport
                frmReportsViewerPurchaseReturnAll.MdiParent = frmMain
                frmReportsViewerPurchaseReturnAll.Show()
                myconn.Close()
                End Using

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtCustomerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomerName.TextChanged

    End Sub

    ''' <summary>
    ''' Pressing Enter in the item box searches PurchaseReturnItem by medicine-name prefix, the same
    ''' query CloudStartMenuButton3 runs.
    ''' </summary>
    Private Sub txtItemName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemName.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                Dim mydata As OleDbDataAdapter
                Dim mydata2 As OleDbDataAdapter
                Dim myds As DataSet
                Dim StrConnection As String
                StrConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"

                Using myconn As New OleDbConnection(StrConnection)
                myconn.Open()

                Dim SQLQuery As String
                SQLQuery = "SELECT * FROM PurchaseReturnItem where MedicineName LIKE ?"
                mydata = New OleDbDataAdapter(SQLQuery, myconn)
                mydata.SelectCommand.Parameters.AddWithValue("?", txtItemName.Text & "%")
                myds = New DataSet
                ' The rows go into a PurchaseReturnItem table rather than PurchaseReturn, matching
                ' the by-item report bound below.
                mydata.Fill(myds, "PurchaseReturnItem")
                SQLQuery = "SELECT * FROM StoreInfo where StoreName= ?"
                mydata2 = New OleDbDataAdapter(SQLQuery, myconn)
                mydata2.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
                mydata2.Fill(myds, "StoreInfo")


                ' The by-item report and its own viewer form are used here, so item searches open
                ' a window separate from the one used by the return searches.
                Dim MyReport As New rptPurchaseReturnByItem
                MyReport.SetDataSource(myds)
                frmReportsViewerPurchaseReturnByItem.CrystalReportViewer1.ReportSource = MyReport
                frmReportsViewerPurchaseReturnByItem.MdiParent = frmMain
                frmReportsViewerPurchaseReturnByItem.Show()
                myconn.Close()
                End Using

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged

    End Sub

    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        ' The prompt names the user shown on the quick-launch form; the form closes only on Yes,
        ' and No leaves it open.
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Button counterpart of pressing Enter in txtItemName. An empty item box sends only "%" and so
    ''' lists every row with a non-null medicine name.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Try
            Dim mydata As OleDbDataAdapter
            Dim mydata2 As OleDbDataAdapter
            Dim myds As DataSet
            Dim StrConnection As String
            StrConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"

            Using myconn As New OleDbConnection(StrConnection)
            myconn.Open()

            Dim SQLQuery As String
            SQLQuery = "SELECT * FROM PurchaseReturnItem where MedicineName LIKE ?"
            mydata = New OleDbDataAdapter(SQLQuery, myconn)
            mydata.SelectCommand.Parameters.AddWithValue("?", txtItemName.Text & "%")
            myds = New DataSet
            mydata.Fill(myds, "PurchaseReturnItem")
            SQLQuery = "SELECT * FROM StoreInfo where StoreName= ?"
            mydata2 = New OleDbDataAdapter(SQLQuery, myconn)
            mydata2.SelectCommand.Parameters.AddWithValue("?", frmQuickLaunch.lblCompanyName.Text)
            mydata2.Fill(myds, "StoreInfo")


            Dim MyReport As New rptPurchaseReturnByItem
            MyReport.SetDataSource(myds)
            frmReportsViewerPurchaseReturnByItem.CrystalReportViewer1.ReportSource = MyReport
            frmReportsViewerPurchaseReturnByItem.MdiParent = frmMain
            frmReportsViewerPurchaseReturnByItem.Show()
            myconn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
