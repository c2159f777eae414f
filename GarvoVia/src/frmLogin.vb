' Checks the typed user name and password against the UserAccount table in a Jet database. On a
' match, it puts the user's name into frmMain and switches to that form. All handlers share one
' connection field: the login click opens it and closing the form closes it.
Imports System.Data.OleDb
Public Class frmLogin
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")

    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' A user name and password that match a UserAccount row open frmMain; the login form only
    ''' hides, since frmQuickLaunch reads the user name from it.
    ''' </summary>
    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        Try
            ' The connection opens only if it is closed, so repeated login attempts reuse it.
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Jet parameters are matched by position, not by the "?" names, so the user name must
            ' be added before the password.
            Dim da As New OleDbDataAdapter("Select * from UserAccount where UserName=? and Password=?", conn)
            da.SelectCommand.Parameters.AddWithValue("?", txtUserName.Text)
            da.SelectCommand.Parameters.AddWithValue("?", txtPassword.Text)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then
                lblError.Text = "Invalid User Name or Password."
            Else
                lblError.Text = ""
                ' With Select *, items 1 and 2 are the table's second and third columns, so
                ' changing the column order changes the displayed name.
                frmMain.txtName.Text = dt.Rows(0).Item(1) & " " & dt.Rows(0).Item(2)
                Me.Hide()
                frmMain.Show()
            End If
        Catch ex As Exception
            ' Any failure, such as a missing database file, shows a message and leaves the form
            ' open.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Closing raises FormClosed, which releases the shared connection.
        Me.Close()
    End Sub

    Private Sub frmLogin_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        conn.Close()
    End Sub
End Class
