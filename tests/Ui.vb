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

End Module
