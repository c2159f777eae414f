Imports System.Data.OleDb
Imports System.Data.SqlClient
''' <summary>
''' Checks the program's licence activation against a local Access database and a remote SQL Server
''' database. On load it reads the first local Validation row into labels and counts the days left
''' in a 15-day window, ending the process once none remain. The validate button looks up the same
''' customer reference and activation key remotely. A missing or cancelled record ends the process;
''' otherwise both records are marked validated and the form switches to Panel3.
''' </summary>
Public Class frmValidate

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Local Access connection, opened in Load and reused by the validate handler for its local
    ''' updates.
    ''' </summary>
    Dim conn As OleDbConnection = _
New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
 & "|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;" _
 & "Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Remote connection used to look up and update the activation record matching the local
    ''' labels.
    ''' </summary>
    Dim conn1 As SqlConnection = New SqlConnection(My.Settings.ActivationConnectionString)
    ''' <summary>
    ''' SQL text shared by every query; each handler overwrites it before building its command.
    ''' </summary>
    Private str As String
    Dim Flag As Boolean


    Private Sub frmValidate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Panel1.Visible = True
        Panel2.Visible = False
        Panel3.Visible = False
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from Validation"
            Dim cmd As OleDbDataAdapter = New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            cmd.Fill(dt)

            ' Only the first row is used, with columns read by position. An empty table makes
            ' Rows(0) throw, which is reported by the Catch below.
            lblActivationId.Text = dt.Rows(0).Item(0)
            lblCustomerRef.Text = dt.Rows(0).Item(2)
            lblActivationKey.Text = dt.Rows(0).Item(3)
            lblValidationStatus.Text = dt.Rows(0).Item(4)


            ' Formatting today as yyyy/MM/dd and converting back drops the time of day, so Days
            ' counts whole days since the date in column 5. Example: a stored date 10 days ago
            ' gives 15 - 10 = 5 days left.
            Dim d1 As Date = Format(Now(), "yyyy/MM/dd")
            Dim d2 As Date = dt.Rows(0).Item(5)
            Dim ts As TimeSpan = d1.Subtract(d2)
            Dim x = ts.Days
            lblDaysLeft.Text = 15 - x
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Runs after the Try even when loading failed. Val reads the label's leading number, and
        ' zero or less ends the whole application.
        If Val(Me.lblDaysLeft.Text) <= 0 Then
            MsgBox("You Have Not Validated with Given Period, " & vbCr & "The Application Will Now Exit", MsgBoxStyle.Critical)
            End
        End If

    End Sub


    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDaysLeft.Click

    End Sub

    Private Sub btnValidate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValidate.Click
        Try
            Panel1.Visible = False
            Panel2.Visible = True
            Panel3.Visible = False

            ' The remote query passes the label values as parameters rather than splicing them
            ' into the SQL text.
            If conn1.State = ConnectionState.Closed Then
                conn1.Open()
            End If
            str = "Select * From Validation WHere CustomerRef=@CustomerRef And ActivationKey=@ActivationKey"

            Dim adp As SqlDataAdapter = New SqlDataAdapter(str, conn1)
            adp.SelectCommand.Parameters.AddWithValue("@CustomerRef", Me.lblCustomerRef.Text)
            adp.SelectCommand.Parameters.AddWithValue("@ActivationKey", Me.lblActivationKey.Text)
            Dim dt As New DataTable
            adp.Fill(dt)
            If dt.Rows.Count = 0 Then
                MsgBox("The Activation Key Related With Your Licesing Does Not Match In Our Database" & vbCr & "You Must Get Correct Activation Key." & vbCr & "The Application Will Now Exit !", MsgBoxStyle.Critical)
                End
            ElseIf dt.Rows(0).Item(6) = "Cancelled" Then
                MsgBox("The Activation Key Related With Your Licesing Has Been Deactivated" & vbCr & "You Must Contact Support Team at help@vendor.example." & vbCr & "The Application Will Now Exit !", MsgBoxStyle.Critical)
                str = "Update Validation Set Validation Status='Cancelled'"
                Dim cmd As OleDbCommand = New OleDbCommand(str, conn)
                cmd.ExecuteReader()
                End
            Else
                ' The local record is updated first, and its connection is closed before the
                ' remote record gets the matching update.
                str = "Update Validation Set Validation Status='Validated'"
                Dim cmd As OleDbCommand = New OleDbCommand(str, conn)
                cmd.ExecuteReader()
                conn.Close()
                If conn1.State = ConnectionState.Closed Then
                    conn1.Open()
                End If
                str = "Update Validation Set Validation Status='Validated' WHere CustomerRef=@CustomerRef And ActivationKey=@ActivationKey"
                Dim cmd1 As SqlCommand = New SqlCommand(str, conn1)
                cmd1.Parameters.AddWithValue("@CustomerRef", Me.lblCustomerRef.Text)
                cmd1.Parameters.AddWithValue("@ActivationKey", Me.lblActivationKey.Text)
                cmd1.ExecuteReader()
                Timer1.Stop()
                Panel1.Visible = False
                Panel2.Visible = False
                Panel3.Visible = True
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick adds 2, so from 0 the bar reaches exactly 100 after 50 ticks and the timer
        ' stops.
        ProgressBar1.Value = ProgressBar1.Value + 2
        If ProgressBar1.Value = 100 Then
            Timer1.Stop()
        End If
    End Sub

    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint

    End Sub
End Class
