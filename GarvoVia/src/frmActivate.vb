Imports System.Data.oledb
Imports System.Data.SqlClient
''' <summary>
''' This form takes a key typed into four boxes, registers it through SL, then checks the key
''' against the server's Validation table. A Pending key is marked Validated; a missing or Cancelled
''' key is unregistered again.
''' </summary>
Public Class frmActivate
    ''' <summary>
    ''' The server connection is opened on demand in the Pending path and closed after its update.
    ''' </summary>
    Dim conn1 As New SqlConnection(My.Settings.ActivationConnectionString)
    Dim conn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>")
    Dim str As String
    Dim Flag As Boolean
    Private Sub frmActivate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This reference is the value the server row must match, together with the key.
        lblCustRef.Text = SL.[Reference]
    End Sub

    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        ' The four boxes are joined with no separator. With five characters in each box, the key
        ' passed to Register is 20 characters long.
        If SL.Register(txtSK1.Text & txtSK2.Text & txtSK3.Text & txtSK4.Text) Then
            MsgBox("Software successfully Registered Thank You! " & vbCr & "The Application Will Now Validate", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Nothing)
            Try


                If conn1.State = ConnectionState.Closed Then conn1.Open()
                ' A row must match both the reference and the key that SL now holds.
                str = "Select * From Validation Where CustomerRef=@CustomerRef And ActivationKey=@ActivationKey"
                Dim dp As New SqlDataAdapter(str, conn1)
                dp.SelectCommand.Parameters.AddWithValue("@CustomerRef", SL.Reference)
                dp.SelectCommand.Parameters.AddWithValue("@ActivationKey", SL.SerialKey)
                Dim dt As New DataTable
                dp.Fill(dt)
                ' When no row matches, the registration just made is undone and End stops the
                ' process at once, before any line after the Try block.
                If dt.Rows.Count = 0 Then
                    MsgBox("The Activation Key Related With Your Licesing Does Not Match In Our Database" & vbCr & "You Must Get Correct Activation Key." & vbCr & "The Application Will Now Exit !", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Nothing)
                    SL.CancelRegistration()
                    End
                Else
                    ' Only the first matching row is checked, and its status is read by position
                    ' from the seventh column (index 6).
                    If dt.Rows(0)(6) = "Cancelled" Then
                        MsgBox("The Activation Key Related With Your Licesing Has Been Deactivated" & vbCr & "You Must Contact Support Team at help@vendor.example." & vbCr & "The Application Will Now Exit !", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Nothing)
                        SL.CancelRegistration()
                        End
                    ElseIf dt.Rows(0)(6) = "Pending" Then
                        If conn1.State = ConnectionState.Closed Then conn1.Open()
                        ' Both conditions repeat the select, so only the row that was checked gets
                        ' its status changed.
                        str = "Update Validation Set Status='Validated',ValidationDate=@ValidationDate Where CustomerRef=@CustomerRef And ActivationKey=@ActivationKey"
                        Dim cmd As New SqlCommand(str, conn1)
                        ' The date is sent as text in the "yyyy/MM/dd" pattern.
                        cmd.Parameters.AddWithValue("@ValidationDate", Format(Now(), "yyyy/MM/dd"))
                        cmd.Parameters.AddWithValue("@CustomerRef", SL.Reference)
                        cmd.Parameters.AddWithValue("@ActivationKey", SL.SerialKey)
                        cmd.ExecuteReader()
                        conn1.Close()
                        MsgBox("Software successfully Validated. Thank You! " & vbCr & "The Application Will Now Restart", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Nothing)
                        Application.Restart()
                    End If
                End If
            Catch ex As Exception
                ' Every exception raised during the check lands here, whatever its cause.
                ' Registration is cancelled and the process ends, so a failed check does not leave
                ' the key registered.
                MsgBox("You Must Connect With Internet For Validation.. Please Connect to Internet to Complete Validation Process.. COnnect with Internet & Start Activation Process Again", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Nothing)
                SL.CancelRegistration()
                End
            End Try
            ' This is reached when the status check does not end the process, for example when the
            ' matching row has a status other than Cancelled or Pending.
            frmLicenseInfo.Label1.Text = "Software registered." & vbCrLf & "Your Serial Key is:  " & SL.SerialKey
            frmLicenseInfo.Button1.Text = "Cancel Registration"
            frmLicenseInfo.Button1.Visible = False
        Else
            MsgBox("There was an error registering your software" & vbCrLf & "Make sure you have quoted the correct reference to" & vbCrLf & "the program's vendor and obtained the correct Serial Key.")
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all four boxes. Because KeyUp fires after the text has changed, Length
    ''' already includes the key just typed. Reaching five characters moves focus forward, and an
    ''' emptied box moves focus back one box; txtSK1 has no backward step.
    ''' </summary>
    Private Sub txtSK1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSK4.KeyUp, txtSK3.KeyUp, txtSK2.KeyUp, txtSK1.KeyUp
        Dim tb As TextBox = DirectCast(sender, TextBox)
        If tb.Text.Length = 5 Then
            Select Case True
                Case sender.Equals(txtSK1)
                    e.Handled = True
                    txtSK2.Focus()

                Case sender.Equals(txtSK2)
                    e.Handled = True
                    txtSK3.Focus()

                Case sender.Equals(txtSK3)
                    e.Handled = True
                    txtSK4.Focus()

                Case sender.Equals(txtSK4)
                    e.Handled = True
                    btnRegister.Focus()

            End Select
        ElseIf tb.Text.Length = 0 Then
            Select Case True
                Case sender.Equals(txtSK4)
                    e.Handled = True
                    txtSK3.Focus()

                Case sender.Equals(txtSK3)
                    e.Handled = True
                    txtSK2.Focus()

                Case sender.Equals(txtSK2)
                    e.Handled = True
                    txtSK1.Focus()

            End Select
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

    End Sub
End Class
