' Stand-in for WelneZo.Security.SecurityManager, the maker's licence component, which can't be had.
' It knows no key algorithm: IsKeyValid refuses every key, so the product stays in demo mode.
Imports System.Security.Cryptography
Imports System.Text
Imports Microsoft.Win32

Namespace WelneZo.Security

    Public Class SecurityManager

        ''' <summary>An ID computed from this machine: its name and processor count, hashed.</summary>
        Public Function GetCPUID() As String
            Using md5 As MD5 = MD5.Create()
                Dim hash As Byte() = md5.ComputeHash(Encoding.UTF8.GetBytes(Environment.MachineName & "/" & Environment.ProcessorCount))
                Return BitConverter.ToString(hash, 0, 8).Replace("-", "").ToLowerInvariant()
            End Using
        End Function

        Public Function ReadFromRegistry(ByVal hive As RegistryHive, ByVal subKey As String, ByVal valueName As String, ByVal defaultValue As String) As String
            Using key As RegistryKey = RegistryKey.OpenBaseKey(hive, RegistryView.Default).OpenSubKey(subKey)
                If key Is Nothing Then Return defaultValue
                Return Convert.ToString(key.GetValue(valueName, defaultValue))
            End Using
        End Function

        ''' <summary>The licence check stays in force: no key is known, so every key is refused.</summary>
        Public Function IsKeyValid(ByVal key As String) As Boolean
            Return False
        End Function

        Public Function IsRegisteredApplication() As Boolean
            Return IsKeyValid(ReadFromRegistry(RegistryHive.LocalMachine, "SOFTWARE\WelneZoEnglishMisalio", "ActivationCode", ""))
        End Function

    End Class

End Namespace
