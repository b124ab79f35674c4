Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one thread of their own, as the program does, and lets a test pump
''' messages, type keys and answer the modal boxes that the program shows.
''' </summary>
Public Module Ui

    Private ReadOnly work As New BlockingCollection(Of Action)()
    Private uiThread As Thread

    ''' <summary>The program's default form instances.</summary>
    Friend ReadOnly Property Forms As Global.JalvoNor.My.MyProject.MyForms
        Get
            Return Global.JalvoNor.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs action on the UI thread and rethrows what it throws.</summary>
    Public Sub Run(ByVal action As Action)
        SyncLock work
            If uiThread Is Nothing Then
                ' xunit gives the test domain a base directory without the trailing separator that
                ' the program's own start has, and the program appends "Fonts\..." to it.
                Dim setup As AppDomainSetup = CType(GetType(AppDomain).GetProperty("SetupInformationNoCopy", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(AppDomain.CurrentDomain), AppDomainSetup)
                If Not setup.ApplicationBase.EndsWith("/") Then setup.ApplicationBase &= "/"
                uiThread = New Thread(AddressOf Serve) With {.IsBackground = True}
                uiThread.SetApartmentState(ApartmentState.STA)
                uiThread.Start()
            End If
        End SyncLock
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             action()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub)
            If Not done.Wait(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("UI thread did not finish")
        End Using
        If failure IsNot Nothing Then Throw New TargetInvocationException(failure)
    End Sub

    Private Sub Serve()
        Do
            Dim item As Action = Nothing
            If work.TryTake(item, 10) Then
                item()
            Else
                Application.DoEvents()
            End If
        Loop
    End Sub

    ''' <summary>Pumps messages until condition holds or ms milliseconds pass; returns condition.</summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal ms As Integer = 5000) As Boolean
        Dim deadline As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            If condition() Then Return True
            Thread.Sleep(5)
        Loop While Now < deadline
        Return condition()
    End Function

    Public Sub Pump(Optional ByVal ms As Integer = 100)
        WaitFor(Function() False, ms)
    End Sub

    Private ReadOnly wndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
    Private ReadOnly getFocus As MethodInfo = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("GetFocus", BindingFlags.NonPublic Or BindingFlags.Static)

    ''' <summary>
    ''' Hands a key message to the window that has the keyboard focus now, as the message loop
    ''' does with a key from the keyboard; with no focused window the key goes nowhere.
    ''' </summary>
    Private Sub SendToFocus(ByVal msg As Integer, ByVal code As Integer)
        Dim focused As Control = Control.FromHandle(CType(getFocus.Invoke(Nothing, Nothing), IntPtr))
        If focused Is Nothing Then Return
        Dim message As Message = Message.Create(focused.Handle, msg, New IntPtr(code), IntPtr.Zero)
        If focused.PreProcessControlMessage(message) <> PreProcessControlState.MessageProcessed Then
            wndProc.Invoke(focused, New Object() {message})
        End If
    End Sub

    ''' <summary>The key that types character, unshifted; Back, Enter and Escape have their own codes.</summary>
    Private Function KeyOf(ByVal character As Char) As Integer
        Dim punctuation As Integer = ";=,-./`".IndexOf(character)
        If punctuation >= 0 Then Return &HBA + punctuation
        punctuation = "[\]'".IndexOf(character)
        If punctuation >= 0 Then Return &HDB + punctuation
        Return AscW(Char.ToUpperInvariant(character))
    End Function

    ''' <summary>
    ''' Types text as the keyboard does: for each character a key down, the character and a key
    ''' up, each to whatever has the keyboard focus at that moment.
    ''' </summary>
    Public Sub Type(ByVal text As String)
        For Each character As Char In text
            SendToFocus(&H100, KeyOf(character))
            SendToFocus(&H102, AscW(character))
            SendToFocus(&H101, KeyOf(character))
        Next
    End Sub

    ''' <summary>
    ''' Runs trigger; each modal form that opens meanwhile is handed to answer, posted to the UI
    ''' thread, so an answer may itself open another modal form.
    ''' </summary>
    Public Sub Answering(ByVal trigger As Action, ByVal answer As Action(Of Form))
        Dim seen As New HashSet(Of Form)()
        Using timer As New System.Windows.Forms.Timer() With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If open.Modal AndAlso open.Visible AndAlso seen.Add(open) Then
                                               Dim shown As Form = open
                                               open.BeginInvoke(Sub() answer(shown))
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            trigger()
        End Using
    End Sub

    ''' <summary>
    ''' Runs trigger and answers each message box it shows with the next of answers, or with the
    ''' box's first button when none is left; returns the texts of the boxes.
    ''' </summary>
    Public Function MessagesOf(ByVal trigger As Action, ByVal ParamArray answers() As String) As List(Of String)
        Dim texts As New List(Of String)()
        Answering(trigger, Sub(box)
                               texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                               Dim buttons = box.Controls.OfType(Of Button)().OrderBy(Function(b) b.Left)
                               If texts.Count <= answers.Length Then
                                   buttons.First(Function(b) b.Text.Replace("&", "") = answers(texts.Count - 1)).PerformClick()
                               Else
                                   buttons.First().PerformClick()
                               End If
                           End Sub)
        Return texts
    End Function

End Module
