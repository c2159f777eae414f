' Lists damage-stock adjustments in a grid and drives adding, editing, deleting and printing them.
' The add and delete handlers open the form-level connection when it is closed, and it is closed
' only when the form closes; the two print handlers open their own local connections instead.
' Clicking the grid sets Flag, which delete and print-selected require before they act. New and
' changed records are entered in frmDamageStockAdd and frmDamageStockEdit, which this form
' prefills and then shows modally.
Imports System.Data.OleDb
Public Class frmDamageStock
    ''' <summary>
    ''' Shared connection used by btnAddNew_Click and btnDelete_Click, each of which opens it only
    ''' if it is closed.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    ''' <summary>
    ''' Set True by a grid click and never set back to False in this form, so after the first click
    ''' it stays True while the form is open.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmDamageStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the bound dataset that feeds the grid; btnDelete_Click calls this again to refresh
        ' after a delete.
        Me.DamageStockTableAdapter.Fill(Me.PharmacyDataSet1.DamageStock)

    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click

        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' This first read only tells whether the table is empty; its rows are not otherwise
            ' used.
            str = "select * from DamageStock"
            Dim da As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then
                ' An empty table starts the numbering at 10001.
                frmDamageStockAdd.txtAdjustmentId.Text = "10001"
                frmDamageStockAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                frmDamageStockAdd.txtEnteredBy.Text = frmQuickLaunch.lblFullName.Text
                frmDamageStockAdd.txtDescription.Select()
                frmDamageStockAdd.ShowDialog()
            Else
                ' Sorting descending puts the highest AdjustmentId in row 0.
                str = "select * from DamageStock ORDER BY AdjustmentId DESC"
                Dim da1 As New OleDbDataAdapter(str, conn)
                Dim dt1 As New DataTable
                da1.Fill(dt1)
                ' Column 0 of the top row is taken as the last id and one is added, so a highest
                ' id of 10007 prefills 10008.
                frmDamageStockAdd.txtAdjustmentId.Text = Val(dt1.Rows(0)(0) + 1)
                frmDamageStockAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                frmDamageStockAdd.txtEnteredBy.Text = frmQuickLaunch.lblFullName.Text
                frmDamageStockAdd.txtDescription.Select()
                frmDamageStockAdd.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Answering No leaves the form open.
        If MsgBox("" + frmQuickLaunch.lblFullName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        ' Records that the user has picked a row; delete and print-selected check this.
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' With no current row this throws, the Catch shows the error message, and the edit form
            ' does not open.
            Dim i As Integer = dgrdItems.CurrentRow.Index
            ' Grid columns 0 to 3 are copied in order into the edit form's id, date, description
            ' and entered-by boxes.
            frmDamageStockEdit.txtAdjustmentId.Text = dgrdItems.Item(0, i).Value
            frmDamageStockEdit.txtDate.Text = dgrdItems.Item(1, i).Value
            frmDamageStockEdit.txtDescription.Text = dgrdItems.Item(2, i).Value
            frmDamageStockEdit.txtEnteredBy.Text = dgrdItems.Item(3, i).Value
            frmDamageStockEdit.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' With no current row, -1 makes the check below fail, and the "select a record"
            ' message is shown instead of an exception.
            Dim i As Integer = If(dgrdItems.CurrentRow Is Nothing, -1, dgrdItems.CurrentRow.Index)
            If Flag = True AndAlso i >= 0 Then
                If MsgBox(frmQuickLaunch.lblFullName.Text &
                   ", Are You Sure To Delete " &
                   dgrdItems.Item(2, i).Value & " Record?. " & vbCr &
                   " You Will Not Be Able To Restore It Once The Record is Deleted.", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    ' OleDb binds "?" placeholders by position, so the parameter name given below
                    ' is only a label.
                    str = "Delete from DamageStock where AdjustmentId=?"
                    Dim cmd As New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("@AdjustmentId", Convert.ToString(dgrdItems.Item(0, i).Value))
                    cmd.ExecuteNonQuery()
                    ' The header row is deleted first and its item rows, matched on
                    ' ItemAdjustmentId, second; the two commands run separately, so if this one
                    ' fails the header is already gone.
                    str = "Delete from DamageStockItem where ItemAdjustmentId=?"
                    Dim cmd1 As New OleDbCommand(str, conn)
                    cmd1.Parameters.AddWithValue("@ItemAdjustmentId", Convert.ToString(dgrdItems.Item(0, i).Value))
                    cmd1.ExecuteNonQuery()
                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information, "GarvoVia")
                    ' Re-reads the table so the deleted row leaves the grid.
                    Me.DamageStockTableAdapter.Fill(Me.PharmacyDataSet1.DamageStock)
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
            Dim myConnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|" & "\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            ' This local connection shadows the form-level one, which is left untouched.
            Dim conn As New System.Data.OleDb.OleDbConnection(myConnString)
            conn.Open()
            Dim strSQL As String = "SELECT * FROM DamageStock"
            Dim myCommand As New OleDbDataAdapter(strSQL, conn)
            Dim myDataSet As New DataSet()
            ' Each query fills a named table in one DataSet, and that whole DataSet is handed to
            ' the report.
            myCommand.Fill(myDataSet, "DamageStock")
            strSQL = "SELECT * FROM StoreInfo where StoreName= ?"
            myCommand = New OleDbDataAdapter(strSQL, conn)
            ' The store header row is chosen by the company name shown on frmQuickLaunch.
            myCommand.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            myCommand.Fill(myDataSet, "StoreInfo")
            Dim report As New rptDamageStockAll()
            report.SetDataSource(myDataSet)
            frmReportsViewerDamageStockAll.CrystalReportViewer1.ReportSource = report
            ' Shown as a non-modal MDI child of frmMain, so this handler returns while the report
            ' is still open.
            frmReportsViewerDamageStockAll.MdiParent = frmMain
            frmReportsViewerDamageStockAll.Show()
            ' If an earlier step throws, control jumps to the Catch and this local connection is
            ' not closed.
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            If Flag = True Then
                ' Flag can be True while no row is current; the resulting exception is caught and
                ' its message shown.
                Dim i As Integer = dgrdItems.CurrentRow.Index
                Dim myConnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|" & "\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
                Dim conn As New System.Data.OleDb.OleDbConnection(myConnString)
                conn.Open()
                Dim strSQL As String = "SELECT * FROM DamageStock where AdjustmentId=?"
                Dim myCommand As New OleDbDataAdapter(strSQL, conn)
                ' All three queries are keyed from the same grid row, column 0 for the adjustment
                ' and its items.
                myCommand.SelectCommand.Parameters.AddWithValue("@AdjustmentId", Convert.ToString(dgrdItems.Item(0, i).Value))
                Dim myDataSet As New DataSet()
                myCommand.Fill(myDataSet, "DamageStock")
                strSQL = "SELECT * FROM DamageStockItem where ItemAdjustmentId=?"
                Dim StoreCommand As New OleDbDataAdapter(strSQL, conn)
                StoreCommand.SelectCommand.Parameters.AddWithValue("@ItemAdjustmentId", Convert.ToString(dgrdItems.Item(0, i).Value))
                ' Item rows for the chosen adjustment go into a third table of the same DataSet.
                StoreCommand.Fill(myDataSet, "DamageStockItem")
                strSQL = "SELECT * FROM StoreInfo where StoreName= ?"
                myCommand = New OleDbDataAdapter(strSQL, conn)
                myCommand.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                myCommand.Fill(myDataSet, "StoreInfo")
                ' Print-selected uses rptDamageStock with header, items and store info, while
                ' print-all uses rptDamageStockAll without item rows.
                Dim report As New rptDamageStock()
                report.SetDataSource(myDataSet)
                frmReportsViewerDamageStock.CrystalReportViewer1.ReportSource = report
                frmReportsViewerDamageStock.MdiParent = frmMain
                frmReportsViewerDamageStock.Show()
                conn.Close()
            Else
                MsgBox("No Records Selected!", MsgBoxStyle.Critical, "Error!")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmDamageStock_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the shared connection opened by add or delete; closing an already-closed
        ' OleDbConnection does not throw.
        conn.Close()
    End Sub
End Class
