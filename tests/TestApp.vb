''' <summary>
''' Starts the program's main window the way Startup does, and closes the message boxes that the
''' program shows on the way, keeping their texts.
''' </summary>
Friend Module TestApp

    Private ReadOnly Work As New Concurrent.BlockingCollection(Of Action)
    Private UiThread As Threading.Thread

    ''' <summary>
    ''' Runs body on the one thread that owns every form of the tests (default instances are per
    ''' thread), and rethrows what it throws.
    ''' </summary>
    Friend Sub OnUi(ByVal body As Action)
        SyncLock Work
            If UiThread Is Nothing Then
                UiThread = New Threading.Thread(Sub()
                                                    For Each item As Action In Work.GetConsumingEnumerable()
                                                        item()
                                                    Next
                                                End Sub) With {.IsBackground = True}
                UiThread.SetApartmentState(Threading.ApartmentState.STA)
                UiThread.Start()
            End If
        End SyncLock
        Dim failure As Exception = Nothing
        Using finished As New Threading.ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             finished.Set()
                         End Try
                     End Sub)
            finished.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The texts of the message boxes closed since the last Run or StartMainForm.</summary>
    Friend ReadOnly Messages As New List(Of String)

    ''' <summary>
    ''' Runs action while a timer closes every message box it opens, answering with result.
    ''' </summary>
    Friend Sub Run(ByVal action As Action, Optional ByVal result As DialogResult = DialogResult.OK)
        Messages.Clear()
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub()
                                        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                            If open.GetType().Name = "MessageBoxForm" Then
                                                Dim textField = open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                                Messages.Add(CStr(textField.GetValue(open)))
                                                open.DialogResult = result
                                                open.Close()
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            action()
        End Using
    End Sub

    ''' <summary>
    ''' The program's start without its registration dialog: company, trial check, then the main
    ''' window shown (its Load runs). Returns the default instance.
    ''' </summary>
    Friend Function StartMainForm() As MainForm
        SetCompany()
        CheckRegistration()
        Dim main As MainForm = QuasaZo.My.MyProject.Forms.MainForm
        If Not main.Visible Then Run(Sub() main.Show())
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Runs open; once dialog (the instance open shows) is shown, act is done on it once. act closes it.</summary>
    Friend Sub WhenShown(Of T As Form)(ByVal dialog As T, ByVal act As Action(Of T), ByVal open As Action)
        Dim shown As Boolean = False
        Dim mark As EventHandler = Sub() shown = True
        AddHandler dialog.Shown, mark
        Using user As New Timer With {.Interval = 50}
            AddHandler user.Tick, Sub()
                                      If Not shown Then Return
                                      user.Stop()
                                      act(dialog)
                                  End Sub
            user.Start()
            open()
        End Using
        RemoveHandler dialog.Shown, mark
    End Sub

    ''' <summary>Pumps the message loop until done returns True or seconds pass.</summary>
    Friend Function WaitFor(ByVal done As Func(Of Boolean), Optional ByVal seconds As Double = 10) As Boolean
        Dim until As Date = Date.Now.AddSeconds(seconds)
        Do Until done()
            If Date.Now > until Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Runs body with the program's log file and users' data folder in a new temporary folder,
    ''' which body is handed, and the log not yet opened; then closes that log, puts the program's
    ''' own back and deletes the folder.
    ''' </summary>
    Friend Sub WithLogIn(ByVal body As Action(Of String))
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "QuasaZoTests_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Dim saved = (g_LogFile, g_LogStream, g_UsersAppDataFolder)
        Try
            g_LogStream = Nothing
            g_UsersAppDataFolder = folder
            g_LogFile = IO.Path.Combine(folder, "CartLog.txt")
            body(folder)
        Finally
            CloseLog()
            g_LogFile = saved.Item1
            g_LogStream = saved.Item2
            g_UsersAppDataFolder = saved.Item3
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

    ''' <summary>The path of a file in tests/data, copied beside the test assembly.</summary>
    Friend Function Data(ByVal name As String) As String
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", name)
    End Function

    ''' <summary>Calls a Private member of target by name.</summary>
    Friend Function CallPrivate(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Static).Invoke(target, args)
    End Function

End Module
