Imports System.Data.OleDb
''' <summary>
''' Lists user accounts in a grid and lets the user filter, edit or delete them. The filter and
''' delete handlers share one connection, which is opened on first use and left open until the form
''' closes.
''' </summary>
Public Class frmUserAccount
    ''' <summary>
    ''' One connection serves the whole form. Each handler opens it only when it is closed, so it
    ''' stays open between queries.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    ''' <summary>
    ''' Set by a click on the grid and checked by the delete handler, so a delete goes ahead only
    ''' after the grid has been clicked at least once. Nothing shown sets it back to False.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub frmUserAccount_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fills the typed dataset through the table adapter, so the grid starts bound to the full
        ' table until a filter replaces its DataSource.
        Me.UserAccountTableAdapter.Fill(Me.PharmacyDataSet.UserAccount)

    End Sub

    Private Sub frmUserAccount_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the shared connection once the form is gone. Calling Close on a connection that
        ' is already closed does nothing.
        conn.Close()
    End Sub

    Private Sub btnAddNew_Click(sender As System.Object, e As System.EventArgs) Handles btnAddNew.Click
        ' ShowDialog blocks until the add form closes. The grid is not reloaded afterwards here.
        frmUserAdd.ShowDialog()
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' Only a Yes answer closes the form, and closing then raises FormClosed, which closes the
        ' connection.
        If MsgBox("" + frmQuickLaunch.lblFullName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If

    End Sub

    Private Sub txtUserName_Click(sender As System.Object, e As System.EventArgs) Handles txtUserName.Click

    End Sub

    Private Sub txtUserName_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtUserName.KeyPress
        ' Only the Enter key runs the search. Keys.Enter is 13, the carriage-return code that Asc
        ' returns for Enter.
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If conn.State = ConnectionState.Closed Then

                    conn.Open()

                End If
                ' OleDb placeholders are positional, so the single parameter added next fills the
                ' ?. The match is exact, so "adm" will not find "admin".
                Dim adapter As New OleDbDataAdapter("Select * from UserAccount where UserName=?", conn)
                adapter.SelectCommand.Parameters.AddWithValue("?", txtUserName.Text)
                Dim ds As New DataSet
                adapter.Fill(ds, "UserAccount")
                ' Binding the grid to a fresh table replaces its binding source until the delete
                ' handler restores it.
                dgrdUserAccount.DataSource = ds.Tables(0)
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
        End If
    End Sub

    Private Sub txtFirstName_Click(sender As System.Object, e As System.EventArgs) Handles txtFirstName.Click

    End Sub

    Private Sub txtFirstName_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtFirstName.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If conn.State = ConnectionState.Closed Then

                    conn.Open()

                End If
                Dim adapter As New OleDbDataAdapter("Select * from UserAccount where FirstName=?", conn)
                adapter.SelectCommand.Parameters.AddWithValue("?", txtFirstName.Text)
                Dim ds As New DataSet
                adapter.Fill(ds, "UserAccount")
                dgrdUserAccount.DataSource = ds.Tables(0)
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
        End If
    End Sub

    Private Sub txtLastName_Click(sender As System.Object, e As System.EventArgs) Handles txtLastName.Click

    End Sub

    Private Sub txtLastName_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtLastName.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If conn.State = ConnectionState.Closed Then

                    conn.Open()

                End If
                Dim adapter As New OleDbDataAdapter("Select * from UserAccount where LastName=?", conn)
                adapter.SelectCommand.Parameters.AddWithValue("?", txtLastName.Text)
                Dim ds As New DataSet
                adapter.Fill(ds, "UserAccount")
                dgrdUserAccount.DataSource = ds.Tables(0)
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
        End If
    End Sub

    Private Sub btnShowAll_Click(sender As System.Object, e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then

                conn.Open()

            End If
            ' Loads every row through the same DataSet path the filters use, without a WHERE
            ' clause.
            Dim adapter As New OleDbDataAdapter("Select * from UserAccount", conn)
            Dim ds As New DataSet
            adapter.Fill(ds, "UserAccount")
            dgrdUserAccount.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub dgrdUserAccount_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdUserAccount.CellContentClick

    End Sub

    Private Sub dgrdUserAccount_Click(sender As System.Object, e As System.EventArgs) Handles dgrdUserAccount.Click
        ' Marks that the grid has been clicked so btnDelete_Click will proceed.
        Flag = True

    End Sub

    Private Sub dgrdUserAccount_DoubleClick(sender As System.Object, e As System.EventArgs) Handles dgrdUserAccount.DoubleClick
        Dim num As Integer
        ' The assignments below read cells by column position. Column 0 is the user name, 1 and 2
        ' the first and last names, 3 the designation, 4 the gender, 5 the email and 6 the
        ' password.
        num = dgrdUserAccount.CurrentRow.Index
        frmUserEdit.txtUserName.Text = dgrdUserAccount.Item(0, num).Value
        frmUserEdit.txtFirstName.Text = dgrdUserAccount.Item(1, num).Value
        frmUserEdit.txtLastName.Text = dgrdUserAccount.Item(2, num).Value
        frmUserEdit.cboDesignation.Text = dgrdUserAccount.Item(3, num).Value
        frmUserEdit.cboGender.Text = dgrdUserAccount.Item(4, num).Value
        frmUserEdit.txtEmail.Text = dgrdUserAccount.Item(5, num).Value
        frmUserEdit.txtPassword.Text = dgrdUserAccount.Item(6, num).Value
        ' Column 6 also fills the confirmation box, so the edit form opens with both password
        ' fields matching.
        frmUserEdit.txtConfirmPassword.Text = dgrdUserAccount.Item(6, num).Value
        frmUserEdit.Text = "User Account " & dgrdUserAccount.Item(0, num).Value
        frmUserEdit.ShowDialog()
    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim num As Integer
            ' When there is no current row, num becomes -1, and the check below treats that as
            ' nothing selected.
            num = If(dgrdUserAccount.CurrentRow Is Nothing, -1, dgrdUserAccount.CurrentRow.Index)
            If Flag = True AndAlso num >= 0 Then


                If MsgBox(frmMain.txtName.Text + ", Are You Sure To Delete User Name " & dgrdUserAccount.Item(0, num).Value & " Record?", MsgBoxStyle.YesNo, "Telvonex Business Software") = MsgBoxResult.Yes Then


                    If conn.State = ConnectionState.Closed Then


                        conn.Open()


                    End If


                    str = "Delete from UserAccount where UserName=?"


                    Dim command As New OleDbCommand(str, conn)
                    ' Uses column 0 of the current row, the user name, as the key. Concatenating
                    ' it with "" turns the cell value into a string.
                    command.Parameters.AddWithValue("?", "" & dgrdUserAccount.Item(0, num).Value)


                    ' Deletes every row whose user name matches. The affected row count is not
                    ' checked.
                    command.ExecuteNonQuery()


                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information, "Telvonex Business Software")


                    ' Refills the typed table and rebinds the grid to the binding source, which
                    ' drops any active filter so the grid shows all remaining accounts.
                    Me.UserAccountTableAdapter.Fill(Me.PharmacyDataSet.UserAccount)
                    dgrdUserAccount.DataSource = UserAccountBindingSource


                Else


                    MsgBox("Delete Procedure Was Cancelled", MsgBoxStyle.Exclamation, "Telvonex Business Software")


                End If


            Else


                MsgBox("Please Select A Record First", MsgBoxStyle.Critical, "No Record Selected")


            End If


        Catch ex As System.Exception


            MsgBox(ex.Message)


        End Try
    End Sub
End Class
