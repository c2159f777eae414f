Imports System.Data.OleDb
Imports CloudToolkitN6

Public Class frmReportsProfitLoss

    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>")
    Dim str As String
    Dim Flag As Boolean

    ''' <summary>
    ''' Fills the totals in a fixed order: sales, purchase, tax, additional tax, then stock. The
    ''' first exception skips every later query, and the Catch reports the error, so those boxes
    ''' keep their earlier text.
    ''' </summary>
    Private Sub btnSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSales.Click
        Try
            ' Opened here and closed in Finally, so one connection serves all five Fills and is
            ' released after the click.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            str = "Select SUM (TotalAmount) as 'Sum' from Sales"
            Dim daSales As New OleDbDataAdapter(str, conn)
            Dim dtSales As New DataTable
            daSales.Fill(dtSales)
            ' SUM over a table with no rows returns Null, which is shown as empty text.
            txtTotalSales.Text = dtSales.Rows(0).Item(0).ToString()

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            str = "Select SUM(TotalAmount) as 'Sum' from Purchase"
            Dim daPurchase As New OleDbDataAdapter(str, conn)
            Dim dtPurchase As New DataTable
            daPurchase.Fill(dtPurchase)
            txtTotalPurchase.Text = dtPurchase.Rows(0).Item(0).ToString()

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            str = "Select SUM(Tax) as 'Sum' from Sales"
            Dim daTax As New OleDbDataAdapter(str, conn)
            Dim dtTax As New DataTable
            daTax.Fill(dtTax)
            txtTaxPayable.Text = dtTax.Rows(0).Item(0).ToString()

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            str = "Select SUM(AdditionalTax) as 'Sum' from Sales"
            Dim daAdditionalTax As New OleDbDataAdapter(str, conn)
            Dim dtAdditionalTax As New DataTable
            daAdditionalTax.Fill(dtAdditionalTax)
            txtAdditionalTaxPayable.Text = dtAdditionalTax.Rows(0).Item(0).ToString()

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            str = "Select SUM(StockValue) as 'Sum' from Items"
            Dim daStock As New OleDbDataAdapter(str, conn)
            Dim dtStock As New DataTable
            daStock.Fill(dtStock)
            txtTotalStock.Text = dtStock.Rows(0).Item(0).ToString()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            conn.Close()
        End Try

    End Sub

    Private Sub CloudStartMenuButton7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloudStartMenuButton7.Click
        ' Reads the name from frmQuickLaunch's default instance. Answering No leaves the form
        ' open.
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.ApplicationModal, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub

End Class
