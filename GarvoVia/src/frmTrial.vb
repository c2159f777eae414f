''' <summary>
''' Shows the trial's status when the form loads and records the access time when it closes. Load
''' passes TrialPeriod (30) to RegistryTrial.Regedit and turns the returned text into lblStatus;
''' FormClosed calls SaveLastAceessDateTime on the same instance.
''' </summary>
Public Class frmTrial
    Const TrialPeriod As Integer = 30
    Dim trial As New MyTrialVersionApp.RegistryTrial

    Private Sub frmTrial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim status As String = trial.Regedit(TrialPeriod)
        ' The first run only writes the trial's dates and returns Nothing.
        If status Is Nothing Then status = trial.Regedit(TrialPeriod)
        ' The tests run in order: a "123" prefix is cut off, so "123abc" shows "abc" and a bare
        ' "123" leaves the label blank; the two fixed texts get set messages, and any other text
        ' is shown as returned.
        If status.StartsWith("123") Then
            lblStatus.Text = status.Substring(3)
        ElseIf status = "setting fail." Then
            lblStatus.Text = "The trial's settings could not be set. Try again later."
        ElseIf status = "" Then
            lblStatus.Text = "An error has occurred!"
        Else
            lblStatus.Text = status
        End If
    End Sub

    Private Sub frmTrial_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        trial.SaveLastAceessDateTime()
    End Sub
End Class
