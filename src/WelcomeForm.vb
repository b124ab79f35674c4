Imports System.IO
Public Class WelcomeForm

    Dim selStartPos As Long
    Private Sub Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStart.Click
        Dim notFound As Boolean = True
        ' UserName is stored before validation, so it keeps even a rejected or declined name.
        MainModule.UserName = ComBoxUsers.Text.Trim
        If MainModule.UserName.Length = 0 Then
            MsgBox("Please Enter User Name!!!", MsgBoxStyle.Exclamation, "JalvoNor !!!")
            ComBoxUsers.Focus()
        Else
            For i As Integer = 0 To ComBoxUsers.Items.Count - 1
                ' Case-insensitive match on trimmed text: an item " Bob " matches a typed "bob".
                If (ComBoxUsers.Items.Item(i).ToString.Trim.ToUpper() = MainModule.UserName.ToUpper()) Then
                    notFound = False
                    Exit For
                End If
            Next
            If (notFound) Then
                If (MsgBox("User " & MainModule.UserName & " not found, are You a new user?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "JalvoNor !!!") = MsgBoxResult.Yes) Then
                    Dim fileName As String = Application.StartupPath + "\Users.txt"
                    Try
                        ' AppendText creates Users.txt if it is missing; any write error is
                        ' swallowed and startup continues.
                        Dim file As IO.StreamWriter = IO.File.AppendText(fileName)
                        file.WriteLine(MainModule.UserName)
                        file.Close()
                    Catch ex As Exception
                    End Try
                Else
                    ComBoxUsers.Focus()
                    ' Declining keeps this form open for another name.
                    Return
                End If
            End If
            Try
                Dim securityMgr As New SecurityManager
                ' Presetting False means an exception from IsRegisteredApplication leaves demo
                ' mode, as the Catch also enforces.
                MainModule.IsRegisteredProduct = False
                MainModule.IsRegisteredProduct = securityMgr.IsRegisteredApplication()
                If (Not MainModule.IsRegisteredProduct) Then
                    MsgBox("Your Product Is Not Registered Or Possibly You Are Using Pirated Software !!!" + vbCrLf +
                            "Your Product Will Run In Demo Mode With Limited Functionalty !!!" + vbCrLf +
                            "Contact Northwind Vendor Co., Sample Town @ +00-0000000000 For Product Licence!!!", MsgBoxStyle.Exclamation, "JalvoNor Demo Version")
                    MainModule.IsRegisteredProduct = False
                End If
            Catch ex As Exception
                MainModule.IsRegisteredProduct = False
            End Try
            ' Show precedes Close so the menu is already open in the MDI parent when this form
            ' goes away.
            MenuForm.MdiParent = MainMDIForm
            MenuForm.Show()
            Me.Close()
        End If
    End Sub

    Private Sub Licence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLicence.Click
        LicenceForm.ShowDialog()
    End Sub

    Private Sub WelcomeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MainModule.PlaceTheFormInCenter(MainMDIForm, Me)
        Dim fileName As String = Application.StartupPath + "\Users.txt"
        Try
            ' If Users.txt is missing or unreadable, the list stays empty and every name is
            ' treated as new.
            Using reader As New StreamReader(fileName)
                Dim strline As String = reader.ReadLine()
                ' Blank lines are added as items too.
                While (Not (strline) Is Nothing)
                    ComBoxUsers.Items.Add(strline)
                    strline = reader.ReadLine()
                End While
                reader.Close()
            End Using
        Catch ex As Exception
        End Try
    End Sub

    Private Sub WelcomeForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Recentres on every activation, not just on load.
        MainModule.PlaceTheFormInCenter(MainMDIForm, Me)
    End Sub

    Private Sub ComBoxUsers_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComBoxUsers.KeyPress
        ' Enter in the combo box follows the same path as the Start button.
        If Asc(e.KeyChar) = Keys.Enter Then
            BtnStart.PerformClick()
        End If
    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        ' Ends the whole application, not only this form.
        Application.Exit()
    End Sub
End Class
