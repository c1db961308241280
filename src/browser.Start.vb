' When the form loads, it hides several panels and gives an "about:Blank" tab a docked WebBrowser.
' It then navigates the selected tab to the saved home page, unless that tab is "+", and starts
' Timer2. Timer2 polls the selection and starts Timer1 whenever the "+" tab is selected. Timer1
' adds a new "+" tab and turns the selected one into a blank browser tab. Each browser created has
' Done and Loading wired to it.
Partial Public Class browser
    Inherits System.Windows.Forms.Form

    Private WithEvents Garmetra_Print As System.Windows.Forms.Panel
    Private WithEvents Startmenu As System.Windows.Forms.Panel
    Private WithEvents Garmetra_Notes As System.Windows.Forms.Panel

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If TabControl1.SelectedTab.Text = "+" Then ' Frist clac on +tap then create new tap with empty text
            ' Stopping first keeps one click from creating several tabs, because Timer2 restarts
            ' this timer only while a "+" tab is selected.
            Timer1.Stop()
            ' The replacement "+" tab gets no close button, so it cannot be closed.
            Dim plusTab As DevComponents.DotNetBar.TabItem = TabControl1.CreateTab("+")
            plusTab.CloseButtonVisible = False
            TabControl1.SelectedTab.Text = "about:Blank"
            TabControl1.SelectedTab.CloseButtonVisible = True
            Dim browser As New WebBrowser
            browser.Dock = DockStyle.Fill
            TabControl1.SelectedTab.AttachedControl.Controls.Add(browser)
            AddHandler browser.DocumentCompleted, AddressOf Done
            AddHandler browser.ProgressChanged, AddressOf Loading
            browser.ScriptErrorsSuppressed = True
            ComboBoxEx1.Text = "" ' clear Url bar
        End If
    End Sub


    Private Sub browser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim visible As Boolean = False  'Hide valirshbales
        Full.Visible = False
        Empty.Visible = True
        TextBoxX4.Text = "C:/"
        TextBoxX5.Text = "www.homepage.example"
        Garmetra_Print.Visible = visible
        Garmetra_New.Visible = visible
        Garmetra_New.Visible = visible
        Garmetra_CLose.Visible = visible
        Garmetra_Features.Visible = visible
        Garmetra_Notes.Visible = visible
        Startmenu.Visible = visible

        If TabControl1.SelectedTab.Text = "about:Blank" Then ' Frist clac on +tap then create new tap with empty text
            Dim browser As New WebBrowser
            browser.Dock = DockStyle.Fill
            TabControl1.SelectedTab.AttachedControl.Controls.Add(browser)
            AddHandler browser.DocumentCompleted, AddressOf Done
            AddHandler browser.ProgressChanged, AddressOf Loading
            browser.ScriptErrorsSuppressed = True
            ComboBoxEx1.Text = "" ' clear Url bar
        End If
        Timer2.Start()
        Adds.CloseButtonVisible = False

        ' Controls(0) is cast to WebBrowser, so the selected tab must already hold a browser as
        ' its first control.
        If TabControl1.SelectedTab.Text <> "+" Then CType(TabControl1.SelectedTab.AttachedControl.Controls(0), WebBrowser).Navigate(My.Settings.HomePage)
        Button4.Hide()

        Settings.CloseButtonVisible = False
        ButtonX18.Visible = False
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If TabControl1.SelectedTab.Text = "+" Then Timer1.Start() ' Start timer1
    End Sub

End Class
