' Test helper: starts the program as its exe does, on one thread, and runs every test body on that
' thread, because My.Forms default instances belong to the thread that made them. Message boxes
' shown meanwhile are answered from Replies (Yes when it is empty) and their texts kept in Messages.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramFixture)
End Class

''' <summary>Ends the program after the last test, so that its thread is gone before the runner exits.</summary>
Public Class ProgramFixture
    Implements IDisposable
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.EndProgram()
    End Sub
End Class

Friend Module Ui
    Public ReadOnly Replies As New Queue(Of DialogResult)
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Failures As New List(Of Exception)
    Private ReadOnly Started As New Threading.ManualResetEventSlim()
    Private MainWindow As Form
    Private ProgramThread As Threading.Thread

    Private Sub EnsureStarted()
        If MainWindow IsNot Nothing Then Exit Sub
        ProgramThread = New Threading.Thread(AddressOf RunProgram) With {.IsBackground = True}
        ProgramThread.SetApartmentState(Threading.ApartmentState.STA)
        ProgramThread.Start()
        Started.Wait()
    End Sub

    Private Sub RunProgram()
        Dim program As New HelicalCoilHex.My.MyApplication()
        ' Exceptions the program leaves unhandled fail the running test instead of ending it.
        AddHandler program.UnhandledException, Sub(sender, e)
                                                   e.ExitApplication = False
                                                   If Not TypeOf e.Exception Is ObjectDisposedException Then Failures.Add(e.Exception)
                                               End Sub
        AddHandler program.Startup, Sub()
                                        Dim answer As New Timer With {.Interval = 50}
                                        AddHandler answer.Tick, AddressOf AnswerMessageBoxes
                                        answer.Start()
                                    End Sub
        AddHandler Application.Idle, AddressOf FirstIdle
        program.Run(New String() {})
    End Sub

    Private Sub FirstIdle(sender As Object, e As EventArgs)
        RemoveHandler Application.Idle, AddressOf FirstIdle
        MainWindow = Forms.SoftwareMainForm
        Started.Set()
    End Sub

    Private Sub AnswerMessageBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Messages.Add(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                f.DialogResult = If(Replies.Count > 0, Replies.Dequeue(), DialogResult.Yes)
            End If
        Next
    End Sub

    ''' <summary>Disposing the main window ends the program's message loop and its thread.</summary>
    Public Sub EndProgram()
        If MainWindow Is Nothing Then Exit Sub
        MainWindow.Invoke(Sub() MainWindow.Dispose())
        ProgramThread.Join(10000)
    End Sub

    ''' <summary>Runs the test body on the program's thread and rethrows what it throws.</summary>
    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        EnsureStarted()
        MainWindow.Invoke(Sub()
                              Try
                                  Messages.Clear()
                                  Replies.Clear()
                                  Failures.Clear()
                                  NewCase()
                                  body()
                                  Application.DoEvents()
                                  If Failures.Count > 0 Then Throw Failures(0)
                              Catch ex As Exception
                                  failure = ex
                              End Try
                          End Sub)
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Starts each test from a new case, as the program's New button does, and drops the forms
    ''' that earlier tests made but never showed, which a new case does not reach.
    ''' </summary>
    Private Sub NewCase()
        HelicalCoilHex.NewCase.CreateNewDemoCase()
        For Each field In GetType(HelicalCoilHex.My.MyProject.MyForms).GetFields(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
            Dim made = TryCast(field.GetValue(Forms), Form)
            If made IsNot Nothing AndAlso made IsNot MainWindow AndAlso made.Name <> "Main" Then
                made.Dispose()
                field.SetValue(Forms, Nothing)
            End If
        Next
    End Sub

    ''' <summary>The program's default form instances on its thread.</summary>
    Public ReadOnly Property Forms As HelicalCoilHex.My.MyProject.MyForms
        Get
            Return HelicalCoilHex.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Picks an example in Main and presses Start, as a user does.</summary>
    Public Sub StartExample(name As String)
        Forms.Main.ExampleSelectComboBox.Text = name
        Click(Forms.Main.StartButton)
    End Sub

    ''' <summary>Waits up to five seconds for a file that a started process makes.</summary>
    Public Function Appears(file As String) As Boolean
        For waited = 1 To 100
            If IO.File.Exists(file) Then Return True
            Threading.Thread.Sleep(50)
        Next
        Return IO.File.Exists(file)
    End Function

    ''' <summary>Clicks a button as a user does, on whichever tab it stands.</summary>
    Public Sub Click(button As Control)
        button.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
    End Sub
End Module
