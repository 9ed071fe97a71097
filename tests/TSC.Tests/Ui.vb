Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as a user does, on one thread: the default form instances (Form1, Form3,
''' addvoteForm, ...) belong to the thread that made them, as in the running program.
''' </summary>
Friend Module Ui
    Private ReadOnly queue As New BlockingCollection(Of Action)
    Private ReadOnly worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each work As Action In queue.GetConsumingEnumerable()
                                    work()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs work on the window thread and waits; a failure there fails the test.</summary>
    Public Sub Run(ByVal work As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            queue.Add(Sub()
                          Try
                              work()
                          Catch ex As Exception
                              failure = ex
                          End Try
                          done.Set()
                      End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>The program's default form instances, as its own code reaches them.</summary>
    Public ReadOnly Property Forms As TSC.My.MyProject.MyForms
        Get
            Return TSC.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Closes the main window if it is open and starts it again, as a new start does.</summary>
    Public Function Restart() As TSC.Form1
        If TSC.My.MyProject.Forms.m_Form1 IsNot Nothing Then TSC.My.MyProject.Forms.Form1.Close()
        Dim main As TSC.Form1 = TSC.My.MyProject.Forms.Form1
        main.Show()
        Pump()
        Return main
    End Function

    ''' <summary>Lets the window thread handle its messages for a while.</summary>
    Public Sub Pump(Optional ByVal milliseconds As Integer = 100)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(5)
        Loop While Now < until
    End Sub

    ''' <summary>Pumps until check holds or five seconds pass.</summary>
    Public Function WaitFor(ByVal check As Func(Of Boolean)) As Boolean
        Dim until As Date = Now.AddSeconds(5)
        Do Until check()
            If Now > until Then Return False
            Pump(50)
        Loop
        Return True
    End Function

    ''' <summary>When dialog shows, types fileName into it and clicks its Open/Save button.</summary>
    Public Sub AnswerFileDialog(ByVal dialog As FileDialog, ByVal fileName As String)
        WhenShown(Function() DirectCast(Field(dialog, "form"), Form).Visible,
                  Sub()
                      DirectCast(Field(dialog, "fileNameComboBox"), ComboBox).Text = fileName
                      DirectCast(Field(dialog, "openSaveButton"), Button).PerformClick()
                  End Sub)
    End Sub

    ''' <summary>When a message box shows, hands its caption to seen and closes it.</summary>
    Public Sub AnswerMessageBox(ByVal seen As Action(Of String))
        Dim box As Form = Nothing
        WhenShown(Function()
                      box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                      Return box IsNot Nothing
                  End Function,
                  Sub()
                      seen(box.Text)
                      box.Close()
                  End Sub)
    End Sub

    ' A modal window runs its own message loop; a timer on this thread reaches it there.
    Private Sub WhenShown(ByVal shown As Func(Of Boolean), ByVal answer As Action)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   If Not shown() Then Return
                                   timer.Dispose()
                                   answer()
                               End Sub
        timer.Start()
    End Sub

    Private Function Field(ByVal target As Object, ByVal name As String) As Object
        Return GetType(FileDialog).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target)
    End Function

    ''' <summary>Points Settings > Teeworlds Directory at the stand-in install folder.</summary>
    Public Sub SetInstallFolder(ByVal main As TSC.Form1)
        main.cmdTeeworldsPath.PerformClick()
        Forms.Form5.txtTeeworldsPath.Text = Path.Combine(Stubs(), "teeworlds")
        Forms.Form5.cmdPathOK.PerformClick()
    End Sub

    ''' <summary>The program's per-user folder, as Form1 builds it.</summary>
    Public Function AppData() As String
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Teeworlds")
    End Function

    ''' <summary>The repository's stubs/ folder.</summary>
    Public Function Stubs() As String
        Dim folder As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until Directory.Exists(Path.Combine(folder.FullName, "stubs"))
            folder = folder.Parent
        Loop
        Return Path.Combine(folder.FullName, "stubs")
    End Function
End Module
