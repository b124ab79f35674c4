Imports System.IO

<Collection("Program")>
Public Class SignInAndLicenceTests

    <Fact>
    Public Sub NewNameIsConfirmedSavedAndListedAtTheNextStart()
        Run(Sub()
                Start()
                ' A random suffix keeps the name new even when Users.txt already holds names from
                ' earlier runs.
                Dim name As String = "Learner" & Guid.NewGuid().ToString("N").Substring(0, 6)
                Dim boxes = SignIn(name)
                ' SignIn answers each box with its first button. The new-user question is answered
                ' yes, and the not-registered notice follows.
                Assert.Equal("User " & name & " not found, are You a new user?", boxes(0))
                Assert.StartsWith("Your Product Is Not Registered", boxes(1))
                Assert.Equal(2, boxes.Count)
                ' The new name is appended as the last line of Users.txt.
                Assert.Equal(name, File.ReadAllLines(UsersFile.Path).Last())
                Assert.True(Forms.MenuForm.Visible)
                Assert.False(IsRegisteredProduct)

                ' A fresh start reloads the users list into the welcome combo box.
                Start()
                Assert.Contains(name, Forms.WelcomeForm.ComBoxUsers.Items.Cast(Of String)())
                ' A known name, in any case and with spaces around it, is not asked about.
                boxes = SignIn("  " & name.ToUpper() & " ")
                Assert.StartsWith("Your Product Is Not Registered", Assert.Single(boxes))
                ' Signing in again under a matching name does not save the name a second time.
                Assert.Equal(1, File.ReadAllLines(UsersFile.Path).Count(Function(line) line = name))
            End Sub)
    End Sub

    <Fact>
    Public Sub EmptyOrRefusedNameKeepsTheWelcomeScreen()
        Run(Sub()
                Start()
                ' A name of only spaces brings a single prompt and stays on the welcome screen.
                Assert.Equal({"Please Enter User Name!!!"}, SignIn("   "))
                Assert.True(Forms.WelcomeForm.Visible)
                Assert.False(Forms.MenuForm.Visible)

                ' The file's text is taken beforehand, with a missing file counted as "", so the
                ' refusal can be shown to write nothing.
                Dim before As String = If(File.Exists(UsersFile.Path), File.ReadAllText(UsersFile.Path), "")
                Forms.WelcomeForm.ComBoxUsers.Text = "Nobody" & Guid.NewGuid().ToString("N")
                ' The new-user question is answered "No".
                Dim boxes = MessagesOf(Sub() Forms.WelcomeForm.BtnStart.PerformClick(), "No")
                Assert.EndsWith("not found, are You a new user?", Assert.Single(boxes))
                Assert.True(Forms.WelcomeForm.Visible)
                Assert.False(Forms.MenuForm.Visible)
                Assert.Equal(before, If(File.Exists(UsersFile.Path), File.ReadAllText(UsersFile.Path), ""))
            End Sub)
    End Sub

    <Fact>
    Public Sub LicenceDialogShowsTheDemoStateAndRefusesAKey()
        Run(Sub()
                Start()
                Dim title As String = Nothing
                Dim machineId As String = Nothing
                Dim keyEditable As Boolean
                Dim boxes As List(Of String) = Nothing
                Dim licence As LicenceForm = Nothing
                ' Values are captured inside the dialog handler and asserted only after Answering
                ' returns.
                Answering(Sub() Forms.WelcomeForm.BtnLicence.PerformClick(),
                          Sub(dialog)
                              licence = CType(dialog, LicenceForm)
                              title = licence.Text
                              machineId = licence.txtMachineID.Text
                              keyEditable = Not licence.txtActivationKey.ReadOnly
                              ' The test expects any entered key to be refused, leaving the
                              ' product unregistered.
                              licence.txtActivationKey.Text = "ABCD-EFGH-1234-5678"
                              boxes = MessagesOf(Sub() licence.BtnEnter.PerformClick())
                              licence.BtnCancel.PerformClick()
                          End Sub)
                Assert.Equal(ProductNameAndVersion & " Demo Version", title)
                ' GetCPUID returns lowercase hex of the first 8 MD5 bytes of the machine name and
                ' processor count, and the dialog shows it in uppercase.
                Assert.Equal(New WelneZo.Security.SecurityManager().GetCPUID().ToUpper(), machineId)
                Assert.True(keyEditable)
                Assert.Contains("Invalid Activation Key", Assert.Single(boxes))
                Assert.False(IsRegisteredProduct)
                Assert.False(licence.Visible)
            End Sub)
    End Sub

End Class
