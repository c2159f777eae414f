' Stand-in for the SoftwareLock licence library behind SL. It stands for a licence check, so it
' never registers: Register always returns False, isRegistered is False and SerialKey is empty.
' Reference is worked out from AppName and this machine with the set hash algorithm.
Namespace Global.SoftwareLock

    Public Class SoftwareLock

        Public Enum HashAlgorithms
            MD5
            SHA1
            SHA256
        End Enum

        Public Property AppName As String = ""
        Public Property Password As String = ""
        Public Property HashAlgorithm As HashAlgorithms = HashAlgorithms.MD5
        Public Property ReferenceLength As Integer = 6
        Public Property RegistryBaseKey As String = ""
        Public Property RegistrySubKey As String = ""

        Public ReadOnly Property isRegistered() As Boolean
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property SerialKey() As String
            Get
                Return ""
            End Get
        End Property

        Public ReadOnly Property Reference() As String
            Get
                Dim hasher As System.Security.Cryptography.HashAlgorithm
                Select Case HashAlgorithm
                    Case HashAlgorithms.SHA1
                        hasher = System.Security.Cryptography.SHA1.Create()
                    Case HashAlgorithms.SHA256
                        hasher = System.Security.Cryptography.SHA256.Create()
                    Case Else
                        hasher = System.Security.Cryptography.MD5.Create()
                End Select
                Dim bytes As Byte() = hasher.ComputeHash(System.Text.Encoding.UTF8.GetBytes(AppName & "|" & Environment.MachineName))
                Dim hex As String = BitConverter.ToString(bytes).Replace("-", "")
                Return hex.Substring(0, Math.Min(ReferenceLength, hex.Length))
            End Get
        End Property

        Public Function Register(ByVal serial As String) As Boolean
            Return False
        End Function

        Public Function CancelRegistration() As Boolean
            Return True
        End Function

    End Class

End Namespace
