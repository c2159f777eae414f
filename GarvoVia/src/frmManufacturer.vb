Imports System.Data.OleDb
Public Class frmManufacturer
    ''' <summary>
    ''' One connection shared by every handler; each handler opens it only if it is closed.
    ''' </summary>
    Dim conn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    ''' <summary>
    ''' Set True only by a click on the grid and never set back, so after any grid click the delete
    ''' check passes whenever a row is current.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            ' The connection is a shared field and is only opened when closed;
            ' opening it again would throw.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' This first query only tests whether the table has any rows.
            str = "select * from Manufacturer"
            Dim cmd As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            cmd.Fill(dt)
            If dt.Rows.Count = 0 Then
                ' An empty table has no highest id, so numbering starts at 10001.
                frmManufacturerAdd.txtCustomerNo.Text = "10001"
                frmManufacturerAdd.ShowDialog()

            Else
                str = "select * from Manufacturer ORDER BY ManufacturerId DESC"
                Dim cmd1 As New OleDbDataAdapter(str, conn)
                Dim dt1 As New DataTable
                cmd1.Fill(dt1)
                ' The DESC order puts the highest ManufacturerId in row 0, column 0, so the new id
                ' is one past it; 10050 gives 10051.
                frmManufacturerAdd.txtCustomerNo.Text = Val(dt1.Rows(0).Item(0) + 1)
                frmManufacturerAdd.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        Finally
            ' Finally runs after ShowDialog returns, so the connection stays open while the add
            ' dialog is shown and is closed on both success and error.
            conn.Close()
        End Try

    End Sub

    Private Sub frmManufacturer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the typed dataset table that the grid shows through ManufacturerBindingSource.
        Me.ManufacturerTableAdapter.Fill(Me.PharmacyDataSet.Manufacturer)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The prompt starts with the name shown on frmQuickLaunch, so that form's label must exist
        ' when this runs.
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            Dim row As Integer

            ' With no rows, CurrentRow is Nothing and the Catch ends the handler without a
            ' message.
            row = dgrdItems.CurrentRow.Index
            ' Columns 0, 1 and 2 are id, name and city, in the order the grid defines them.
            frmManufacturerEdit.txtCustomerNo.Text = dgrdItems.Item(0, row).Value
            ' Convert.ToString turns a DBNull cell into an empty string instead of throwing.
            frmManufacturerEdit.txtName.Text = Convert.ToString(dgrdItems.Item(1, row).Value)
            frmManufacturerEdit.txtCity.Text = Convert.ToString(dgrdItems.Item(2, row).Value)
            frmManufacturerEdit.ShowDialog()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' -1 marks "no current row" so the check below can reject it before the grid is
            ' indexed.
            Dim row As Integer = If(dgrdItems.CurrentRow Is Nothing, -1, dgrdItems.CurrentRow.Index)
            ' Deleting needs both an earlier click on the grid and a current row; otherwise the
            ' user is asked to select a record.
            If Flag = True AndAlso row >= 0 Then
                If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Delete " & dgrdItems.Item(1, row).Value & " Record?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    str = "Delete from Manufacturer where ManufacturerId=?"
                    Dim cmd As New OleDbCommand(str, conn)
                    ' OleDb binds parameters by position, not by name, so this value fills the
                    ' single ? in the DELETE.
                    cmd.Parameters.AddWithValue("?", dgrdItems.Item(0, row).Value)
                    cmd.ExecuteNonQuery()
                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information, "GarvoVia")
                    ' Reloads the table so the deleted row disappears from the grid.
                    Me.ManufacturerTableAdapter.Fill(Me.PharmacyDataSet.Manufacturer)
                    ' A search may have pointed the grid at its own result table, so the grid is
                    ' bound to the binding source again.
                    dgrdItems.DataSource = ManufacturerBindingSource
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

    ''' <summary>
    ''' Shows the rows the query finds for the search box's text, then empties the box.
    ''' </summary>
    Private Sub Search(ByVal sql As String, ByVal box As ToolStripTextBox)
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim da As New OleDbDataAdapter(sql, conn)
            ' The box text is the only parameter and fills the single ? of whichever query the
            ' caller passed.
            da.SelectCommand.Parameters.AddWithValue("?", box.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Manufacturer")
            ' The grid now shows a standalone result table, detached from
            ' ManufacturerBindingSource until Show All or a delete binds it again.
            dgrdItems.DataSource = ds.Tables(0)
            ' The box is emptied only after the query succeeds; on an error it keeps its text.
            box.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        ' Asc of the Enter key is 13, which equals Keys.Enter, so only Enter starts the id search.
        If Asc(e.KeyChar) = Keys.Enter Then Search("Select * from Manufacturer where ManufacturerId=?", txtItemNo)
    End Sub

    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        ' Exact match on the name; the whole text must equal the stored value.
        If Asc(e.KeyChar) = Keys.Enter Then Search("Select * from Manufacturer where ManufacturerName=?", txtName)
    End Sub

    Private Sub txtCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCity.KeyPress
        ' Exact match on the city, in the same way as the name search.
        If Asc(e.KeyChar) = Keys.Enter Then Search("Select * from Manufacturer where ManufacturerCity=?", txtCity)
    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        ' Reloads every manufacturer from the database, dropping any search filter.
        Me.ManufacturerTableAdapter.Fill(Me.PharmacyDataSet.Manufacturer)
        dgrdItems.DataSource = ManufacturerBindingSource
    End Sub
End Class
