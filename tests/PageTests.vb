''' <summary>Loading pages, through the page engine as the browser window joins it.</summary>
Public Class PageTests
    ''' <summary>
    ''' Types the address, clicks ButtonX22 and blocks until the engine of the selected tab reports
    ''' that exact address. The address must already be in the form Uri.AbsoluteUri gives back, as
    ''' Ui.Page returns it. Otherwise the wait fails after ten seconds.
    ''' </summary>
    Private Shared Sub Load(ByVal window As browser, ByVal address As String)
        window.ComboBoxEx1.Text = address
        window.ButtonX22.PerformClick()
        WaitForUrl(window, address)
    End Sub

    Private Shared Sub WaitForUrl(ByVal window As browser, ByVal address As String)
        Ui.WaitFor(Function() Ui.Engine(window).Url IsNot Nothing AndAlso Ui.Engine(window).Url.AbsoluteUri = address)
    End Sub

    ''' <summary>
    ''' Calls the protected OnKeyDown through Ui.Raise, so the key reaches the box's own handling as
    ''' a user's keystroke would, with no need to focus the box.
    ''' </summary>
    Private Shared Sub Press(ByVal window As browser, ByVal text As String, ByVal key As Keys)
        window.ComboBoxEx1.Text = text
        Ui.Raise(window.ComboBoxEx1, "OnKeyDown", New KeyEventArgs(key))
    End Sub

    <Fact>
    Public Sub AddressBoxLoadsAnAddressSearchesOtherTextAndCompletesANameOnF12()
        Ui.WithBrowser(Sub(window)
                           ' Lets the start-up navigation to the home page finish before typed
                           ' addresses are sent, so it cannot overtake them.
                           WaitForUrl(window, Atomic_Web_Browser.My.Settings.HomePage)
                           Press(window, "www.typed.example", Keys.Enter)
                           ' The box is expected to be cleared as soon as Enter is handled, before
                           ' the load completes.
                           Assert.Equal("", window.ComboBoxEx1.Text)
                           WaitForUrl(window, "http://www.typed.example/")
                           ' Text with spaces is expected to be searched, not loaded. The query is
                           ' percent-encoded, the space as %20 and & as %26, so the & cannot split
                           ' the query string.
                           Press(window, "cats & dogs", Keys.Enter)
                           WaitForUrl(window, "https://www.google.com.eg/webhp?hl=en&q=cats%20%26%20dogs")
                           Press(window, "typed", Keys.F12)
                           WaitForUrl(window, "http://www.typed.com/")
                       End Sub)
    End Sub

    <Fact>
    Public Sub BackForwardRefreshAndStopActOnTheTabsPages()
        Ui.WithBrowser(Sub(window)
                           ' Each Ui.Page call writes a temporary file and returns its file
                           ' address.
                           Dim first As String = Ui.Page("first"), second As String = Ui.Page("second")
                           Load(window, first)
                           Load(window, second)
                           window.ButtonX1.PerformClick()
                           WaitForUrl(window, first)
                           window.ButtonX2.PerformClick()
                           WaitForUrl(window, second)
                           ' Rewrites the second page's file with a new title, so the reload by
                           ' ButtonX3 shows up as the tab caption changing to "second again".
                           File.WriteAllText(New Uri(second).LocalPath, "<title>second again</title>")
                           window.ButtonX3.PerformClick()
                           Ui.WaitFor(Function() window.TabControl1.SelectedTab.Text = "second again")
                           ' Starts loading first without waiting, then raises OnClick on ButtonX4
                           ' at once, while that load is still under way.
                           window.ComboBoxEx1.Text = first
                           window.ButtonX22.PerformClick()
                           Ui.Raise(window.ButtonX4, "OnClick")
                           ' Lets the loop run for half a second. The engine is then expected to
                           ' still show second, so the stopped load never replaced it.
                           Dim waited As Date = Now.AddMilliseconds(500)
                           Ui.WaitFor(Function() Now > waited)
                           Assert.Equal(second, Ui.Engine(window).Url.AbsoluteUri)
                       End Sub)
    End Sub

    <Fact>
    Public Sub CompletedLoadShowsTheAddressTitleAndProgressAndSwapsStopForRefresh()
        Ui.WithBrowser(Sub(window)
                           WaitForUrl(window, Atomic_Web_Browser.My.Settings.HomePage)
                           Dim loading As Boolean
                           ' Overwritten on every progress event, so loading ends up holding the
                           ' button state at the last event before completion: ButtonX4 shown and
                           ' ButtonX3 hidden.
                           AddHandler Ui.Engine(window).ProgressChanged, Sub() loading = window.ButtonX4.Visible AndAlso Not window.ButtonX3.Visible
                           Dim page As String = Ui.Page("titled")
                           Load(window, page)
                           Assert.True(loading)
                           Assert.True(window.ButtonX3.Visible)
                           Assert.False(window.ButtonX4.Visible)
                           Assert.Equal(page, window.ComboBoxEx1.Text)
                           Assert.Contains(page, window.ComboBoxEx1.Items.Cast(Of String)())
                           Assert.Equal("titled", window.TabControl1.SelectedTab.Text)
                           ' A full bar alone would also hold for a maximum of 0, so the next line
                           ' also requires a value above zero.
                           Assert.Equal(window.ProgressBarX2.Maximum, window.ProgressBarX2.Value)
                           Assert.True(window.ProgressBarX2.Value > 0)
                           ' Engine reads the selected tab, so this navigation must start before
                           ' OpenSettings changes the selection. A load that finishes in the Add
                           ' tab should rename only that tab and leave the Settings caption and
                           ' the address box alone.
                           Ui.Engine(window).Navigate(Ui.Page("behind"))
                           Ui.OpenSettings(window)
                           Ui.WaitFor(Function() window.Add.Text = "behind")
                           Assert.Equal("Settings", window.Settings.Text)
                           Assert.Equal(page, window.ComboBoxEx1.Text)
                       End Sub)
    End Sub

    <Fact>
    Public Sub CompletedLoadIsWrittenToHistoryAndClearHistoryEmptiesIt()
        Ui.WithBrowser(Sub(window)
                           Dim page As String = Ui.Page("remembered")
                           Load(window, page)
                           Dim history As ListBox = Atomic_Web_Browser.My.Forms.History.ListBox1
                           ' An entry is expected to end with three spaces, the title, " - " and
                           ' the address, and to be appended last.
                           Assert.EndsWith("   remembered - " & page, history.Items.Cast(Of String)().Last())
                           ' The History setting is expected to hold just the newest entry, not
                           ' the whole list.
                           Assert.Equal(history.Items.Cast(Of String)().Last(), Atomic_Web_Browser.My.Settings.History)
                           Ui.OpenSettings(window)
                           window.ButtonX15.PerformClick()
                           Assert.Empty(history.Items)
                       End Sub)
    End Sub

    <Fact>
    Public Sub BookmarkIsAddedOnceAndAnotherPageShowsTheEmptyIconAgain()
        Ui.WithBrowser(Sub(window)
                           ' Clicks Empty on the blank tab and waits for Timer5 to stop before the
                           ' marked page loads, so that run cannot affect the checks that follow.
                           window.TabControl1.SelectedTab = window.Adds
                           Ui.WaitFor(Function() window.Adds.Text = "about:Blank")
                           Ui.Raise(window.Empty, "OnClick")
                           Ui.WaitFor(Function() Not window.Timer5.Enabled)
                           Dim page As String = Ui.Page("marked")
                           Load(window, page)
                           ' Ui.Answering returns the message box caption and its text joined by
                           ' ": ".
                           Assert.Equal("Bookmarks: The Site Is Bookmarked Successfully", Ui.Answering(Sub() Ui.Raise(window.Empty, "OnClick")))
                           Assert.Contains(page, Atomic_Web_Browser.My.Forms.BookMarks.ListBox1.Items.Cast(Of String)())
                           Assert.Equal(page, Atomic_Web_Browser.My.Settings.BookMark)
                           Assert.True(window.Full.Visible)
                           Assert.False(window.Empty.Visible)
                           ' A second click must not add a duplicate. The next line counts exactly
                           ' one entry equal to page.
                           Assert.Equal("Bookmarks: The Site Is Already Bookmarked", Ui.Answering(Sub() Ui.Raise(window.Empty, "OnClick")))
                           Assert.Equal(1, Atomic_Web_Browser.My.Forms.BookMarks.ListBox1.Items.Cast(Of String)().Count(Function(i) i = page))
                           Load(window, Ui.Page("unmarked"))
                           Assert.True(window.Empty.Visible)
                           Assert.False(window.Full.Visible)
                       End Sub)
    End Sub

    <Fact>
    Public Sub SearchBoxSearchesWithTheChosenEngineAndGoLoadsTheAddress()
        Ui.WithBrowser(Sub(window)
                           Ui.OpenSettings(window)
                           ' RadioButton12 and SwitchButton5 on the Settings tab choose the engine
                           ' expected in the address below. That query is encoded just like the
                           ' address-box search.
                           window.RadioButton12.PerformClick()
                           Ui.Raise(window.SwitchButton5, "OnClick")
                           window.TabControl1.SelectedTab = window.Add
                           window.TextBoxX1.Text = "cats & dogs"
                           window.ButtonX6.PerformClick()
                           WaitForUrl(window, "http://www.bing.com/search?q=cats%20%26%20dogs")
                           Dim page As String = Ui.Page("gone")
                           window.ComboBoxEx1.Text = page
                           ' ButtonX7 is expected to load whatever the address box holds.
                           window.ButtonX7.PerformClick()
                           WaitForUrl(window, page)
                       End Sub)
    End Sub

    <Fact>
    Public Sub HomeLoadsTheHomePageSavedInSettings()
        Ui.WithBrowser(Sub(window)
                           Dim page As String = Ui.Page("saved-home")
                           Ui.OpenSettings(window)
                           window.TextBoxX5.Text = page
                           ' Button19 opens a dialog, which Answering closes without an answer.
                           Ui.Answering(Sub() window.Button19.PerformClick())
                           window.TabControl1.SelectedTab = window.Add
                           window.ButtonX5.PerformClick()
                           WaitForUrl(window, page)
                       End Sub)
    End Sub

    <Fact>
    Public Sub SpeedTestOpensATabThatLoadsTheSpeedTestPage()
        Ui.WithBrowser(Sub(window)
                           Ui.OpenSettings(window)
                           window.ButtonX17.PerformClick()
                           ' The caption is checked right after the click, before any load. Ui
                           ' registers the speedtest host, so the page titled "answered" is served
                           ' and its title then becomes the caption.
                           Assert.Equal("Testing The Speed Please Wait ....", window.TabControl1.SelectedTab.Text)
                           WaitForUrl(window, "http://www.speedtest.net/")
                           Ui.WaitFor(Function() window.TabControl1.SelectedTab.Text = "answered")
                       End Sub)
    End Sub

    <Fact>
    Public Sub SaveAsWritesThePageAndPropertiesTellsItsTitleAndAddress()
        Ui.WithBrowser(Sub(window)
                           Dim page As String = Ui.Page("kept-page")
                           Load(window, page)
                           Dim saved As String = Path.Combine(Path.GetTempPath(), "saved page.html")
                           ' Removes a file left by an earlier run, so the comparison below reads
                           ' this run's save.
                           File.Delete(saved)
                           window.MenuButton.PerformClick()
                           Ui.Answering(Sub() window.Button44.PerformClick(),
                                        Sub(dialog)
                                            ' Finds the file-name box by its suggested text
                                            ' "page.html" and replaces it with the full path.
                                            ' Single throws unless exactly one control matches.
                                            Ui.AllControls(dialog).OfType(Of ComboBox)().Single(Function(c) c.Text = "page.html").Text = saved
                                            Ui.AllControls(dialog).OfType(Of Button)().Single(Function(b) b.Text = "Save").PerformClick()
                                        End Sub)
                           Assert.Equal(File.ReadAllText(New Uri(page).LocalPath), File.ReadAllText(saved))
                           ' The menu is opened again before Button46, as it was before Button44.
                           window.MenuButton.PerformClick()
                           Dim said As String = Ui.Answering(Sub() window.Button46.PerformClick())
                           ' Expects the title, a CRLF, then "Address: " and the address, at the
                           ' start of the message text.
                           Assert.StartsWith("Properties: Title: kept-page" & vbCrLf & "Address: " & page, said)
                       End Sub)
    End Sub
End Class
