' Runs the start menu, home-page and search-engine settings, the speed-test tab, search and go
' navigation, and bookmarking for the browser form. Hovering over a start-menu button changes at
' most one Garmetra flyout panel per mouse move, while menu commands close every panel at once.
' Search, go and page commands act on the selected tab's first child control, cast to WebBrowser,
' and skip the Settings tab. The search radio buttons store a URL prefix in My.Settings.Search,
' which the search button later completes with the encoded query. Clicking Empty starts Timer5,
' whose first tick bookmarks the current page and stops the timer.
Imports DevComponents.DotNetBar

Partial Public Class browser
    Inherits System.Windows.Forms.Form

#Region "Start Menu And Home Page"

    ''' <summary>
    ''' Each mouse move changes only the first panel in the chain that is not yet in its target
    ''' state, so repeated moves settle on Close shown and the other four hidden. For example, with
    ''' New and Print visible, the first move hides New, the second shows Close and the third hides
    ''' Print.
    ''' </summary>
    Private Sub Button30_MouseMove1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button30.MouseMove
        If Garmetra_New.Visible = True Then
            Garmetra_New.Visible = False

        Else
            If Garmetra_CLose.Visible = False Then
                Garmetra_CLose.Visible = True
            Else
                If Garmetra_Features.Visible = True Then
                    Garmetra_Features.Visible = False
                Else
                    If Garmetra_Print.Visible = True Then
                        Garmetra_Print.Visible = False
                    Else
                        If Garmetra_Notes.Visible = True Then
                            Garmetra_Notes.Visible = False
                        End If
                    End If


                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each move fixes one panel in the order New, Close, Features, Print, Notes, so hovering long
    ''' enough leaves only Features visible.
    ''' </summary>
    Private Sub Button41_MouseMove1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button41.MouseMove
        If Garmetra_New.Visible = True Then
            Garmetra_New.Visible = False

        Else
            If Garmetra_CLose.Visible = True Then
                Garmetra_CLose.Visible = False
            Else
                If Garmetra_Features.Visible = False Then
                    Garmetra_Features.Visible = True
                Else
                    If Garmetra_Print.Visible = True Then
                        Garmetra_Print.Visible = False
                    Else
                        If Garmetra_Notes.Visible = True Then
                            Garmetra_Notes.Visible = False
                        End If
                    End If


                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Controls(0) of the selected tab's panel must be a WebBrowser, as ButtonX17 builds it, or the
    ''' CType throws InvalidCastException; the Settings tab, which holds none, is left alone. The
    ''' panels are hidden only after the modal dialog returns.
    ''' </summary>
    Private Sub Button44_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        If TabControl1.SelectedTab IsNot Settings Then CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).ShowSaveAsDialog()
        ' The panels close even on the Settings tab, where no dialog opens.
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
        Garmetra_Notes.Visible = False
    End Sub

    Private Sub Button46_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        ' Needs the same Controls(0) WebBrowser as Button44, and it also skips the Settings tab.
        If TabControl1.SelectedTab IsNot Settings Then CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).ShowPropertiesDialog()
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
        Garmetra_Notes.Visible = False
    End Sub

    Private Sub Button47_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        MsgBox("This Browser Isn't Famous enough But It's Very PowerFull ,, Hope You Like It By Example Team ,, John Doe ,, 555-0100 ,, https://social.example/johndoe ", MsgBoxStyle.Information, "About")
        ' MsgBox is modal, so the start menu and panels close only after the About box is
        ' dismissed.
        Garmetra_CLose.Visible = False
        Garmetra_New.Visible = False
        Garmetra_Features.Visible = False
        Garmetra_Print.Visible = False
        Startmenu.Visible = False
        Garmetra_Notes.Visible = False
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, and the form's closing events are not raised.
    ''' </summary>
    Private Sub Button45_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        End
    End Sub

    ''' <summary>
    ''' Shows Print on the first move if it is hidden, then hides New, Close, Features and Notes one
    ''' per move, so hovering leaves only Print visible.
    ''' </summary>
    Private Sub Button5_MouseMove1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button5.MouseMove
        If Garmetra_Print.Visible = False Then
            Garmetra_Print.Visible = True
        Else

            If Garmetra_New.Visible = True Then
                Garmetra_New.Visible = False
            Else
                If Garmetra_CLose.Visible = True Then
                    Garmetra_CLose.Visible = False
                Else
                    If Garmetra_Features.Visible = True Then
                        Garmetra_Features.Visible = False
                    Else
                        If Garmetra_Notes.Visible = True Then
                            Garmetra_Notes.Visible = False
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Hides Print, New and Close in turn, then shows Features, then Notes, so hovering ends with
    ''' Features and Notes visible and the other three hidden.
    ''' </summary>
    Private Sub Button6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button6.MouseMove

        If Garmetra_Print.Visible = True Then
            Garmetra_Print.Visible = False
        Else
            If Garmetra_New.Visible = True Then
                Garmetra_New.Visible = False
            Else
                If Garmetra_CLose.Visible = True Then
                    Garmetra_CLose.Visible = False
                Else
                    If Garmetra_Features.Visible = False Then
                        Garmetra_Features.Visible = True
                    Else
                        If Garmetra_Notes.Visible = False Then
                            Garmetra_Notes.Visible = True
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub Button8_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Notes_N1.Show()
    End Sub

    Private Sub Button7_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Notes_N2.Show()
    End Sub

    Private Sub Button9_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Notes_N3.Show()
    End Sub

    Private Sub Button10_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Notes_N4.Show()
    End Sub

    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Notes_N5.Show()
    End Sub

    Private Sub Button12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Notes_N6.Show()
    End Sub

    Private Sub Button13_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Notes_N7.Show()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Resets the text box and the stored home page to the same fixed address, so the two agree
    ''' without pressing Button19.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        TextBoxX5.Text = "WWW.StartPage.example"
        My.Settings.HomePage = "WWW.StartPage.example"
    End Sub

    Private Sub Button19_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' The text is stored as typed, with no check that it is a valid address.
        My.Settings.HomePage = TextBoxX5.Text
        MsgBox("Done .. Current Hompage : " & TextBoxX5.Text)
    End Sub
#End Region

#Region "Search Engines And Notes"

    ''' <summary>
    ''' CheckedChanged fires for the button being unchecked as well as the one being checked, so the
    ''' Checked test lets only the newly chosen engine write its prefix. Each prefix ends where the
    ''' query belongs, because ButtonX6 appends the encoded text directly.
    ''' </summary>
    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        If RadioButton14.Checked = True Then
            My.Settings.Search = "https://www.google.com.eg/#q="
        End If
    End Sub

    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        If RadioButton13.Checked = True Then
            My.Settings.Search = "http://maktoob.search.yahoo.com/search;_ylt=A7x9QaKM7wRTmyIAP5jSlQx.?p="
        End If
    End Sub

    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        If RadioButton12.Checked = True Then
            My.Settings.Search = "http://www.bing.com/search?q="
        End If
    End Sub

    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        If RadioButton11.Checked = True Then
            My.Settings.Search = "http://en.wikipedia.org/w/index.php?search="
        End If
    End Sub

    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        If RadioButton10.Checked = True Then
            My.Settings.Search = "http://www.youtube.com/results?search_query="
        End If
    End Sub

    Private Sub Button8_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Notes_N1.Show()
    End Sub

    Private Sub Button7_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Notes_N2.Show()
    End Sub

    Private Sub Button9_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Notes_N3.Show()
    End Sub

    Private Sub Button10_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Notes_N4.Show()
    End Sub

    Private Sub Button11_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Notes_N5.Show()
    End Sub

    Private Sub Button12_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Notes_N6.Show()
    End Sub

    Private Sub Button13_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Notes_N7.Show()
    End Sub
