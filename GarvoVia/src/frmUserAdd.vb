Imports System.Data.OleDb
''' <summary>
''' Creates a UserAccount row once the two password boxes agree, then reloads frmUserAccount's
''' UserAccount table and closes the form.
''' </summary>
Public Class frmUserAdd
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    Sub clearAllFields()
        On Error Resume Next
        Dim o As Object
        For Each o In Me.Controls
            ' Clears TextBoxes and ComboBoxes that are direct children of the form, so Designation
            ' and Gender reset too; a failing assignment is skipped.
            If TypeOf o Is TextBox Or TypeOf o Is ComboBox Then
                o.Text = ""
            End If
        Next
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' Checked before the prompt and before any database work: a mismatch exits with the
            ' form still open and nothing written, while two empty boxes count as a match.
            If txtPassword.Text <> txtConfirmPassword.Text Then
                MsgBox("Password And Confirm Password Do Not Match!", MsgBoxStyle.Critical, "GarvoVia")
                Exit Sub
            End If
            If MsgBox(frmQuickLaunch.lblFullName.Text + ", Are You Sure To Save The Record", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Seven positional values fill the table's columns in their defined order, so the
                ' table must have exactly seven columns and the parameters must keep the order
                ' UserName, FirstName, LastName, Designation, Gender, Email, Password.
                str = "Insert into UserAccount values(?,?,?,?,?,?,?)"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@UserName", txtUserName.Text)
                cmd.Parameters.AddWithValue("@FirstName", txtFirstName.Text)
                cmd.Parameters.AddWithValue("@LastName", txtLastName.Text)
                ' A ComboBox's Text is the selected item's text, or typed text when its style
                ' allows typing.
                cmd.Parameters.AddWithValue("@Designation", cboDesignation.Text)
                cmd.Parameters.AddWithValue("@Gender", cboGender.Text)
                cmd.Parameters.AddWithValue("@Email", txtEmail.Text)
                ' txtConfirmPassword is used only in the comparison above and is never stored.
                cmd.Parameters.AddWithValue("@Password", txtPassword.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Records Added Successfully", MsgBoxStyle.Information, "GarvoVia")
                frmUserAccount.UserAccountTableAdapter.Fill(frmUserAccount.PharmacyDataSet.UserAccount)
                clearAllFields()
                Me.Close()
            Else
                ' A No answer still clears and closes the form, so the entered details are lost.
                MsgBox("Process Was Cancelled!!", MsgBoxStyle.Exclamation, "GarvoVia")
                clearAllFields()
                Me.Close()
            End If
        Catch ex As Exception
            ' Any failure, such as Jet rejecting the row, is shown here and the form stays open
            ' for correction.
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "GarvoVia")
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MsgBox("" + frmQuickLaunch.lblFullName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub frmUserAdd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        conn.Close()
    End Sub
End Class
