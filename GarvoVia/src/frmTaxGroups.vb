' Lists the tax groups in a grid and lets the user add, edit or delete them. Add reads the
' TaxGroup table to suggest the next TaxId before opening the add dialog. A double-click copies
' the current row into the edit dialog. Delete runs a parameterized query and then reloads the
' grid. The add and delete handlers share one connection field, opening it if it is closed and
' always closing it in Finally.
Imports System.Data.OleDb

Public Class frmTaxGroups
    ''' <summary>
    ''' Shared by the add and delete handlers, so each must leave it closed afterwards.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String

    Private Sub frmTaxGroups_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TaxGroupTableAdapter.Fill(Me.PharmacyDataSet.TaxGroup)

    End Sub
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click

        Try
            ' Opened only when closed, so a repeated click does not fail on an already open
            ' connection.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "select * from TaxGroup"
            Dim da As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            ' An empty table has no row to read below, so numbering starts at 10001.
            If dt.Rows.Count = 0 Then
                frmTaxGroupsAdd.txtTaxId.Text = "10001"
                frmTaxGroupsAdd.ShowDialog()
            Else
                str = "select * from TaxGroup ORDER BY TaxId DESC"
                Dim d2 As New OleDbDataAdapter(str, conn)
                Dim dt2 As New DataTable
                d2.Fill(dt2)
                ' The descending sort puts the highest TaxId first, so a top row of 10005 gives
                ' 10006 in the add dialog.
                frmTaxGroupsAdd.txtTaxId.Text = Val(dt2.Rows(0).Item(0) + 1)
                frmTaxGroupsAdd.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Close()
        End If
    End Sub

    Private Sub dgrdTaxGroups_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdTaxGroups.CellContentClick

    End Sub
    ''' <summary>
    ''' Set by any single click on the grid; delete refuses to run until this is True.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub dgrdTaxGroups_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdTaxGroups.Click
        Flag = True
    End Sub

    ''' <summary>
    ''' The grid's columns 0 to 3 are read in order as id, name, rate and notes.
    ''' </summary>
    Private Sub dgrdTaxGroups_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdTaxGroups.DoubleClick
        If dgrdTaxGroups.CurrentRow Is Nothing Then
            Exit Sub
        End If
        Dim SeltdRowIndx As Integer = dgrdTaxGroups.CurrentRow.Index
        frmTaxGroupsEdit.txtTaxId.Text = Convert.ToString(dgrdTaxGroups.Item(0, SeltdRowIndx).Value)
        frmTaxGroupsEdit.txtName.Text = Convert.ToString(dgrdTaxGroups.Item(1, SeltdRowIndx).Value)
        frmTaxGroupsEdit.txtRate.Text = Convert.ToString(dgrdTaxGroups.Item(2, SeltdRowIndx).Value)
        frmTaxGroupsEdit.txtAdditionalNotes.Text = Convert.ToString(dgrdTaxGroups.Item(3, SeltdRowIndx).Value)
        frmTaxGroupsEdit.ShowDialog()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' -1 stands for no current row, which fails the check below.
            Dim SeltdRowIndx As Integer = If(dgrdTaxGroups.CurrentRow Is Nothing, -1, dgrdTaxGroups.CurrentRow.Index)
            If Flag = True AndAlso SeltdRowIndx >= 0 Then
                ' Column 1, the name, is shown so the user can confirm which record goes.
                If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are You Sure To Delete " & dgrdTaxGroups.Item(1, SeltdRowIndx).Value & " Record?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    str = "Delete from TaxGroup where TaxId=?"
                    Dim cmd As New OleDbCommand(str, conn)
                    ' OleDb binds parameters by position to the ?, so the name given here is not
                    ' used for matching.
                    cmd.Parameters.AddWithValue("@TaxId", "" & dgrdTaxGroups.Item(0, SeltdRowIndx).Value)
                    cmd.ExecuteNonQuery()
                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information, "GarvoVia")
                    ' Reloads the dataset so the deleted row leaves the grid.
                    Me.TaxGroupTableAdapter.Fill(Me.PharmacyDataSet.TaxGroup)
                Else
                    MsgBox("Delete Procedure Was Cancelled", MsgBoxStyle.Exclamation, "GarvoVia")
                End If
            Else
                MsgBox("Please Select A Record First", MsgBoxStyle.Critical, "No Record Selected")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub
End Class
