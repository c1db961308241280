''' <summary>
''' Runs each test on one long-lived UI thread with a message loop, as the program runs, and helps
''' a test wait for the loop and answer the dialogs the program opens.
''' </summary>
Public Module Ui
    ''' <summary>Addresses of other hosts that the tests ask for; a page of this machine answers them.</summary>
    Private ReadOnly Outside As String() = {"https://www.google.com.eg/", "http://www.bing.com/", "http://www.speedtest.net/", "http://www.typed.example/", "http://www.typed.com/", "http://www.homepage.example/"}

    Private Class AnsweredHere
        Implements IWebRequestCreate

        Public Function Create(ByVal uri As Uri) As WebRequest Implements IWebRequestCreate.Create
            Return WebRequest.Create(Page("answered"))
        End Function
    End Class

    Private ReadOnly MessageLoop As Control = StartLoop()

    Private Function StartLoop() As Control
        For Each address As String In Outside
            WebRequest.RegisterPrefix(address, New AnsweredHere())
        Next
        Dim ready As New ManualResetEvent(False)
        Dim marshal As Control = Nothing
        Dim thread As New Thread(Sub()
                                     marshal = New Control()
                                     Dim handle As IntPtr = marshal.Handle
                                     ready.Set()
                                     Application.Run()
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        ready.WaitOne()
        Return marshal
    End Function

    ''' <summary>Runs a test body on the UI thread and passes on what it throws.</summary>
    Public Sub Run(ByVal body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        MessageLoop.Invoke(Sub()
                               Try
                                   body()
                               Catch ex As Exception
                                   failure = ExceptionDispatchInfo.Capture(ex)
                               End Try
                           End Sub)
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Shows a new browser window on the UI thread, with the home page set to a page of this
    ''' machine, runs the test body with it, then closes every window the test left open.
    ''' </summary>
    Public Sub WithBrowser(ByVal body As Action(Of browser))
        Run(Sub()
                Atomic_Web_Browser.My.Settings.HomePage = Page("home")
                Dim window As New browser()
                window.Show()
                Try
                    body(window)
                Finally
                    For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                        open.Close()
                    Next
                End Try
            End Sub)
    End Sub

    ''' <summary>Writes a page with this title to a temporary file and gives its address.</summary>
    Public Function Page(ByVal title As String) As String
        Dim file As String = Path.Combine(Path.GetTempPath(), title & ".html")
        IO.File.WriteAllText(file, "<html><head><title>" & title & "</title></head><body>Text of " & title & "</body></html>")
        Return New Uri(file).ToString()
    End Function

    ''' <summary>Shows the Settings tab of a browser window and selects it.</summary>
    Public Sub OpenSettings(ByVal window As browser)
        window.Settings.Visible = True
        window.TabControl1.SelectedTab = window.Settings
    End Sub

    ''' <summary>The page engine in the selected tab of a browser window.</summary>
    Public Function Engine(ByVal window As browser) As PageEngine.WebBrowser
        Return CType(window.TabControl1.SelectedTab.AttachedControl.Controls(0), PageEngine.WebBrowser)
    End Function

    ''' <summary>A control of a window found by its name.</summary>
    Public Function Named(ByVal window As Form, ByVal name As String) As Control
        Return window.Controls.Find(name, True).Single()
    End Function

    ''' <summary>All the controls within a control, at any depth.</summary>
    Public Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>Calls a control's protected event method, as the user's mouse or keys would.</summary>
    Public Sub Raise(ByVal target As Control, ByVal method As String, Optional ByVal e As EventArgs = Nothing)
        Dim handler = target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance)
        handler.Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>Lets the message loop run until the condition holds, ten seconds at most.</summary>
    Public Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim limit As Date = Now.AddSeconds(10)
        While Not condition()
            Assert.True(Now < limit, "timed out")
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Runs an action that opens a dialog, and answers the dialog when it shows (closes it when no
    ''' answer is given). Gives back the dialog's caption and, for a message box, its text.
    ''' </summary>
    Public Function Answering(ByVal action As Action, Optional ByVal answer As Action(Of Form) = Nothing) As String
        Dim seen As String = Nothing
        Dim known As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
        Using watch As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler watch.Tick, Sub()
                                       Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso Not known.Contains(f))
                                       If dialog Is Nothing OrElse seen IsNot Nothing Then Return
                                       Dim message = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       seen = dialog.Text & If(message Is Nothing, "", ": " & CStr(message.GetValue(dialog)))
                                       If answer Is Nothing Then dialog.Close() Else answer(dialog)
                                   End Sub
            watch.Start()
            action()
            WaitFor(Function() seen IsNot Nothing)
        End Using
        Return seen
    End Function
End Module
