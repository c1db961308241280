' Runs a tabbed web-browser form in which each page tab's panel holds a docked WebBrowser, and the
' toolbar, address box and menu handlers reach that page through the selected tab's panel.
' Button32 and ButtonX13 build tabs whose browser raises Loading and Done. These two handlers
' drive the progress bar, the refresh and stop buttons, the address box and the bookmark indicator
' for the selected tab, while tab titles, the address drop-down and history take pages from
' background tabs as well. The Settings tab is checked before a page is touched. The start menu
' and its five hover panels share visibility state: hovering a menu button opens its own panel and
' closes the others one per mouse move, and many menu actions hide them all afterwards.
Partial Class browser
    Inherits System.Windows.Forms.Form

    Private Sub ComboBoxEx1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxEx1.Click
        ' When SwitchButton1 is on, clicking the address box brings up KeyboardControl1 so an
        ' address can be typed on screen.
        If SwitchButton1.Value Then KeyboardControl1.Show()
    End Sub

    Private Sub MenuButton_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles MenuButton.Click
        ' Toggles the start menu but hides the five hover panels in either case, so reopening the
        ' menu starts with no submenu showing.
        If Not Startmenu.Visible Then
            Startmenu.Visible = True
        Else
            Startmenu.Visible = False
        End If
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Garmetra_Notes.Visible = False
    End Sub

    Private Sub Button8_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Closes the selected tab whatever raised the click. The TabItem leaves Tabs and its
        ' panel, with the browser inside, leaves the Controls collection, and RecalcLayout lays
        ' the strip out again. Unlike TabItemClose1 and Button35_Click_1, the panel is not
        ' disposed here.
        Dim currentTab As DevComponents.DotNetBar.TabItem = TabControl1.SelectedTab
        TabControl1.Tabs.Remove(currentTab)
        TabControl1.Controls.Remove(currentTab.AttachedControl)
        TabControl1.RecalcLayout()
    End Sub

    Private Sub TabControl1_TabItemClose(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.TabStripActionEventArgs)
        ' Acts on the selected tab rather than reading the sender or e, and otherwise matches
        ' Button8_Click.
        Dim currentTab As DevComponents.DotNetBar.TabItem = TabControl1.SelectedTab
        TabControl1.Tabs.Remove(currentTab)
        TabControl1.Controls.Remove(currentTab.AttachedControl)
        TabControl1.RecalcLayout()
    End Sub

    Private Sub ButtonX7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX7.Click
        ' Every tab created in this class gets exactly one child, a docked WebBrowser. Each
        ' handler reads that browser back as Controls(0) of the selected tab's panel, so adding
        ' another control to a tab panel ahead of the browser would break every one of these
        ' casts. The Settings tab holds no browser, and the handlers leave it alone.
        If TabControl1.SelectedTab IsNot Settings Then CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).Navigate(ComboBoxEx1.Text)
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX1.Click
        ' The Settings test comes first, so AndAlso skips the cast when there is no browser.
        ' CanGoBack then limits the call to a page with an earlier history entry.
        If TabControl1.SelectedTab IsNot Settings AndAlso CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).CanGoBack Then CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).GoBack()
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX2.Click
        ' Same order as ButtonX1: the Settings check short-circuits before the cast, then
        ' CanGoForward gates the step forward.
        If TabControl1.SelectedTab IsNot Settings AndAlso CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).CanGoForward Then CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).GoForward()
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX3.Click
        If TabControl1.SelectedTab IsNot Settings Then CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).Refresh()
    End Sub

    Private Sub ButtonX4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX4.Click
        If TabControl1.SelectedTab IsNot Settings Then CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).Stop()
    End Sub

    Private Sub ButtonX5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX5.Click
        ' The home page is read from My.Settings.HomePage on each click, so a changed setting
        ' takes effect on the next press.
        If TabControl1.SelectedTab IsNot Settings Then CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).Navigate(My.Settings.HomePage)
    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The tab's caption is the text about:Blank, and the new browser loads nothing until a
        ' navigation is requested. No DocumentCompleted or ProgressChanged handler is attached, so
        ' Done and Loading don't follow this tab.
        Dim newTab As DevComponents.DotNetBar.TabItem = TabControl1.CreateTab("about:Blank")
        Dim browserControl As New WebBrowser()
        browserControl.Dock = DockStyle.Fill
        newTab.AttachedControl.Controls.Add(browserControl)
        TabControl1.SelectedTab = newTab
        ' Clearing the address box leaves it ready for the new tab's first address.
        ComboBoxEx1.Text = ""
    End Sub

    Private Sub WebBrowser1_Navigated(ByVal sender As Object, ByVal e As WebBrowserNavigatedEventArgs)
        ' Reads the title from the selected tab's browser, not from sender, and writes it to the
        ' selected tab.
        TabControl1.SelectedTab.Text = CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).DocumentTitle
    End Sub

    Private Sub ComboBoxEx1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ComboBoxEx1.KeyDown
        ' The Settings tab holds no page, so the address box then has nothing to load into.
        If TabControl1.SelectedTab Is Settings Then Return
        ' F12 is matched on KeyCode, so it fires with modifiers held. Enter below is compared with
        ' KeyData, which includes modifier flags, so Shift+Enter or Ctrl+Enter match neither
        ' branch.
        If e.KeyCode = Keys.F12 Then
            ComboBoxEx1.Text = "http://www." & ComboBoxEx1.Text & ".com"
            CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).Navigate(ComboBoxEx1.Text)
        ElseIf e.KeyData = Keys.Enter Then
            ' A dot is taken as the sign of an address, so example.org is loaded as typed while
            ' hello world becomes a search.
            If ComboBoxEx1.Text.Contains(".") Then
                CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).Navigate(ComboBoxEx1.Text)
                ' SuppressKeyPress keeps the Enter keystroke from reaching the combo box once
                ' navigation has started.
                e.SuppressKeyPress = True
                ' The box is cleared here. Done writes the loaded URL back when the tab's browser
                ' has Done attached and the page is in the selected tab.
                ComboBoxEx1.Text = ""
            Else
                ' EscapeDataString percent-encodes the query, so hello world is sent as
                ' q=hello%20world and a typed & can't split the query string.
                CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).Navigate("https://www.google.com.eg/webhp?hl=en&q=" & Uri.EscapeDataString(ComboBoxEx1.Text))
                e.SuppressKeyPress = True
                ComboBoxEx1.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' The End statement stops the whole application at once, closing every browser window, without
    ''' running Dispose, Finalize or other Visual Basic code such as closing handlers.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs)
        End
    End Sub

    Private Sub Button11_Click(ByVal sender As Object, ByVal e As EventArgs)
        CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).ShowPropertiesDialog()
    End Sub

    Private Sub Button15_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Opens a separate browser form with its own tabs, address box and menus.
        Dim newWindow As New browser()
        newWindow.Show()
    End Sub

    Private Sub Button13_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' My.Forms keeps one default instance per form, so repeated clicks show the same Developer
        ' window rather than new ones. The History, BookMarks, Media and Downloader buttons work
        ' the same way.
        My.Forms.Developer.Show()
    End Sub

    Private Sub Button12_Click(ByVal sender As Object, ByVal e As EventArgs)
        CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).ShowSaveAsDialog()
    End Sub

    Private Sub Button9_Click(ByVal sender As Object, ByVal e As EventArgs)
        My.Forms.History.Show()
    End Sub

    ''' <summary>True when the page, a tab's browser, is in the selected tab.</summary>
    Private Function InSelectedTab(ByVal page As Object) As Boolean
        ' A tab's browser is added straight into its tab's panel, so the browser's parent
        ' identifies its tab. Comparing that parent with the selected tab's panel tells whether
        ' the page is on screen.
        Return CType(page, Control).Parent Is TabControl1.SelectedTab.AttachedControl
    End Function

    Private Sub Loading(ByVal sender As Object, ByVal e As WebBrowserProgressChangedEventArgs)
        ' While a page loads, the refresh button is swapped for the stop button. Done swaps them
        ' back, so these two handlers must stay paired. Both show the selected tab's page alone.
        If Not InSelectedTab(sender) Then Return
        ButtonX3.Visible = False
        ButtonX4.Visible = True
        ' Maximum is set before Value, so the value is checked against the new range. CInt throws
        ' OverflowException for a Long beyond the Int32 range, and the empty Catch swallows that
        ' and anything the bar raises, leaving the bar as it was.
        Try
            ProgressBarX2.Maximum = CInt(e.MaximumProgress)
            ProgressBarX2.Value = CInt(e.CurrentProgress)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Done(ByVal sender As Object, ByVal e As WebBrowserDocumentCompletedEventArgs)
        ' Every tab's browser raises this handler, so the page is the sender. The bookmark indicator,
        ' the refresh and stop buttons and the address box show the selected tab alone, so a page
        ' that completes in another tab leaves them as they are.
        Dim shown As Boolean = InSelectedTab(sender)
        ' AndAlso means the bookmarks list is read only for the selected tab's page. The URL
        ' string must equal a list item exactly, and when it does this step changes nothing, so
        ' the indicator keeps its previous state.
        If shown AndAlso Not My.Forms.BookMarks.ListBox1.Items.Contains(CType(sender, WebBrowser).Url.ToString()) Then
            Empty.Visible = True
            Full.Visible = False
        End If
        If shown Then
            ButtonX3.Visible = True
            ButtonX4.Visible = False
        End If
        ' Every completed page, shown or not, adds its URL to the drop-down. Items.Add keeps
        ' duplicates, so reloading a page lists it again, and a page with frames raises
        ' DocumentCompleted more than once.
        ComboBoxEx1.Items.Add(CType(sender, WebBrowser).Url.ToString())
        ' Only the selected tab's page rewrites the address box, so a background tab finishing
        ' doesn't overwrite what is being typed.
        If shown Then ComboBoxEx1.Text = CType(sender, WebBrowser).Url.ToString()
        ' The page's own tab takes the document title once loading completes. An empty title
        ' leaves the tab with empty text.
        CType(CType(sender, Control).Parent, DevComponents.DotNetBar.TabControlPanel).TabItem.Text = CType(sender, WebBrowser).DocumentTitle
        ' The three steps share one Try in order. A throw while building the listbox entry, for
        ' example from Document.Url, stops all three. A throw from Add.ItemData leaves the entry
        ' listed but My.Settings.History unchanged.
        Try
            ' The entry is the time of day as a TimeSpan string, three spaces, the document title,
            ' a spaced dash, then the URL.
            My.Forms.History.ListBox1.Items.Add(TimeOfDay.TimeOfDay.ToString() & "   " & CType(sender, WebBrowser).DocumentTitle & " - " & CType(sender, WebBrowser).Document.Url.ToString())
            My.Settings.History = Add.ItemData(TimeOfDay.TimeOfDay.ToString() & "   " & CType(sender, WebBrowser).DocumentTitle & " - " & CType(sender, WebBrowser).Document.Url.ToString())
            ' Setting a ListBox's Text selects the item whose text matches the saved history
            ' string, if there is one.
            My.Forms.History.ListBox1.Text = My.Settings.History
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button10_Click(ByVal sender As Object, ByVal e As EventArgs)
        My.Forms.BookMarks.Show()
    End Sub

    Private Sub Button15_Click_1(ByVal sender As Object, ByVal e As EventArgs)
        Dim newWindow As New browser()
        newWindow.Show()
    End Sub

    Private Sub Button10_Click_1(ByVal sender As Object, ByVal e As EventArgs)
        My.Forms.BookMarks.Show()
    End Sub

    Private Sub Button9_Click_1(ByVal sender As Object, ByVal e As EventArgs)
        My.Forms.History.Show()
    End Sub

    Private Sub Button13_Click_1(ByVal sender As Object, ByVal e As EventArgs)
        My.Forms.Developer.Show()
    End Sub

    Private Sub Button14_Click(ByVal sender As Object, ByVal e As EventArgs)
        My.Forms.Media.Show()
    End Sub

    Private Sub Button3_Click_1(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Button7_Click_1(ByVal sender As Object, ByVal e As EventArgs)
        ' Same tab setup as Button7_Click, also without Done or Loading attached.
        Dim newTab As DevComponents.DotNetBar.TabItem = TabControl1.CreateTab("about:Blank")
        Dim browserControl As New WebBrowser()
        browserControl.Dock = DockStyle.Fill
        newTab.AttachedControl.Controls.Add(browserControl)
        TabControl1.SelectedTab = newTab
        ComboBoxEx1.Text = ""
    End Sub

    Private Sub Button8_Click_1(ByVal sender As Object, ByVal e As EventArgs)
        ' Same as Button8_Click: it closes the selected tab without disposing its panel.
        Dim currentTab As DevComponents.DotNetBar.TabItem = TabControl1.SelectedTab
        TabControl1.Tabs.Remove(currentTab)
        TabControl1.Controls.Remove(currentTab.AttachedControl)
        TabControl1.RecalcLayout()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Options.Visible = True
        ' Options is shown with its close button hidden.
        Options.CloseButtonVisible = False
    End Sub

    Private Sub ButtonX9_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub ButtonX8_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As EventArgs)
        Settings.Visible = True
    End Sub

    Private Sub ButtonX13_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The caption stays as this wait text until Done replaces it with the page's title.
        Dim newTab As DevComponents.DotNetBar.TabItem = TabControl1.CreateTab("Testing The Speed Please Wait ....")
        Dim browserControl As New WebBrowser()
        browserControl.Dock = DockStyle.Fill
        newTab.AttachedControl.Controls.Add(browserControl)
        ' Both handlers are attached before the tab is selected and navigation starts, so the
        ' page's first progress and completion events already reach them.
        AddHandler browserControl.DocumentCompleted, AddressOf Done
        AddHandler browserControl.ProgressChanged, AddressOf Loading
        TabControl1.SelectedTab = newTab
        ' Navigation starts right after the tab is selected, so this tab is the one that the
        ' progress and completion handlers show.
        browserControl.Navigate("http://www.speedtest.net")
    End Sub

    Private Sub Button15_Click_2(ByVal sender As Object, ByVal e As EventArgs)
        Dim newWindow As New browser()
        newWindow.Show()
    End Sub

    Private Sub Button7_Click_2(ByVal sender As Object, ByVal e As EventArgs)
        Dim newTab As DevComponents.DotNetBar.TabItem = TabControl1.CreateTab("about:Blank")
        Dim browserControl As New WebBrowser()
        browserControl.Dock = DockStyle.Fill
        newTab.AttachedControl.Controls.Add(browserControl)
        TabControl1.SelectedTab = newTab
        ComboBoxEx1.Text = ""
    End Sub

    Private Sub Button8_Click_2(ByVal sender As Object, ByVal e As EventArgs)
        Dim currentTab As DevComponents.DotNetBar.TabItem = TabControl1.SelectedTab
        TabControl1.Tabs.Remove(currentTab)
        TabControl1.Controls.Remove(currentTab.AttachedControl)
        TabControl1.RecalcLayout()
    End Sub

    Private Sub Button10_Click_2(ByVal sender As Object, ByVal e As EventArgs)
        My.Forms.BookMarks.Show()
    End Sub

    Private Sub Button9_Click_2(ByVal sender As Object, ByVal e As EventArgs)
        My.Forms.History.Show()
    End Sub

    Private Sub Button29_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' Each MouseMove makes one change. New is shown if hidden, or else the first visible of
        ' Close, Features and Print is hidden. MouseMove repeats while the pointer moves, so the
        ' other panels close one per event.
        If Not Garmetra_New.Visible Then
            Garmetra_New.Visible = True
        ElseIf Garmetra_CLose.Visible Then
            Garmetra_CLose.Visible = False
        ElseIf Garmetra_Features.Visible Then
            Garmetra_Features.Visible = False
        ElseIf Garmetra_Print.Visible Then
            Garmetra_Print.Visible = False
        End If
    End Sub

    Private Sub Button30_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' New is hidden before Close is shown. With New and Features open, the first move hides
        ' New, the second shows Close and the third hides Features.
        If Garmetra_New.Visible Then
            Garmetra_New.Visible = False
        ElseIf Not Garmetra_CLose.Visible Then
            Garmetra_CLose.Visible = True
        ElseIf Garmetra_Features.Visible Then
            Garmetra_Features.Visible = False
        ElseIf Garmetra_Print.Visible Then
            Garmetra_Print.Visible = False
        End If
    End Sub

    Private Sub Button41_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' Features is third in this chain, so New and Close are hidden first. With only New
        ' showing, the first move hides New and the second opens Features.
        If Garmetra_New.Visible Then
            Garmetra_New.Visible = False
        ElseIf Garmetra_CLose.Visible Then
            Garmetra_CLose.Visible = False
        ElseIf Not Garmetra_Features.Visible Then
            Garmetra_Features.Visible = True
        ElseIf Garmetra_Print.Visible Then
            Garmetra_Print.Visible = False
        End If
    End Sub

    Private Sub browser_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Click
        ' A click on the form's own surface hides the five hover panels but leaves Startmenu as it
        ' is.
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Garmetra_Notes.Visible = False
    End Sub

    Private Sub Button44_Click(ByVal sender As Object, ByVal e As EventArgs)
        CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).ShowSaveAsDialog()
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Button46_Click(ByVal sender As Object, ByVal e As EventArgs)
        CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).ShowPropertiesDialog()
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Button47_Click(ByVal sender As Object, ByVal e As EventArgs)
        MsgBox("This Browser Isn't Famous enough But It's Very PowerFull ,, Hope You Like It By Jordan Pike ,, 555-0100 ,, https://jordanpike.example ", MsgBoxStyle.Information, "About")
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Button45_Click(ByVal sender As Object, ByVal e As EventArgs)
        End
    End Sub

    Private Sub Button1_Click_2(ByVal sender As Object, ByVal e As EventArgs)
        CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).ShowPrintPreviewDialog()
    End Sub

    Private Sub Button3_Click_2(ByVal sender As Object, ByVal e As EventArgs)
        CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).ShowPageSetupDialog()
    End Sub

    Private Sub Button5_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' Print opens first, and later moves hide New, Close and Features one per event. With
        ' Close open, the first move shows Print and the second hides Close.
        If Not Garmetra_Print.Visible Then
            Garmetra_Print.Visible = True
        ElseIf Garmetra_New.Visible Then
            Garmetra_New.Visible = False
        ElseIf Garmetra_CLose.Visible Then
            Garmetra_CLose.Visible = False
        ElseIf Garmetra_Features.Visible Then
            Garmetra_Features.Visible = False
        End If
    End Sub

    Private Sub Button2_Click_1(ByVal sender As Object, ByVal e As EventArgs)
        CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).ShowPrintDialog()
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Button1_Click_3(ByVal sender As Object, ByVal e As EventArgs)
        CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).ShowPrintPreviewDialog()
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Button3_Click_3(ByVal sender As Object, ByVal e As EventArgs)
        CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).ShowPageSetupDialog()
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Button31_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newWindow As New browser()
        newWindow.Show()
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Button36_Click(ByVal sender As Object, ByVal e As EventArgs)
        End
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Button35_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim currentTab As DevComponents.DotNetBar.TabItem = TabControl1.SelectedTab
        TabControl1.Tabs.Remove(currentTab)
        TabControl1.Controls.Remove(currentTab.AttachedControl)
        TabControl1.RecalcLayout()
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Button32_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button32.Click
        Dim newTab As DevComponents.DotNetBar.TabItem = TabControl1.CreateTab("about:Blank")
        Dim browserControl As New WebBrowser()
        browserControl.Dock = DockStyle.Fill
        newTab.AttachedControl.Controls.Add(browserControl)
        ' Attaching both handlers here gives this tab's page progress, title, address box,
        ' bookmark and history updates. The Button7 handlers' tabs lack them.
        AddHandler browserControl.DocumentCompleted, AddressOf Done
        AddHandler browserControl.ProgressChanged, AddressOf Loading
        TabControl1.SelectedTab = newTab
        ComboBoxEx1.Text = ""
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    ''' <summary>
    ''' This acts on the tab whose close button was clicked, the sender, and afterwards closes all
    ''' menus.
    ''' </summary>
    Private Sub TabControl1_TabItemClose1(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.TabStripActionEventArgs) Handles TabControl1.TabItemClose
        ' The cast relies on the tab control passing the closing TabItem as sender, so this closes
        ' the tab whose button was clicked even when another tab is selected.
        Dim currentTab As DevComponents.DotNetBar.TabItem = CType(sender, DevComponents.DotNetBar.TabItem)
        TabControl1.Tabs.Remove(currentTab)
        TabControl1.Controls.Remove(currentTab.AttachedControl)
        ' Disposing the panel also disposes its child controls, so the tab's WebBrowser is
        ' released with it.
        currentTab.AttachedControl.Dispose()
        ' RecalcLayout makes the tab strip lay itself out again without the removed tab.
        TabControl1.RecalcLayout()
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Button31_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button31.Click
        Dim newWindow As New browser()
        newWindow.Show()
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Button36_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button36.Click
        End
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Button35_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button35.Click
        ' Closes the selected tab the way TabItemClose1 closes the clicked one, disposing its
        ' panel and the browser inside.
        Dim currentTab As DevComponents.DotNetBar.TabItem = TabControl1.SelectedTab
        TabControl1.Tabs.Remove(currentTab)
        TabControl1.Controls.Remove(currentTab.AttachedControl)
        currentTab.AttachedControl.Dispose()
        TabControl1.RecalcLayout()
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        ' The Settings guard skips only the dialog, so the menus still close when there is no page
        ' to print.
        If TabControl1.SelectedTab IsNot Settings Then CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).ShowPrintDialog()
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Button1_Click_4(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        If TabControl1.SelectedTab IsNot Settings Then CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).ShowPrintPreviewDialog()
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Button3_Click_4(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        If TabControl1.SelectedTab IsNot Settings Then CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).ShowPageSetupDialog()
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Button39_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button39.Click
        Settings.Visible = True
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub ButtonX18_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX18.Click
        ' ButtonX18 to ButtonX21 each hide the Settings tab again.
        Settings.Visible = False
    End Sub

    Private Sub ButtonX19_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX19.Click
        Settings.Visible = False
    End Sub

    Private Sub ButtonX20_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX20.Click
        Settings.Visible = False
    End Sub

    Private Sub ButtonX21_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX21.Click
        Settings.Visible = False
    End Sub

    Private Sub Button37_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button37.Click
        My.Forms.Fea.Show()
    End Sub

    Private Sub Button42_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button42.Click
        My.Forms.History.Show()
    End Sub

    Private Sub Button43_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button43.Click
        My.Forms.BookMarks.Show()
    End Sub

    Private Sub Button38_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button38.Click
        My.Forms.Developer.Show()
    End Sub

    Private Sub Button40_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button40.Click
        My.Forms.Downloader.Show()
    End Sub

    Private Sub Button34_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button34.Click
        My.Forms.Media.Show()
    End Sub

    Private Sub Button17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button17.Click
        ' The ShowDialog result isn't checked, so on Cancel the box receives whatever SelectedPath
        ' the dialog held before.
        FolderBrowserDialog1.ShowDialog()
        TextBoxX4.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub Button16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button16.Click
        ' Resets the chosen folder to the C drive root, written with a forward slash.
        TextBoxX4.Text = "C:/"
    End Sub

    Private Sub SwitchButton4_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SwitchButton4.ValueChanged
        ' Each branch builds a new effect object and calls ShowEffect twice. The first call has
        ' only the top bar size set, and the second comes after the bottom and left sizes are set.
        ' On gives top 160, bottom 0 and left 25; off gives 0 for all three.
        If SwitchButton4.Value Then
            Dim glassOn As New rtaGlassEffectsLib.rtaGlassEffect()
            glassOn.TopBarSize = 160
            glassOn.ShowEffect(Me)
            glassOn.BottomBarSize = 0
            glassOn.LeftBarSize = 25
            glassOn.ShowEffect(Me)
        Else
            Dim glassOff As New rtaGlassEffectsLib.rtaGlassEffect()
            glassOff.TopBarSize = 0
            glassOff.ShowEffect(Me)
            glassOff.BottomBarSize = 0
            glassOff.LeftBarSize = 0
            glassOff.ShowEffect(Me)
        End If
    End Sub

    Private Sub Button29_MouseMove1(ByVal sender As Object, ByVal e As MouseEventArgs)
    End Sub

    Private Sub Button33_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Button47_Click_1(ByVal sender As Object, ByVal e As EventArgs)
        MsgBox("This Browser Isn't Famous enough But It's Very PowerFull ,, Hope You Like It By Jordan Pike ,, 555-0100 ,, https://jordanpike.example ", MsgBoxStyle.Information, "About")
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Button46_Click_1(ByVal sender As Object, ByVal e As EventArgs)
        CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).ShowPropertiesDialog()
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Button44_Click_1(ByVal sender As Object, ByVal e As EventArgs)
        CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).ShowSaveAsDialog()
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
    End Sub

    Private Sub Panel2_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
    End Sub

    Private Sub ComboBoxEx1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxEx1.SelectedIndexChanged
    End Sub

    Private Sub Button29_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button29.Click
    End Sub

    Private Sub Button29_MouseMove2(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Button29.MouseMove
        ' This is Button29's MouseMove chain with Notes added as a fifth panel. With Print and
        ' Notes open and New hidden, the first move shows New, the second hides Print and the
        ' third hides Notes.
        If Not Garmetra_New.Visible Then
            Garmetra_New.Visible = True
        ElseIf Garmetra_CLose.Visible Then
            Garmetra_CLose.Visible = False
        ElseIf Garmetra_Features.Visible Then
            Garmetra_Features.Visible = False
        ElseIf Garmetra_Print.Visible Then
            Garmetra_Print.Visible = False
        ElseIf Garmetra_Notes.Visible Then
            Garmetra_Notes.Visible = False
        End If
    End Sub
End Class
