' Manages item type records in an Access database through a grid. Load fills the grid from a typed
' dataset, while searches by id or name and show-all rebind it to freshly queried tables, and
' delete removes the selected row and restores the bound view. Add and edit work by pre-filling
' separate add and edit forms and showing them modally. All ad-hoc queries share one connection
' field, which is opened on first need and closed only when the form closes. Deletion requires
' both Flag, which is set by clicking the grid, and a current row.
Imports System.Data.OleDb
Public Class frmItemTypes
    ''' <summary>
    ''' Shared by every handler below; the Jet provider resolves the database file from the
    ''' application's DataDirectory.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DATABASE_PASSWORD")
    ''' <summary>
    ''' Reused to hold the SQL text of whichever handler last ran.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Becomes True after the grid is clicked once; btnDelete_Click refuses to act until then.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then ' if the connection state is closed then open it
                conn.Open()
            End If
            str = "select * from ItemTypes" ' sql command line
            Dim da As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            ' With an empty table, numbering starts at 10001.
            If dt.Rows.Count = 0 Then
                frmItemTypesAdd.txtItemTypeId.Text = "10001"
                frmItemTypesAdd.ShowDialog()
            Else
                str = "select * from ItemTypes ORDER BY ItemTypesId DESC" 'sql command line
                Dim da1 As New OleDbDataAdapter(str, conn)
                Dim dt1 As New DataTable
                da1.Fill(dt1)
                ' The next id is the first column of the top row in descending id order, plus one;
                ' for example, a highest id of 10005 yields 10006 in the add form.
                frmItemTypesAdd.txtItemTypeId.Text = Val(dt1.Rows(0)(0) + 1)
                frmItemTypesAdd.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub frmItemTypes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Initial load goes through the designer table adapter into the typed dataset that backs
        ' the binding source.
        Me.ItemTypesTableAdapter.Fill(Me.PharmacyDataSet.ItemTypes)
    End Sub

    Private Sub frmItemTypes_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing here releases the connection that the handlers opened lazily and left open.
        conn.Close()
    End Sub

    Private Sub dgrdItemTypes_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItemTypes.CellContentClick

    End Sub

    Private Sub dgrdItemTypes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItemTypes.Click
        ' Marks that the user has picked something in the grid, which is a precondition for
        ' delete.
        Flag = True
    End Sub

    Private Sub dgrdItemTypes_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItemTypes.DoubleClick
        Dim row As Integer
        row = dgrdItemTypes.CurrentRow.Index
        ' Grid columns 0, 1 and 2 are copied as id, name and notes, so the grid's column order
        ' must match the edit form's fields.
        frmItemTypesEdit.txtItemTypeId.Text = Convert.ToString(dgrdItemTypes.Item(0, row).Value)
        frmItemTypesEdit.txtName.Text = Convert.ToString(dgrdItemTypes.Item(1, row).Value)
        frmItemTypesEdit.txtAdditionalNotes.Text = Convert.ToString(dgrdItemTypes.Item(2, row).Value)
        frmItemTypesEdit.ShowDialog()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim response As Integer
        ' The prompt addresses the user by the name shown on the quick launch form.
        response = MsgBox("" + frmQuickLaunch.lblFullName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo, "GarvoVia")
        If response = vbYes Then
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim row As Integer
            ' If there is no current row, -1 is used, so the check below falls through to the
            ' "select a record" message instead of indexing the grid.
            row = If(dgrdItemTypes.CurrentRow Is Nothing, -1, dgrdItemTypes.CurrentRow.Index)
            If Flag = True AndAlso row >= 0 Then
                Dim response As Integer
                response = MsgBox(frmMain.txtName.Text + ", Are You Sure To Delete Item Types " & dgrdItemTypes.Item(1, row).Value & " Record?", MsgBoxStyle.YesNo, "GarvoVia")
                If response = vbYes Then
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    str = "Delete from ItemTypes where ItemTypesId=?"
                    Dim cmd As New OleDbCommand(str, conn)
                    ' OleDb binds ? placeholders by position, so the parameter name is ignored and
                    ' only the order of additions matters.
                    cmd.Parameters.AddWithValue("@ItemTypesId", dgrdItemTypes.Item(0, row).Value)
                    cmd.ExecuteNonQuery()
                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information, "Telvonex Business Software")
                    ' Refilling the typed dataset and rebinding to the binding source restores the
                    ' full bound view, because a search or show-all may have replaced the grid's
                    ' source with a standalone table.
                    Me.ItemTypesTableAdapter.Fill(Me.PharmacyDataSet.ItemTypes)
                    dgrdItemTypes.DataSource = ItemTypesBindingSource
                Else
                    MsgBox("Delete Procedure Was Cancelled", MsgBoxStyle.Exclamation, "Telvonex Business Software")
                    Exit Sub
                End If
            Else
                MsgBox("Please Select A Record First", MsgBoxStyle.Critical, "No Record Selected")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtItemTypeId_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemTypeId.Click

    End Sub

    Private Sub txtItemTypeId_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemTypeId.KeyPress
        ' The search runs only on Enter, whose character code 13 equals Keys.Enter.
        If Asc(e.KeyChar) = Keys.Enter Then
            Try

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                Dim da As New OleDbDataAdapter("Select * from ItemTypes where ItemTypesId=?", conn)
                da.SelectCommand.Parameters.AddWithValue("@ItemTypesId", txtItemTypeId.Text)
                Dim ds As New DataSet
                da.Fill(ds, "ItemTypes")
                ' The result table replaces the grid's source, detaching it from the binding
                ' source until a delete rebinds it.
                dgrdItemTypes.DataSource = ds.Tables(0)
                ' Clearing the box leaves it ready for the next lookup.
                txtItemTypeId.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.Click

    End Sub

    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Name must match exactly; no wildcard matching is done.
                Dim da As New OleDbDataAdapter("Select * from ItemTypes where Name=?", conn)
                da.SelectCommand.Parameters.AddWithValue("@Name", txtName.Text)
                Dim ds As New DataSet
                da.Fill(ds, "ItemTypes")
                dgrdItemTypes.DataSource = ds.Tables(0)
                txtName.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Show-all queries the database directly into a new table rather than refilling the
            ' typed dataset.
            Dim da As New OleDbDataAdapter("Select * from ItemTypes", conn)
            Dim ds As New DataSet
            da.Fill(ds, "ItemTypes")
            dgrdItemTypes.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
