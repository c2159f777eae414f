Imports System.Data.OleDb
''' <summary>
''' Updates the UserAccount row named by txtUserName once the password boxes agree, reloads
''' frmUserAccount's table and closes the form.
''' </summary>
Public Class frmUserEdit
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The match check runs before the confirmation prompt, so a mismatch never opens the
            ' connection and leaves the form as it is.
            If txtPassword.Text <> txtConfirmPassword.Text Then
                MsgBox("Password And Confirm Password Do Not Match!", MsgBoxStyle.Critical, "GarvoVia")
                Exit Sub
            End If
            If MsgBox(frmQuickLaunch.lblFullName.Text + " Are You Sure To Save The Record", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' UserName is the WHERE key and is not in the SET list, so a user's name can't be
                ' changed here; a name that matches no row updates nothing and raises no error.
                str = "Update UserAccount set FirstName=?,LastName=?,Designation=?,Gender=?,Email=?,Password=? where UserName=?"
                Dim cmd As New OleDbCommand(str, conn)
                ' The seven parameters bind to the ? markers by position: the six SET values in
                ' SQL order, then UserName for the WHERE clause.
                cmd.Parameters.AddWithValue("@FirstName", txtFirstName.Text)
                cmd.Parameters.AddWithValue("@LastName", txtLastName.Text)
                cmd.Parameters.AddWithValue("@Designation", cboDesignation.Text)
                cmd.Parameters.AddWithValue("@Gender", cboGender.Text)
                cmd.Parameters.AddWithValue("@Email", txtEmail.Text)
                ' The Password column is overwritten on every save with whatever txtPassword
                ' holds, including an empty value when both boxes are empty.
                cmd.Parameters.AddWithValue("@Password", txtPassword.Text)
                cmd.Parameters.AddWithValue("@UserName", txtUserName.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Records Updated Successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "GarvoVia")
                frmUserAccount.UserAccountTableAdapter.Fill(frmUserAccount.PharmacyDataSet.UserAccount)
                Me.Close()
            Else
                ' No writes nothing but still closes the form.
                MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "No Modifications!")
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "GarvoVia")
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MsgBox("" + frmQuickLaunch.lblFullName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Called on every closing path; when Save never opened the connection, Close does nothing.
    ''' </summary>
    Private Sub frmUserEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        conn.Close()
    End Sub
End Class
