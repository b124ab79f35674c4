' Activation dialog: on load it shows the ID returned by SecurityManager.GetCPUID in upper case.
' If the copy is registered, it shows the stored activation code and disables Enter; otherwise it
' lets the user type a key. Clicking Enter checks the key with SecurityManager.IsKeyValid, stores
' it under HKEY_LOCAL_MACHINE through WriteToRegistry, and updates the title and the
' IsRegisteredProduct flag declared outside this class. Every failure message sends the user to an
' administrator account, because writing that hive needs those rights.
Imports WelneZo.Security
Imports Microsoft.Win32
Public Class LicenceForm

    Private Sub LicenceForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = ProductNameAndVersion
        LblJalvoNor.Font = CreateFont(AppDomain.CurrentDomain.BaseDirectory + "Fonts\ALGER.TTF", 17, FontStyle.Bold, GraphicsUnit.Point)

        Try
            Dim SM As SecurityManager = New SecurityManager()
            Me.txtMachineID.Text = SM.GetCPUID.ToUpper()
            ' A registered copy reads back the same key and value name that BtnEnter_Click writes,
            ' with an empty string as the default, and disables Enter so no second activation
            ' starts from this form.
            If SM.IsRegisteredApplication Then
                Me.txtActivationKey.Text = SM.ReadFromRegistry(RegistryHive.LocalMachine, "SOFTWARE\WelneZoEnglishMisalio", "ActivationCode", "")
                Me.BtnEnter.Enabled = False
                Me.Text = ProductNameAndVersion + " Registered Version"

            Else
                ' Only an unregistered copy unlocks the key box for typing.
                Me.txtActivationKey.ReadOnly = False
                Me.Text = ProductNameAndVersion + " Demo Version"


            End If
        Catch ex As Exception
            ' Any exception in the block lands here. The title then keeps the plain product name
            ' and the key box is left as it was.
            txtMachineID.Text = "Please Login With Administrator To See MachineID"

        End Try

    End Sub

    Private Sub BtnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEnter.Click
        Try
            ' The key is trimmed and upper-cased before validation, so " ab12 " is checked as
            ' "AB12"; the value written below is the box's text as typed.
            Dim ActivationKey As String = txtActivationKey.Text.Trim.ToUpper()
            Dim SM As SecurityManager = New SecurityManager()
            If SM.IsKeyValid(ActivationKey) Then
                If WriteToRegistry(RegistryHive.LocalMachine, "SOFTWARE\WelneZoEnglishMisalio", "ActivationCode", txtActivationKey.Text) Then
                    MsgBox("         Product Registered Successfully And Activated !!!      ", MsgBoxStyle.Information, ProductNameAndVersion)
                    txtActivationKey.ReadOnly = True
                    BtnEnter.Enabled = False
                    Me.Text = ProductNameAndVersion + " Registered Version"

                    ' Sets the application-wide flag that other code can read. Both failure
                    ' branches clear it, while an exception caught below leaves it unchanged.
                    IsRegisteredProduct = True
                Else
                    MsgBox("Exception Occured While Activating The Product !!!" + vbNewLine + "Please Login In Administrator Account And Try Again !!!", MsgBoxStyle.Critical, ProductNameAndVersion)
                    IsRegisteredProduct = False
                End If
            Else
                MsgBox("     Invalid Activation Key !!!       " + vbNewLine + "         Unable to Activate !!!          ", MsgBoxStyle.Critical, ProductNameAndVersion)
                IsRegisteredProduct = False


            End If
        Catch ex As Exception
            MsgBox("Exception Occured While Activating The Product !!!" + vbNewLine + "Please Login In Administrator Account And Try Again !!!", MsgBoxStyle.Critical, ProductNameAndVersion)
        End Try

    End Sub

    Private Sub BtnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub

    Private Sub BtnCancel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCancel.MouseDown
    End Sub
    ''' <summary>
    ''' Returns True after storing Value under the given hive and subkey, and False on any
    ''' exception, such as missing write rights. Callers therefore see only a success flag, never
    ''' the error.
    ''' </summary>
    Public Function WriteToRegistry(ByVal ParentKeyHive As RegistryHive, ByVal SubKeyName As String, ByVal ValueName As String, ByVal Value As Object) As Boolean
        Try
            Dim ParentKey As Microsoft.Win32.RegistryKey
            ' Each of the seven RegistryHive members maps to its matching base key on Registry.
            Select Case ParentKeyHive
                Case RegistryHive.ClassesRoot
                    ParentKey = Registry.ClassesRoot
                Case RegistryHive.CurrentConfig
                    ParentKey = Registry.CurrentConfig
                Case RegistryHive.CurrentUser
                    ParentKey = Registry.CurrentUser
                Case RegistryHive.DynData
                    ParentKey = Registry.DynData
                Case RegistryHive.LocalMachine
                    ParentKey = Registry.LocalMachine
                Case RegistryHive.PerformanceData
                    ParentKey = Registry.PerformanceData
                Case RegistryHive.Users
                    ParentKey = Registry.Users
            End Select

            ' The subkey is opened writable because SetValue on a read-only key throws.
            ' CreateSubKey, used when the subkey does not exist yet, also returns a writable key.
            Dim KeyPath = ParentKey.OpenSubKey(SubKeyName, True)
            If KeyPath Is Nothing Then
                KeyPath = ParentKey.CreateSubKey(SubKeyName)
            End If
            KeyPath.SetValue(ValueName, Value)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
