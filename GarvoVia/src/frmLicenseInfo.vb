''' <summary>
''' Reports registration state from SL.isRegistered and turns the one button into either Activate
''' Now, which opens frmActivate modally, or a cancel that resets the label and caption when
''' SL.CancelRegistration returns True.
''' </summary>
Public Class frmLicenseInfo

    Private Sub frmLicenseInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If SL.isRegistered Then
            Label1.Text = "Software registered." & vbCrLf & "Your Serial Key is:  " & SL.SerialKey
            Button1.Text = "Cancel Registration"
        Else
            Label1.Text = "Software not registered."
            Button1.Text = "Activate Now"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The caption set in Load is the mode flag here, so the two caption strings must match
        ' exactly.
        If Button1.Text = "Activate Now" Then
            frmActivate.ShowDialog()
        Else
            If SL.CancelRegistration() Then
                Label1.Text = "Software not registered."
                Button1.Text = "Activate Now"
            End If
        End If
    End Sub
End Class
