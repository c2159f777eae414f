Imports Microsoft.Win32

''' <summary>The trial: frmTrial over RegistryTrial, and the registry rules the trial rests on.</summary>
Public Class TrialTests
    Inherits FormsTest

    ''' <summary>
    ''' Used only for direct calls to RegistryTrial. The frmTrial test goes through the form's
    ''' default instance.
    ''' </summary>
    Private ReadOnly trial As New MyTrialVersionApp.RegistryTrial

    Public Sub New()
        ' Passing False means no error is raised when the subkey is absent, so each test starts
        ' with no trial values in the registry.
        Registry.LocalMachine.DeleteSubKeyTree("Software\AppSecurity", False)
    End Sub

    ''' <summary>
    ''' Opened writable on each call. It gives Nothing until the trial has created the subkey.
    ''' </summary>
    Private Shared Function Key() As RegistryKey
        Return Registry.LocalMachine.OpenSubKey("Software\AppSecurity", True)
    End Function

    <Fact>
    Public Sub AFreshTrialShowsItsRemainingDaysAndClosingSavesTheLastUse()
        Dim shown As String = Nothing
        Dialogs.WhenShown(Of GarvoVia.frmTrial)(
                Sub(f)
                    shown = f.lblStatus.Text
                    ' System_Used is emptied before OK, so its 22-character value afterwards can
                    ' only come from the form's closing. That is the length of a value shaped like
                    ' "16/11/2026;01:16:06 PM".
                    Key.SetValue("System_Used", "")
                    f.btnOK.PerformClick()
                End Sub)
        MyProject.Forms.frmTrial.ShowDialog()
        Assert.Equal("You have 30 days remaining in your free trial period.", shown)
        Assert.Equal(22, CStr(Key.GetValue("System_Used")).Length)
    End Sub

    <Fact>
    Public Sub DatesAreReadBackAsWritten()
        Assert.Equal("16/11/2026;01:16:06 PM", trial.funcDecrpt_Date(trial.funcEncrpt_Date("16/11/2026;01:16:06 PM")))
    End Sub

    <Fact>
    Public Sub TheStoredDatesDecideTheTrialsState()
        ' This first call on the empty subkey lets Key() below find it.
        trial.Regedit(30)
        ' System_In holds the encrypted start and end dates joined by ";". A start 29 days back
        ' ends 1 day ahead, while a start 31 days back ended yesterday.
        Dim begin = Sub(first As Date) Key.SetValue("System_In", trial.funcEncrpt_Date(Format(first, "dd/MM/yyyy")) + ";" + trial.funcEncrpt_Date(Format(first.AddDays(30), "dd/MM/yyyy")))
        begin(Today.AddDays(-29))
        Assert.Equal("123You have 1 days remaining in your free trial period.", trial.Regedit(30))
        begin(Today.AddDays(-31))
        Assert.Equal("Sorry,Your trial period is over!!Please purchase this software.", trial.Regedit(30))

        trial.WriteValue(30)
        ' A last use dated tomorrow is later than now, which Regedit reports as a changed system
        ' date.
        Key.SetValue("System_Used", trial.funcEncrpt_Date(Format(Now.AddDays(1), "dd/MM/yyyy") + ";" + Format(TimeOfDay, "hh:mm:ss tt")))
        Assert.Equal("You have change your system Date mannually,you are un-authorised to use the application.", trial.Regedit(30))

        ' With System_In gone, Regedit returns the changed-module message.
        Key.DeleteValue("System_In")
        Assert.Equal("You have change some module,you are un-authorised to use the application.", trial.Regedit(30))
    End Sub
End Class
