''' <summary>The browser window: start, tabs, windows, start menu and settings.</summary>
Public Class BrowserTests
    ''' <summary>
    ''' One mouse move with no button at (5, 5), shared by every hover; between calls, only the
    ''' number of moves changes.
    ''' </summary>
    Private Shared ReadOnly Moved As New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0)

    ''' <summary>
    ''' Raises OnMouseMove on the control moves times with the shared event. The start menu checks
    ''' pass 6, while tests that only need a submenu's buttons use the default of 1.
    ''' </summary>
    Private Shared Sub Hover(ByVal button As Control, Optional ByVal moves As Integer = 1)
        For i As Integer = 1 To moves
            Ui.Raise(button, "OnMouseMove", Moved)
        Next
    End Sub

    ''' <summary>
    ''' Keeps the names of the start menu and its five submenus whose controls are Visible, in this
    ''' fixed order, so a test can compare against an ordered array such as {"Startmenu",
    ''' "Garmetra_New"}; an empty result means the whole menu is closed.
    ''' </summary>
    Private Shared Function Shown(ByVal window As Form) As String()
        Return {"Startmenu", "Garmetra_New", "Garmetra_CLose", "Garmetra_Features", "Garmetra_Print", "Garmetra_Notes"}.Where(Function(n) Ui.Named(window, n).Visible).ToArray()
    End Function

    <Fact>
    Public Sub StartShowsTheBrowserWithTheHomePageInTheFirstTabAndThePanelsHidden()
        ' Builds the main form as the application start does, by invoking the protected
        ' OnCreateMainForm and reading the protected MainForm through reflection, so the
        ' application's own message loop is never run; HomePage is set before the form exists.
        Ui.Run(Sub()
                   Atomic_Web_Browser.My.Settings.HomePage = Ui.Page("start")
                   Dim app As New Atomic_Web_Browser.My.MyApplication()
                   GetType(Atomic_Web_Browser.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
                   Dim window As browser = GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
                   window.Show()
                   Try
                       ' Right after start, the first tab's caption is still about:Blank, and
                       ' neither the start menu nor any submenu is shown.
                       Assert.Equal("about:Blank", window.TabControl1.SelectedTab.Text)
                       Assert.Empty(Shown(window))
                       Assert.False(window.Settings.Visible)
                       ' The page engine sets Url only when a load completes, so the test waits
                       ' before comparing it, as text, with the home page setting.
                       Ui.WaitFor(Function() Ui.Engine(window).Url IsNot Nothing)
                       Assert.Equal(Atomic_Web_Browser.My.Settings.HomePage, Ui.Engine(window).Url.ToString())
                   Finally
                       ' Closing in Finally keeps a failed assertion from leaving the form open.
                       window.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub PlusTabTurnsIntoABlankTabAndTabsOpenAndClose()
        Ui.WithBrowser(Sub(window)
                           Dim tabs = window.TabControl1
                           ' Selecting the + tab must turn it into an ordinary blank tab with its
                           ' own page engine and append a new + tab, which has no close button.
                           tabs.SelectedTab = window.Adds
                           Ui.WaitFor(Function() window.Adds.Text = "about:Blank")
                           Assert.IsType(Of PageEngine.WebBrowser)(window.Adds.AttachedControl.Controls(0))
                           Assert.Equal("+", tabs.Tabs.Last().Text)
                           Assert.False(tabs.Tabs.Last().CloseButtonVisible)

                           ' Opens the start menu and hovers over Button29 to show its submenu,
                           ' whose Button32 adds a tab and leaves it selected.
                           window.MenuButton.PerformClick()
                           Hover(window.Button29)
                           window.Button32.PerformClick()
                           Dim added As TabItem = tabs.SelectedTab
                           Assert.Equal("about:Blank", added.Text)
                           Assert.IsType(Of PageEngine.WebBrowser)(added.AttachedControl.Controls(0))
                           ' Navigating from the address box loads the page into the selected tab,
                           ' and the test waits until that tab's caption becomes in-new-tab.
                           window.ComboBoxEx1.Text = Ui.Page("in-new-tab")
                           window.ButtonX22.PerformClick()
                           Ui.WaitFor(Function() added.Text = "in-new-tab")

                           ' Button35, reached through the submenu of Button30, closes the
                           ' selected tab: the tab leaves Tabs, and its panel leaves the tab
                           ' control and is disposed.
                           window.MenuButton.PerformClick()
                           Hover(window.Button30)
                           window.Button35.PerformClick()
                           Assert.DoesNotContain(added, tabs.Tabs)
                           Assert.DoesNotContain(added.AttachedControl, tabs.Controls.Cast(Of Control)())
                           Assert.True(added.AttachedControl.IsDisposed)

                           Dim first As TabItem = tabs.Tabs(0)
                           tabs.SelectedTab = window.Adds
                           ' The first tab's width as the tab strip computes it: min(200, text
                           ' width + 12) plus 16 for the close box, starting at x = 0. The close
                           ' box spans x from width - 18 to width - 2 and y from 4 to 20, so
                           ' (width - 10, 12) falls inside it; for a text 60 pixels wide, the tab
                           ' is 88 wide and the click lands at 78.
                           Dim width As Integer = Math.Min(200, TextRenderer.MeasureText(first.Text, tabs.Font).Width + 12) + 16
                           Ui.Raise(tabs, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, width - 10, 12, 0))
                           ' The closed tab was not the selected one, so the selection stays on
                           ' Adds.
                           Assert.DoesNotContain(first, tabs.Tabs)
                           Assert.True(first.AttachedControl.IsDisposed)
                           Assert.Same(window.Adds, tabs.SelectedTab)

                           ' With the settings tab shown, closing the selected Adds tab is
                           ' expected to hand the selection to Settings.
                           window.Settings.Visible = True
                           window.MenuButton.PerformClick()
                           Hover(window.Button30)
                           window.Button35.PerformClick()
                           Assert.Same(window.Settings, tabs.SelectedTab)
                           ' The remaining steps assert nothing: an address with no scheme is
                           ' entered with the Enter key and ButtonX1 is clicked, so the test fails
                           ' only if they throw.
                           window.ComboBoxEx1.Text = "www.typed.example"
                           Ui.Raise(window.ComboBoxEx1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                           window.ButtonX1.PerformClick()
                       End Sub)
    End Sub

    <Fact>
    Public Sub NewWindowOpensAnotherBrowser()
        Ui.WithBrowser(Sub(window)
                           window.MenuButton.PerformClick()
                           Hover(window.Button29)
                           ' Button31, in the submenu of Button29, opens a second browser form.
                           ' The count of 2 holds only when no other browser form is open as the
                           ' test starts, and the start menu is expected to close.
                           window.Button31.PerformClick()
                           Assert.Equal(2, Application.OpenForms.OfType(Of browser)().Count())
                           Assert.False(Ui.Named(window, "Startmenu").Visible)
                       End Sub)
    End Sub

    <Fact>
    Public Sub StartMenuOpensEachSubmenuOnHoverAndAClickOnTheWindowClosesThem()
        Ui.WithBrowser(Sub(window)
                           window.MenuButton.PerformClick()
                           ' Each hover over a start menu button must leave exactly that button's
                           ' submenu shown beside the start menu, so the previous submenu has to
                           ' be hidden.
                           Assert.Equal({"Startmenu"}, Shown(window))
                           Hover(window.Button29, 6)
                           Assert.Equal({"Startmenu", "Garmetra_New"}, Shown(window))
                           Hover(window.Button30, 6)
                           Assert.Equal({"Startmenu", "Garmetra_CLose"}, Shown(window))
                           Hover(window.Button41, 6)
                           Assert.Equal({"Startmenu", "Garmetra_Features"}, Shown(window))
                           Hover(window.Button5, 6)
                           Assert.Equal({"Startmenu", "Garmetra_Print"}, Shown(window))
                           Hover(window.Button6, 6)
                           ' For the notes submenu, only its presence is checked, not the full
                           ' list.
                           Assert.Contains("Garmetra_Notes", Shown(window))
                           ' A click on the form closes the open submenu but keeps the start menu;
                           ' a second MenuButton click then closes everything.
                           Ui.Raise(window, "OnClick")
                           Assert.Equal({"Startmenu"}, Shown(window))
                           Hover(window.Button6, 6)
                           window.MenuButton.PerformClick()
                           Assert.Empty(Shown(window))
                       End Sub)
    End Sub

    <Fact>
    Public Sub AboutSaysWhoMadeTheBrowserAndClosesTheMenu()
        Ui.WithBrowser(Sub(window)
                           window.MenuButton.PerformClick()
                           ' The text Ui.Answering gives back for the click must start with the
                           ' About message, and the start menu must be closed afterwards.
                           Dim said As String = Ui.Answering(Sub() window.Button47.PerformClick())
                           Assert.StartsWith("About: This Browser", said)
                           Assert.Empty(Shown(window))
                       End Sub)
    End Sub

    <Fact>
    Public Sub SettingsTabIsShownByItsButtonAndHiddenByEachCloseButton()
        Ui.WithBrowser(Sub(window)
                           ' ButtonX18 starts hidden. Each of the three close buttons is tried in
                           ' turn: the settings tab is shown with Button39 and selected, then
                           ' hidden by the close button, and the selection must move to another
                           ' tab, as the tab control does when a selected tab is hidden.
                           Assert.False(window.ButtonX18.Visible)
                           For Each close As ButtonX In {window.ButtonX19, window.ButtonX20, window.ButtonX21}
                               window.MenuButton.PerformClick()
                               window.Button39.PerformClick()
                               Assert.True(window.Settings.Visible)
                               window.TabControl1.SelectedTab = window.Settings
                               close.PerformClick()
                               Assert.False(window.Settings.Visible)
                               Assert.NotSame(window.Settings, window.TabControl1.SelectedTab)
                           Next
                       End Sub)
    End Sub

    <Fact>
    Public Sub HomePageIsSavedWithAMessageAndResetToTheDefault()
        Ui.WithBrowser(Sub(window)
                           Ui.OpenSettings(window)
                           window.TextBoxX5.Text = "www.mine.example"
                           Assert.Equal("Done .. Current Hompage : www.mine.example", Ui.Answering(Sub() window.Button19.PerformClick()).Split({": "}, 2, StringSplitOptions.None)(1))
                           Assert.Equal("www.mine.example", Atomic_Web_Browser.My.Settings.HomePage)
                           ' Button18 resets both the box and the stored setting to the same
                           ' default address.
                           window.Button18.PerformClick()
                           Assert.Equal("WWW.StartPage.example", window.TextBoxX5.Text)
                           Assert.Equal("WWW.StartPage.example", Atomic_Web_Browser.My.Settings.HomePage)
                       End Sub)
    End Sub

    ''' <summary>Raises the application's Shutdown, which saves the settings, and loads them again.</summary>
    Private Shared Sub ShutDown()
        ' OnShutdown is protected, so it is invoked through reflection on the running application
        ' object. Reload then reads the stored values back, so the assertions see what was saved
        ' rather than what is in memory.
        GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Atomic_Web_Browser.My.Application, Nothing)
        Atomic_Web_Browser.My.Settings.Reload()
    End Sub

    <Fact>
    Public Sub DefaultOrSavedHomePageAndSearchEngineAreKeptWhenTheProgramShutsDown()
        ' A value unique to this run, built from the clock's ticks, so a home page saved by an
        ' earlier run cannot pass the final check.
        Dim saved As String = "www.saved" & Date.Now.Ticks & ".example"
        Try
            Ui.Run(Sub()
                       'A new user, with no settings stored by earlier runs, chooses nothing.
                       Dim local As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
                       ' User settings live under LocalApplicationData, in a folder per company
                       ' that holds a folder per executable; deleting those named
                       ' AtomicWebBrowser.Tests_* and reloading leaves only the defaults.
                       For Each stored As String In Directory.GetDirectories(local).SelectMany(Function(company) Directory.GetDirectories(company, "AtomicWebBrowser.Tests_*"))
                           Directory.Delete(stored, True)
                       Next
                       Atomic_Web_Browser.My.Settings.Reload()
                       Dim window As New browser()
                       window.Show()
                       window.Close()
                       ' A window that was only shown and closed, followed by a shutdown, must
                       ' leave the default home page and search address in place.
                       ShutDown()
                       Assert.Equal("www.homepage.example", Atomic_Web_Browser.My.Settings.HomePage)
                       Assert.Equal("https://www.google.com.eg/#q=", Atomic_Web_Browser.My.Settings.Search)
                   End Sub)
            Ui.WithBrowser(Sub(window)
                               Ui.OpenSettings(window)
                               window.TextBoxX5.Text = saved
                               Ui.Answering(Sub() window.Button19.PerformClick())
                               ' The home page is saved through Button19, and RadioButton12 picks
                               ' the search engine that is checked after the next shutdown.
                               window.RadioButton12.PerformClick()
                           End Sub)
            Ui.Run(Sub()
                       ' A separate Ui.Run, so the values come back through ShutDown's save and
                       ' reload; the search address is compared only after a browser form has been
                       ' created and disposed.
                       ShutDown()
                       Assert.Equal(saved, Atomic_Web_Browser.My.Settings.HomePage)
                       Call New browser().Dispose()
                       Assert.Equal("http://www.bing.com/search?q=", Atomic_Web_Browser.My.Settings.Search)
                   End Sub)
        Finally
            ' Reset runs even when an assertion fails, so later tests start from the default
            ' settings again.
            Atomic_Web_Browser.My.Settings.Reset()
        End Try
    End Sub

    <Fact>
    Public Sub SearchEngineIsChosenByItsButtonAndSearchModeShowsTheSearchBox()
        Ui.WithBrowser(Sub(window)
                           Ui.OpenSettings(window)
                           ' Google is the default search address; RadioButton11 switches it to
                           ' Wikipedia.
                           Assert.Equal("https://www.google.com.eg/#q=", Atomic_Web_Browser.My.Settings.Search)
                           window.RadioButton11.PerformClick()
                           Assert.Equal("http://en.wikipedia.org/w/index.php?search=", Atomic_Web_Browser.My.Settings.Search)
                           ' SwitchButton5 toggles search mode. When on, the address box narrows
                           ' from 687 to 446 pixels, the search box and its two buttons appear,
                           ' and ButtonX22 hides; when off, the width returns to 687 and the
                           ' search controls hide.
                           Ui.Raise(window.SwitchButton5, "OnClick")
                           Assert.Equal(446, window.ComboBoxEx1.Width)
                           Assert.True(window.TextBoxX1.Visible AndAlso window.ButtonX6.Visible AndAlso window.ButtonX7.Visible)
                           Assert.False(window.ButtonX22.Visible)
                           Ui.Raise(window.SwitchButton5, "OnClick")
                           Assert.Equal(687, window.ComboBoxEx1.Width)
                           Assert.False(window.TextBoxX1.Visible OrElse window.ButtonX6.Visible OrElse window.ButtonX7.Visible)
                       End Sub)
    End Sub

    <Fact>
    Public Sub DownloadFolderIsBrowsedForAndReset()
        Ui.WithBrowser(Sub(window)
                           Ui.OpenSettings(window)
                           ' The download folder box starts as C:/. SelectedPath is set beforehand
                           ' so the dialog opened by Button17 starts there, and the second action
                           ' given to Ui.Answering clicks that dialog's OK button.
                           Assert.Equal("C:/", window.TextBoxX4.Text)
                           window.FolderBrowserDialog1.SelectedPath = Path.GetTempPath()
                           Ui.Answering(Sub() window.Button17.PerformClick(),
                                        Sub(dialog) Ui.AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick())
                           Assert.Equal(window.FolderBrowserDialog1.SelectedPath, window.TextBoxX4.Text)
                           Assert.NotEqual("C:/", window.TextBoxX4.Text)
                           ' Button16 puts the default folder back.
                           window.Button16.PerformClick()
                           Assert.Equal("C:/", window.TextBoxX4.Text)
                       End Sub)
    End Sub

    <Fact>
    Public Sub FeatureButtonsOpenTheirWindows()
        Ui.WithBrowser(Sub(window)
                           window.MenuButton.PerformClick()
                           Hover(window.Button41)
                           ' Buttons and titles are paired by index, so both arrays must keep the
                           ' same length and order; each click must leave a visible form with that
                           ' title open.
                           Dim buttons As Button() = {window.Button37, window.Button42, window.Button43, window.Button38, window.Button40, window.Button34, window.Button14}
                           Dim titles As String() = {"Features", "History", "Bookmarks", "Developer", "Downloader", "Media", "Screenshot"}
                           For i As Integer = 0 To buttons.Length - 1
                               Dim title As String = titles(i)
                               buttons(i).PerformClick()
                               Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(f) f.Visible AndAlso f.Text = title)
                           Next
                       End Sub)
    End Sub

    <Fact>
    Public Sub EachNoteLoadsAndSavesItsOwnSettingAndSwitchesTransparency()
        Ui.WithBrowser(Sub(window)
                           ' The note buttons are listed in note order, which is not their name
                           ' order: Button8 opens note 1, Button7 opens note 2, then Button9 to
                           ' Button13 open notes 3 to 7.
                           Dim buttons As Button() = {window.Button8, window.Button7, window.Button9, window.Button10, window.Button11, window.Button12, window.Button13}
                           window.MenuButton.PerformClick()
                           Hover(window.Button6, 6)
                           For n As Integer = 1 To 7
                               ' Note n uses the setting named by n copies of I, so note 3 reads
                               ' and writes setting III.
                               Dim setting As String = New String("I"c, n)
                               Atomic_Web_Browser.My.Settings(setting) = "kept " & n
                               buttons(n - 1).PerformClick()
                               Dim caption As String = "Notes N" & n
                               ' Single needs exactly one open form captioned Notes Nn, so each
                               ' note button must open just one form.
                               Dim note As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Text = caption)
                               Dim text As RichTextBox = Ui.Named(note, "RichTextBox1")
                               Assert.Equal("kept " & n, text.Text)
                               text.Text = "written " & n
                               ' The note's ButtonX1 writes the text back into its own setting,
                               ' and its SwitchButton1 sets the note's TransparencyKey to green.
                               CType(Ui.Named(note, "ButtonX1"), Button).PerformClick()
                               Assert.Equal("written " & n, Atomic_Web_Browser.My.Settings(setting))
                               Ui.Raise(Ui.Named(note, "SwitchButton1"), "OnClick")
                               Assert.Equal(Color.Green, note.TransparencyKey)
                           Next
                       End Sub)
    End Sub
End Class
