' Fills a dashboard form from an Access database. On load it shows the activation state, looks up
' the logged-in user in UserAccount by the name typed on frmLogin, shows the date and login time,
' and copies StoreInfo fields to labels and to frmMain. Each Timer1 tick refreshes the clock and
' five SUM totals. Every query shares one form-level connection, which is reopened when closed and
' only closed when the form closes. Button1's caption decides whether it opens frmActivate or
' calls SL.CancelRegistration.
Imports System.Data.OleDb

Public Class frmQuickLaunch
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER")
    ''' <summary>
    ''' Holds the SQL of whichever query is about to run; each block overwrites it before building
    ''' its adapter.
    ''' </summary>
    Dim strs As String
    Dim Flag As Boolean


    ''' <summary>
    ''' The SL settings are assigned here, before Load runs, so the SL.isRegistered check in Load
    ''' sees them.
    ''' </summary>
    Public Sub New()

        InitializeComponent()
        SL.AppName = "GarvoVia"
        SL.Password = "LICENSE_PASSWORD_PLACEHOLDER"
        SL.HashAlgorithm = SoftwareLock.SoftwareLock.HashAlgorithms.MD5
        SL.ReferenceLength = 6
        SL.RegistryBaseKey = "QuavoFen\GarvoVia"
        SL.RegistrySubKey = "SerialNo"
    End Sub
    Private Sub frmQuickLaunch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If (SL.isRegistered) Then
            Label12.Text = "Software Activated."
            Label11.Text = SL.SerialKey
            ' Button1_Click compares this caption text exactly, so any caption set here must match
            ' the strings tested there.
            Button1.Text = "Cancel Registration"
            Button1.Visible = False
            PictureBox1.Visible = True

        Else

            Label12.Text = "Software Not Activated."
            Label11.Text = "Not Available"
            Button1.Text = "Activate Now"

        End If

        Try

            ' Opened only when closed and then left open, so later blocks and timer ticks reuse
            ' the same connection.
            If conn.State = ConnectionState.Closed Then conn.Open()
            strs = "Select * from UserAccount Where UserName=?"
            Dim oleDBDa As New OleDbDataAdapter(strs, conn)
            ' OleDb binds parameters by position, so this value fills the single ? and the
            ' "@UserName" name is not matched.
            oleDBDa.SelectCommand.Parameters.AddWithValue("@UserName", frmLogin.txtUserName.Text)
            Dim oleDBDt As New DataTable
            oleDBDa.Fill(oleDBDt)
            ' Columns are read by ordinal: 1 and 2 are joined with a space. If no user matches,
            ' Rows(0) throws and the Catch shows the message.
            lblFullName.Text = oleDBDt.Rows(0).Item(1) & " " & oleDBDt.Rows(0).Item(2)
            lblDesignation.Text = oleDBDt.Rows(0).Item(3)

            lblDate.Text = Format(Now, "dddd, dd MMMM, yyyy")
            lblLoginTime.Text = Format(Now, "hh:mm:ss tt")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        'Details Value in Properties 

        Try
            ' This block has its own Try with an empty Catch, so a StoreInfo failure is silent and
            ' leaves the user details already shown.
            If conn.State = ConnectionState.Closed Then conn.Open()
            strs = "Select * from StoreInfo"
            Dim oleDBDa As New OleDbDataAdapter(strs, conn)
            Dim oleDBDt As New DataTable
            oleDBDa.Fill(oleDBDt)

            ' Only the first StoreInfo row is used, and fields are taken by position (0, 1, 3, 14,
            ' 6, 7), so reordering the table's columns changes what is shown.
            lblCompanyName.Text = oleDBDt.Rows(0).Item(0)
            lblAddress.Text = oleDBDt.Rows(0).Item(1)
            lblCity.Text = oleDBDt.Rows(0).Item(3)

            frmMain.txtEmail.Text = oleDBDt.Rows(0).Item(14)
            frmMain.txtCountry.Text = oleDBDt.Rows(0).Item(6)
            frmMain.txtPhoneNo.Text = oleDBDt.Rows(0).Item(7)


        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The clock updates first, so it still advances when the queries below fail.
        lblTime.Text = Format(Now, "hh:mm:ss tt")

        Try

            If conn.State = ConnectionState.Closed Then conn.Open()
            ' SUM over an empty table returns one row holding DBNull. Assigning that to Text
            ' throws, the empty Catch absorbs it, and the label keeps its previous text. The other
            ' totals still run because each has its own Try.
            strs = "Select SUM (TotalAmount) as 'Sum' from Sales"
            Dim oleDBDa As New OleDbDataAdapter(strs, conn)
            Dim oleDBDt As New DataTable
            oleDBDa.Fill(oleDBDt)

            lblSaleValue.Text = oleDBDt.Rows(0).Item(0)
        Catch ex As Exception

        End Try


        Try


            If conn.State = ConnectionState.Closed Then conn.Open()
            strs = "Select SUM(TotalAmount) as 'Sum' from Purchase"
            Dim oleDBDa As New OleDbDataAdapter(strs, conn)
            Dim oleDBDt As New DataTable
            oleDBDa.Fill(oleDBDt)

            lblPurchaseValue.Text = oleDBDt.Rows(0).Item(0)
        Catch ex As Exception

        End Try


        Try


            If conn.State = ConnectionState.Closed Then conn.Open()
            strs = "Select SUM(Tax) as 'Sum' from Sales"
            Dim oleDBDa As New OleDbDataAdapter(strs, conn)
            Dim oleDBDt As New DataTable
            oleDBDa.Fill(oleDBDt)

            lblTaxPayable.Text = oleDBDt.Rows(0).Item(0)
        Catch ex As Exception

        End Try


        Try

            If conn.State = ConnectionState.Closed Then conn.Open()
            strs = "Select SUM(AdditionalTax) as 'Sum' from Sales"
            Dim oleDBDa As New OleDbDataAdapter(strs, conn)
            Dim oleDBDt As New DataTable
            oleDBDa.Fill(oleDBDt)

            lblAdditionalTaxPayable.Text = oleDBDt.Rows(0).Item(0)
        Catch ex As Exception

        End Try



        Try

            If conn.State = ConnectionState.Closed Then conn.Open()
            strs = "Select SUM(StockValue) as 'Sum' from Items"
            Dim oleDBDa As New OleDbDataAdapter(strs, conn)
            Dim oleDBDt As New DataTable
            oleDBDa.Fill(oleDBDt)

            lblStockValue.Text = oleDBDt.Rows(0).Item(0)
        Catch ex As Exception

        End Try


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim clickedButton As Button
        clickedButton = sender

        ' The branch is chosen by the caption set in Load or further down in this handler.
        If clickedButton.Text = "Activate Now" Then
            frmActivate.ShowDialog()

        Else
            ' The caption flips back to "Activate Now" only when CancelRegistration returns True.
            If SL.CancelRegistration() Then
                Label1.Text = "Software not Activated."
                clickedButton.Text = "Activate Now"
            End If
        End If
    End Sub

    Private Sub frmQuickLaunch_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the shared connection that Load and the timer kept open.
        conn.Close()
    End Sub
End Class
