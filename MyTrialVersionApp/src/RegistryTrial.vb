Imports System.io
Imports System.IO.Stream
Imports System.Security.Cryptography
Imports Microsoft.Win32
Public Class RegistryTrial

    Dim Last As String
    Dim First As String
    Dim RemainsDays As String
    Dim RemainsDays1 As String
    Dim strOldDay As String
    Dim strOldMonth As String
    Dim strOldYear As String
    Dim mintSystem_UsedTrialDays As Integer

    Public StartDate As String
    Public LastDate As String
    Public FinalDate As String                     'This final Date is encrypted
    Public FinalDateTime As String


    Public Function Regedit(ByVal TrialPeriod As Integer) As String
        Try
            '' this function can return 3 type of  values.. 
            '' value starts with 123 then it is remaining days and only for that dkonte "123" is added in the front
            '' if return value is "setting fail." then it means for some reason, function could not set the values in regedet  and function was not able to add the keys itself.
            '' "" means all other errors,,, all are system generated errors...
            '' Values from this function CAN NOT BE DIRECTLY USED FOR MESSAGE BOXES... and CAN NOT BE DISPLAYED AFTER CALLING THIS FUNCTION DIRECTLY.
            Dim regKey As RegistryKey
            Dim FinalValue As String

            FinalValue = ""
            'Checks whether we can access windows registry
            regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
            regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\AppSecurity", True)

            If regKey Is Nothing Then

                regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
                regKey.CreateSubKey("AppSecurity")
                regKey.Close()
                If WriteValue(TrialPeriod) = False Then
                    'setting the values in registry could not be set.. Try again later.. or there is some other issue also
                    Return "setting fail."
                End If
            Else
                FinalValue = GetValueFromReg(TrialPeriod)
                Return FinalValue

            End If
        Catch exc As Exception
            Return ""
        End Try
    End Function

    Public Function GetValueFromReg(ByVal mintTrialPeriod As Integer) As String
        Dim mstrDates As String
        Dim regKey As RegistryKey
        Dim mdtTodays As String
        Dim mstrDays As String
        Dim strBelvolix As String
        Dim strMonth As String
        GetValueFromReg = ""
        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\AppSecurity", True)

        mstrDates = regKey.GetValue("System_In")
        If mstrDates = "" Then
            Return "You have change some module,you are un-authorised to use the application."
        End If
        mstrDays = funcDecrpt_Date(mstrDates)

        If mstrDays.Length = "21" Then


            'Fetching the value from Windonws Registry and decripting Dates into plain text
            'Split the Encrypted Date  into two part  STart Date and last day and store in global variables which is used 
            'in other function

            Last = mstrDays.Substring(11)
            strOldDay = mstrDays.Substring(0, 2)
            strOldMonth = mstrDays.Substring(3, 2)
            strOldYear = mstrDays.Substring(6, 4)
            First = mstrDays.Substring(0, 10)


            RemainsDays = DisplayApplicationStatus(DiffDate(strOldDay, strOldMonth, strOldYear), mintTrialPeriod)
            mintSystem_UsedTrialDays = DiffDate(strOldDay, strOldMonth, strOldYear)

            ''Here Datein is converted from the Mannual Entery to System Generated Formate of kept in every System.
            ''EXP:-  2  /02 /2008
            ''       02 /02/ 2008
            ''   Covert into

            mdtTodays = Format(Today, "dd/MM/yyyy")

            If (RemainsDays1 = 0) Then
                Return "Sorry,Your trial period is over!!Please purchase this software."

            End If
            strBelvolix = Last.Substring(3, 2)
            strMonth = mdtTodays.Substring(3, 2)
            If strBelvolix > strMonth Then

                If (Last = mdtTodays) Or (Date.ParseExact(First, "dd/MM/yyyy", Nothing) > Today) Then
                    Return "Sorry,Your trial period is over!!Please purchase this software."

                Else

                    GetValueFromReg = GetLastAccessDateTime()

                    If GetValueFromReg <> "LogIn" Then
                        Return GetValueFromReg
                    End If

                    If RemainsDays1 = Nothing Then
                        Return "123" + "Today is your last day in your free trial period."
                    Else
                        Return "123" + "You have " & RemainsDays1 & " days remaining in your free trial period."
                    End If

                End If

            Else
                If (Last = mdtTodays) Or (Date.ParseExact(Last, "dd/MM/yyyy", Nothing) < Today) Or (Date.ParseExact(First, "dd/MM/yyyy", Nothing) > Today) Then
                    Return "Sorry,Your trial period is over!!Please purchase this software."
                Else

                    GetValueFromReg = GetLastAccessDateTime()

                    If GetValueFromReg <> "LogIn" Then
                        Return GetValueFromReg
                    End If

                    If RemainsDays1 = Nothing Then
                        Return "123" + "Today is your last day in your free trial period."
                    Else
                        Return "123" + "You have " & RemainsDays1 & " days remaining in your free trial period."
                    End If

                End If

            End If
        Else
            Return "You have change some module,you are un-authorised to use the application."
        End If


    End Function

    Public Function funcEncrpt_Date(ByVal mDate As String) As String
        Dim NewNo As Integer = 0
        Dim fin As String = ""
        Try
            For NewNo = 1 To Len(mDate)
                If Mid(Trim(mDate), NewNo, 1) = "1" Then
                    fin = fin + ChrW(Asc(Mid(Trim(mDate), NewNo, 1)) - &HD)
                Else
                    fin = fin + ChrW(Asc(Mid(Trim(mDate), NewNo, 1)) - &HA)
                End If
            Next
            If InStr(fin, "'") <> False Then
                fin = fin + "'"
            End If
        Catch expError As Exception
        End Try
        Return fin
    End Function
    Public Function funcDecrpt_Date(ByVal mDate As String) As String
        ''Function Funcdecrypts The text into plain text.
        Dim NewNo As Integer = 0
        Dim fin As String = ""
        Try
            For NewNo = 1 To Len(mDate)

                If Mid(Trim(mDate), NewNo, 1) = "$" Then
                    fin = fin + ChrW(Asc(Mid(Trim(mDate), NewNo, 1)) + &HD)
                Else
                    fin = fin + ChrW(Asc(Mid(Trim(mDate), NewNo, 1)) + &HA)
                End If
            Next
        Catch expError As Exception
        End Try
        Return fin
    End Function

    Public Function WriteValue(ByVal TrialPeriod As Integer) As Boolean
        Try
            Dim RegKey As RegistryKey
            Dim RegSystem_UsedString As String
            Dim systemused As String
            RegKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\AppSecurity", True)
            ''it is converted to system compatible (System_In)  format 
            '' the date is store in the Registry in encrypt formate
            '' Here the values are writen in the Windows Registry and Encrycpted dates are stored in system_In
            ' the Day you stared using the software
            StartDate = Format(Today, "dd/MM/yyyy")
            LastDate = Format(Today.AddDays(TrialPeriod), "dd/MM/yyyy")
            'The laststrDate is Encrypted 
            FinalDate = funcEncrpt_Date(StartDate) + ";" + funcEncrpt_Date(LastDate)


            ' store the value in system_In in the Windows Registry
            RegKey.SetValue("System_In", FinalDate)

            ' Everytime this function is executed , the system_used values is write in the windows Registry in Encryt formate.
            'so basically the window Registry maintians the date of last access

            RegSystem_UsedString = Format(Today, "dd/MM/yyyy") + ";" + Format(TimeOfDay, "hh:mm:ss tt")

            ' convert the plain daet to encrypted Formkey
            systemused = funcEncrpt_Date(RegSystem_UsedString)

            RegKey.SetValue("System_Used", systemused)


            ' Write a Vlaue "AppName" , which is used are the Appname , This valuse is used to check the Authority 
            RegKey.SetValue("AppName", "AppSecurity")
            RegKey.Close()
            Return True
        Catch Exception As Exception
            Return False
        End Try
    End Function

    Public Function GetLastAccessDateTime() As String

        Try
            'Fetching the values from Windows Registry and Decrpting Dates into plain text
            Dim regKey As RegistryKey
            Dim RegSystem_UsedString As String
            Dim regValueTodays As String

            regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
            regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\AppSecurity", True)

            'Decrpt the value the file access which is saved as Value "system_Used" in the Window Registry
            RegSystem_UsedString = regKey.GetValue("System_Used")
            If RegSystem_UsedString = "" Or RegSystem_UsedString.Length <> "22" Then
                Return "You have change some module,you are un-authorised to use the application."
            End If
            regValueTodays = Format(Today, "dd/MM/yyyy") + ";" + Format(TimeOfDay, "hh:mm:ss tt")
            If Date.ParseExact(regValueTodays, "dd/MM/yyyy;hh:mm:ss tt", Nothing) < Date.ParseExact(funcDecrpt_Date(RegSystem_UsedString), "dd/MM/yyyy;hh:mm:ss tt", Nothing) Then
                Return "You have change your system Date mannually,you are un-authorised to use the application."
            End If

            Return "LogIn"

        Catch Exception As Exception

            Return ""
        End Try

    End Function


    Public Sub SaveLastAceessDateTime()
        Try
            Dim regKey As RegistryKey
            Dim regValueTodays As String
            regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
            regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\AppSecurity", True)
            regValueTodays = Format(Today, "dd/MM/yyyy") + ";" + Format(TimeOfDay, "hh:mm:ss tt")


            FinalDateTime = funcEncrpt_Date(regValueTodays)

            regKey.SetValue("System_Used", FinalDateTime)

            regKey.Close()
        Catch Exception As Exception
        End Try
    End Sub


    Public Function DisplayApplicationStatus(ByVal pDaysSystem_Used As Integer, ByVal pTotalDays As Integer) As String
        If pTotalDays < 0 Then
            Return "An error has occurred! The author has alloted you a trial period less than zero days, which is impossible. Please contact the author and tell him/her of this error."
        End If

        If pDaysSystem_Used >= pTotalDays Then
            Return "Your trial has expired!"
        Else
            RemainsDays1 = pTotalDays - pDaysSystem_Used

            Return "You have " + (pTotalDays - pDaysSystem_Used).ToString + " days remaining in your free trial period."

        End If
    End Function


    Public Function DiffDate(ByVal OrigDay As String, ByVal OrigMonth As String, ByVal OrigYear As String) As Integer
        Dim OrigDate As DateTime
        Try
            OrigDate = New Date(Convert.ToInt32(OrigYear), Convert.ToInt32(OrigMonth), Convert.ToInt32(OrigDay))
            DiffDate = Convert.ToInt32(DateDiff(DateInterval.Day, OrigDate, DateTime.Now))
            Return DiffDate
        Catch
            Return 0
        End Try
    End Function
End Class