#End Region

#Region "SpeedTest"

    Private Sub ButtonX17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX17.Click
        ' ButtonX17 opens a new tab each time it is clicked. The browser is added as the panel's
        ' first control, which is where the Controls(0) casts in the other handlers look for it.
        Dim newTab As TabItem = TabControl1.CreateTab("Testing The Speed Please Wait ....")
        Dim browserControl As New WebBrowser
        browserControl.Dock = System.Windows.Forms.DockStyle.Fill
        newTab.AttachedControl.Controls.Add(browserControl)
        ' The handlers are attached and the tab is selected before Navigate, so the first progress
        ' and completion events of the load are caught.
        AddHandler browserControl.DocumentCompleted, AddressOf Done
        AddHandler browserControl.ProgressChanged, AddressOf Loading
        Me.TabControl1.SelectedTab = newTab
        browserControl.Navigate("http://www.speedtest.net")
    End Sub

#End Region

#Region "Search Mode Switch"

    ''' <summary>
    ''' The two layouts trade width. In search mode the address box narrows from 687 to 446 pixels,
    ''' freeing 241 pixels for the query box and its buttons. In go mode the box widens again and
    ''' only ButtonX22 stays next to it.
    ''' </summary>
    Private Sub SwitchButton5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchButton5.ValueChanged
        If SwitchButton5.Value = True Then
            ComboBoxEx1.Width = 446
            ButtonX22.Visible = False
            ButtonX7.Visible = True
            TextBoxX1.Visible = True
            ButtonX6.Visible = True
        ElseIf Not SwitchButton5.Value = True Then
            TextBoxX1.Visible = False
            ButtonX6.Visible = False
            ButtonX22.Visible = True
            ButtonX7.Visible = False
            ComboBoxEx1.Width = 687
        End If

    End Sub

#End Region

#Region "GO Button"
    Private Sub ButtonX22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX22.Click
        ' The combo box text is passed to Navigate unchanged, so the WebBrowser control itself
        ' must accept the address form the user typed.
        If TabControl1.SelectedTab IsNot Settings Then CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).Navigate(ComboBoxEx1.Text)
    End Sub
#End Region

#Region "Search"

    Private Sub ButtonX6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX6.Click
        ' The query is percent-encoded, so spaces, &, # and + reach the engine as typed. For a
        ' prefix P and the text "cats", the target is P followed by "cats".
        If TabControl1.SelectedTab IsNot Settings Then CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).Navigate(My.Settings.Search & Uri.EscapeDataString(TextBoxX1.Text))
    End Sub
#End Region

#Region "SCREEN_SHOT"


    Private Sub Button14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        shot.Show()
    End Sub

#End Region

#Region "Clear History"
    Private Sub ButtonX15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX15.Click
        ' Only the items in History's list box are cleared, and no other history store is touched
        ' here.
        History.ListBox1.Items.Clear()
    End Sub
#End Region

#Region "GroupBoxTab"
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
#End Region

#Region "BookMarkControl"
    ''' <summary>
    ''' Each branch stops the timer on its first tick, so one Empty click leads to at most one
    ''' bookmark attempt or message.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' The Settings tab holds no page, and Url is Nothing before any page has loaded; there is
        ' then nothing to bookmark.
        If TabControl1.SelectedTab Is Settings OrElse CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).Url Is Nothing Then
            Timer5.Stop()
            Return
        End If
        ' The match is an exact string comparison on Url.ToString.
        If BookMarks.ListBox1.Items.Contains(CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).Url.ToString) Then
            Timer5.Stop()
            MsgBox("The Site Is Already Bookmarked", MsgBoxStyle.Information, "Bookmarks")
            Empty.Visible = False
            Full.Visible = True

        Else

            Timer5.Stop()
            MsgBox("The Site Is Bookmarked Successfully", MsgBoxStyle.Information, "Bookmarks")
            BookMarks.ListBox1.Items.Add(CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).Url.ToString)
            ' The value Add.ItemData returns for the URL becomes the stored BookMark setting and
            ' is then assigned as the list box's Text, which selects a matching item if one
            ' exists.
            My.Settings.BookMark = Add.ItemData(CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).Url.ToString)
            BookMarks.ListBox1.Text = My.Settings.BookMark
            ' Both outcomes leave the page marked as bookmarked, with Empty hidden and Full shown.
            Empty.Visible = False
            Full.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Bookmarking runs on Timer5's tick, not here, so the click only arms the timer.
    ''' </summary>
    Private Sub Empty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Empty.Click
        Timer5.Start()
    End Sub
#End Region
End Class
