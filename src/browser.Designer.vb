<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class browser
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Garmetra_Notes = New System.Windows.Forms.Panel()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Garmetra_Print = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Garmetra_Features = New System.Windows.Forms.Panel()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Garmetra_CLose = New System.Windows.Forms.Panel()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Garmetra_New = New System.Windows.Forms.Panel()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Startmenu = New System.Windows.Forms.Panel()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.KeyboardControl1 = New DevComponents.DotNetBar.Keyboard.KeyboardControl()
        Me.MenuButton = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.ComboBoxEx1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ButtonX22 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.Full = New System.Windows.Forms.PictureBox()
        Me.Empty = New System.Windows.Forms.PictureBox()
        Me.ProgressBarX2 = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TabControl1 = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBoxX5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBoxX4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SwitchButton4 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.ButtonX18 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX19 = New DevComponents.DotNetBar.ButtonX()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton5 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.ButtonX20 = New DevComponents.DotNetBar.ButtonX()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.SwitchButton1 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ButtonX15 = New DevComponents.DotNetBar.ButtonX()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ButtonX17 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX21 = New DevComponents.DotNetBar.ButtonX()
        Me.Add = New DevComponents.DotNetBar.TabItem()
        Me.Settings = New DevComponents.DotNetBar.TabItem()
        Me.Adds = New DevComponents.DotNetBar.TabItem()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Garmetra_Notes.SuspendLayout()
        Me.Garmetra_Print.SuspendLayout()
        Me.Garmetra_Features.SuspendLayout()
        Me.Garmetra_CLose.SuspendLayout()
        Me.Garmetra_New.SuspendLayout()
        Me.Startmenu.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Garmetra_Notes
        '
        Me.Garmetra_Notes.Controls.Add(Me.Button8)
        Me.Garmetra_Notes.Controls.Add(Me.Button7)
        Me.Garmetra_Notes.Controls.Add(Me.Button9)
        Me.Garmetra_Notes.Controls.Add(Me.Button10)
        Me.Garmetra_Notes.Controls.Add(Me.Button11)
        Me.Garmetra_Notes.Controls.Add(Me.Button12)
        Me.Garmetra_Notes.Controls.Add(Me.Button13)
        Me.Garmetra_Notes.Location = New System.Drawing.Point(136, 138)
        Me.Garmetra_Notes.Size = New System.Drawing.Size(130, 184)
        Me.Garmetra_Notes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Garmetra_Notes.BackColor = System.Drawing.Color.White
        Me.Garmetra_Notes.Name = "Garmetra_Notes"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(0, 0)
        Me.Button8.Size = New System.Drawing.Size(128, 26)
        Me.Button8.Text = "Notes N1"
        Me.Button8.Name = "Button8"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(0, 26)
        Me.Button7.Size = New System.Drawing.Size(128, 26)
        Me.Button7.Text = "Notes N2"
        Me.Button7.Name = "Button7"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(0, 52)
        Me.Button9.Size = New System.Drawing.Size(128, 26)
        Me.Button9.Text = "Notes N3"
        Me.Button9.Name = "Button9"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(0, 78)
        Me.Button10.Size = New System.Drawing.Size(128, 26)
        Me.Button10.Text = "Notes N4"
        Me.Button10.Name = "Button10"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(0, 104)
        Me.Button11.Size = New System.Drawing.Size(128, 26)
        Me.Button11.Text = "Notes N5"
        Me.Button11.Name = "Button11"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(0, 130)
        Me.Button12.Size = New System.Drawing.Size(128, 26)
        Me.Button12.Text = "Notes N6"
        Me.Button12.Name = "Button12"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(0, 156)
        Me.Button13.Size = New System.Drawing.Size(128, 26)
        Me.Button13.Text = "Notes N7"
        Me.Button13.Name = "Button13"
        '
        'Garmetra_Print
        '
        Me.Garmetra_Print.Controls.Add(Me.Button2)
        Me.Garmetra_Print.Controls.Add(Me.Button1)
        Me.Garmetra_Print.Controls.Add(Me.Button3)
        Me.Garmetra_Print.Location = New System.Drawing.Point(136, 112)
        Me.Garmetra_Print.Size = New System.Drawing.Size(130, 80)
        Me.Garmetra_Print.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Garmetra_Print.BackColor = System.Drawing.Color.White
        Me.Garmetra_Print.Name = "Garmetra_Print"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(0, 0)
        Me.Button2.Size = New System.Drawing.Size(128, 26)
        Me.Button2.Text = "Print"
        Me.Button2.Name = "Button2"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(0, 26)
        Me.Button1.Size = New System.Drawing.Size(128, 26)
        Me.Button1.Text = "Print Preview"
        Me.Button1.Name = "Button1"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(0, 52)
        Me.Button3.Size = New System.Drawing.Size(128, 26)
        Me.Button3.Text = "Page Setup"
        Me.Button3.Name = "Button3"
        '
        'Garmetra_Features
        '
        Me.Garmetra_Features.Controls.Add(Me.Button37)
        Me.Garmetra_Features.Controls.Add(Me.Button42)
        Me.Garmetra_Features.Controls.Add(Me.Button43)
        Me.Garmetra_Features.Controls.Add(Me.Button38)
        Me.Garmetra_Features.Controls.Add(Me.Button40)
        Me.Garmetra_Features.Controls.Add(Me.Button34)
        Me.Garmetra_Features.Controls.Add(Me.Button14)
        Me.Garmetra_Features.Location = New System.Drawing.Point(136, 86)
        Me.Garmetra_Features.Size = New System.Drawing.Size(130, 184)
        Me.Garmetra_Features.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Garmetra_Features.BackColor = System.Drawing.Color.White
        Me.Garmetra_Features.Name = "Garmetra_Features"
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(0, 0)
        Me.Button37.Size = New System.Drawing.Size(128, 26)
        Me.Button37.Text = "Features"
        Me.Button37.Name = "Button37"
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(0, 26)
        Me.Button42.Size = New System.Drawing.Size(128, 26)
        Me.Button42.Text = "History"
        Me.Button42.Name = "Button42"
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(0, 52)
        Me.Button43.Size = New System.Drawing.Size(128, 26)
        Me.Button43.Text = "Bookmarks"
        Me.Button43.Name = "Button43"
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(0, 78)
        Me.Button38.Size = New System.Drawing.Size(128, 26)
        Me.Button38.Text = "Developer"
        Me.Button38.Name = "Button38"
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(0, 104)
        Me.Button40.Size = New System.Drawing.Size(128, 26)
        Me.Button40.Text = "Downloader"
        Me.Button40.Name = "Button40"
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(0, 130)
        Me.Button34.Size = New System.Drawing.Size(128, 26)
        Me.Button34.Text = "Media"
        Me.Button34.Name = "Button34"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(0, 156)
        Me.Button14.Size = New System.Drawing.Size(128, 26)
        Me.Button14.Text = "Screenshot"
        Me.Button14.Name = "Button14"
        '
        'Garmetra_CLose
        '
        Me.Garmetra_CLose.Controls.Add(Me.Button35)
        Me.Garmetra_CLose.Controls.Add(Me.Button36)
        Me.Garmetra_CLose.Location = New System.Drawing.Point(136, 60)
        Me.Garmetra_CLose.Size = New System.Drawing.Size(130, 54)
        Me.Garmetra_CLose.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Garmetra_CLose.BackColor = System.Drawing.Color.White
        Me.Garmetra_CLose.Name = "Garmetra_CLose"
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(0, 0)
        Me.Button35.Size = New System.Drawing.Size(128, 26)
        Me.Button35.Text = "Close Tab"
        Me.Button35.Name = "Button35"
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(0, 26)
        Me.Button36.Size = New System.Drawing.Size(128, 26)
        Me.Button36.Text = "Close Window"
        Me.Button36.Name = "Button36"
        '
        'Garmetra_New
        '
        Me.Garmetra_New.Controls.Add(Me.Button31)
        Me.Garmetra_New.Controls.Add(Me.Button32)
        Me.Garmetra_New.Location = New System.Drawing.Point(136, 34)
        Me.Garmetra_New.Size = New System.Drawing.Size(130, 54)
        Me.Garmetra_New.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Garmetra_New.BackColor = System.Drawing.Color.White
        Me.Garmetra_New.Name = "Garmetra_New"
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(0, 0)
        Me.Button31.Size = New System.Drawing.Size(128, 26)
        Me.Button31.Text = "New Window"
        Me.Button31.Name = "Button31"
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(0, 26)
        Me.Button32.Size = New System.Drawing.Size(128, 26)
        Me.Button32.Text = "New Tab"
        Me.Button32.Name = "Button32"
        '
        'Startmenu
        '
        Me.Startmenu.Controls.Add(Me.Button29)
        Me.Startmenu.Controls.Add(Me.Button30)
        Me.Startmenu.Controls.Add(Me.Button41)
        Me.Startmenu.Controls.Add(Me.Button5)
        Me.Startmenu.Controls.Add(Me.Button6)
        Me.Startmenu.Controls.Add(Me.Button44)
        Me.Startmenu.Controls.Add(Me.Button46)
        Me.Startmenu.Controls.Add(Me.Button39)
        Me.Startmenu.Controls.Add(Me.Button47)
        Me.Startmenu.Controls.Add(Me.Button45)
        Me.Startmenu.Location = New System.Drawing.Point(4, 34)
        Me.Startmenu.Size = New System.Drawing.Size(130, 262)
        Me.Startmenu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Startmenu.BackColor = System.Drawing.Color.White
        Me.Startmenu.Name = "Startmenu"
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(0, 0)
        Me.Button29.Size = New System.Drawing.Size(128, 26)
        Me.Button29.Text = "New"
        Me.Button29.Name = "Button29"
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(0, 26)
        Me.Button30.Size = New System.Drawing.Size(128, 26)
        Me.Button30.Text = "Close"
        Me.Button30.Name = "Button30"
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(0, 52)
        Me.Button41.Size = New System.Drawing.Size(128, 26)
        Me.Button41.Text = "Features"
        Me.Button41.Name = "Button41"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(0, 78)
        Me.Button5.Size = New System.Drawing.Size(128, 26)
        Me.Button5.Text = "Print"
        Me.Button5.Name = "Button5"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(0, 104)
        Me.Button6.Size = New System.Drawing.Size(128, 26)
        Me.Button6.Text = "Notes"
        Me.Button6.Name = "Button6"
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(0, 130)
        Me.Button44.Size = New System.Drawing.Size(128, 26)
        Me.Button44.Text = "Save As"
        Me.Button44.Name = "Button44"
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(0, 156)
        Me.Button46.Size = New System.Drawing.Size(128, 26)
        Me.Button46.Text = "Properties"
        Me.Button46.Name = "Button46"
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(0, 182)
        Me.Button39.Size = New System.Drawing.Size(128, 26)
        Me.Button39.Text = "Settings"
        Me.Button39.Name = "Button39"
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(0, 208)
        Me.Button47.Size = New System.Drawing.Size(128, 26)
        Me.Button47.Text = "About"
        Me.Button47.Name = "Button47"
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(0, 234)
        Me.Button45.Size = New System.Drawing.Size(128, 26)
        Me.Button45.Text = "Exit"
        Me.Button45.Name = "Button45"
        '
        'KeyboardControl1
        '
        Me.KeyboardControl1.Location = New System.Drawing.Point(200, 470)
        Me.KeyboardControl1.Size = New System.Drawing.Size(700, 220)
        Me.KeyboardControl1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.KeyboardControl1.Visible = False
        Me.KeyboardControl1.Name = "KeyboardControl1"
        '
        'MenuButton
        '
        Me.MenuButton.Location = New System.Drawing.Point(4, 6)
        Me.MenuButton.Size = New System.Drawing.Size(60, 26)
        Me.MenuButton.Text = "Menu"
        Me.MenuButton.Name = "MenuButton"
        '
        'ButtonX1
        '
        Me.ButtonX1.Location = New System.Drawing.Point(68, 6)
        Me.ButtonX1.Size = New System.Drawing.Size(60, 26)
        Me.ButtonX1.Text = "Back"
        Me.ButtonX1.Name = "ButtonX1"
        '
        'ButtonX2
        '
        Me.ButtonX2.Location = New System.Drawing.Point(132, 6)
        Me.ButtonX2.Size = New System.Drawing.Size(70, 26)
        Me.ButtonX2.Text = "Forward"
        Me.ButtonX2.Name = "ButtonX2"
        '
        'ButtonX3
        '
        Me.ButtonX3.Location = New System.Drawing.Point(206, 6)
        Me.ButtonX3.Size = New System.Drawing.Size(64, 26)
        Me.ButtonX3.Text = "Refresh"
        Me.ButtonX3.Name = "ButtonX3"
        '
        'ButtonX4
        '
        Me.ButtonX4.Location = New System.Drawing.Point(206, 6)
        Me.ButtonX4.Size = New System.Drawing.Size(64, 26)
        Me.ButtonX4.Text = "Stop"
        Me.ButtonX4.Visible = False
        Me.ButtonX4.Name = "ButtonX4"
        '
        'ButtonX5
        '
        Me.ButtonX5.Location = New System.Drawing.Point(274, 6)
        Me.ButtonX5.Size = New System.Drawing.Size(56, 26)
        Me.ButtonX5.Text = "Home"
        Me.ButtonX5.Name = "ButtonX5"
        '
        'ComboBoxEx1
        '
        Me.ComboBoxEx1.Location = New System.Drawing.Point(336, 8)
        Me.ComboBoxEx1.Size = New System.Drawing.Size(687, 21)
        Me.ComboBoxEx1.Name = "ComboBoxEx1"
        '
        'ButtonX22
        '
        Me.ButtonX22.Location = New System.Drawing.Point(1027, 6)
        Me.ButtonX22.Size = New System.Drawing.Size(40, 26)
        Me.ButtonX22.Text = "Go"
        Me.ButtonX22.Name = "ButtonX22"
        '
        'ButtonX7
        '
        Me.ButtonX7.Location = New System.Drawing.Point(786, 6)
        Me.ButtonX7.Size = New System.Drawing.Size(40, 26)
        Me.ButtonX7.Text = "Go"
        Me.ButtonX7.Visible = False
        Me.ButtonX7.Name = "ButtonX7"
        '
        'TextBoxX1
        '
        Me.TextBoxX1.Location = New System.Drawing.Point(830, 8)
        Me.TextBoxX1.Size = New System.Drawing.Size(140, 20)
        Me.TextBoxX1.Visible = False
        Me.TextBoxX1.Name = "TextBoxX1"
        '
        'ButtonX6
        '
        Me.ButtonX6.Location = New System.Drawing.Point(974, 6)
        Me.ButtonX6.Size = New System.Drawing.Size(60, 26)
        Me.ButtonX6.Text = "Search"
        Me.ButtonX6.Visible = False
        Me.ButtonX6.Name = "ButtonX6"
        '
        'Full
        '
        Me.Full.Location = New System.Drawing.Point(1072, 7)
        Me.Full.Size = New System.Drawing.Size(24, 24)
        Me.Full.BackColor = System.Drawing.Color.Gold
        Me.Full.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Full.Name = "Full"
        '
        'Empty
        '
        Me.Empty.Location = New System.Drawing.Point(1072, 7)
        Me.Empty.Size = New System.Drawing.Size(24, 24)
        Me.Empty.BackColor = System.Drawing.Color.White
        Me.Empty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Empty.Name = "Empty"
        '
        'ProgressBarX2
        '
        Me.ProgressBarX2.Location = New System.Drawing.Point(4, 36)
        Me.ProgressBarX2.Size = New System.Drawing.Size(1092, 6)
        Me.ProgressBarX2.Name = "ProgressBarX2"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1072, 36)
        Me.Button4.Size = New System.Drawing.Size(24, 6)
        Me.Button4.Name = "Button4"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabControlPanel1)
        Me.TabControl1.Controls.Add(Me.TabControlPanel2)
        Me.TabControl1.Controls.Add(Me.TabControlPanel3)
        Me.TabControl1.Tabs.Add(Me.Add)
        Me.TabControl1.Tabs.Add(Me.Settings)
        Me.TabControl1.Tabs.Add(Me.Adds)
        Me.TabControl1.Location = New System.Drawing.Point(0, 46)
        Me.TabControl1.Size = New System.Drawing.Size(1100, 654)
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTab = Me.Add
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Name = "TabControlPanel1"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.GroupBox1)
        Me.TabControlPanel2.Controls.Add(Me.GroupBox3)
        Me.TabControlPanel2.Controls.Add(Me.GroupBox2)
        Me.TabControlPanel2.Controls.Add(Me.ButtonX18)
        Me.TabControlPanel2.Controls.Add(Me.ButtonX19)
        Me.TabControlPanel2.Controls.Add(Me.GroupBox4)
        Me.TabControlPanel2.Controls.Add(Me.ButtonX20)
        Me.TabControlPanel2.Controls.Add(Me.GroupBox6)
        Me.TabControlPanel2.Controls.Add(Me.GroupBox7)
        Me.TabControlPanel2.Controls.Add(Me.GroupBox5)
        Me.TabControlPanel2.Controls.Add(Me.ButtonX21)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Name = "TabControlPanel2"
        '
        'TabControlPanel3
        '
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.Name = "TabControlPanel3"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBoxX5)
        Me.GroupBox1.Controls.Add(Me.Button19)
        Me.GroupBox1.Controls.Add(Me.Button18)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox1.Size = New System.Drawing.Size(340, 84)
        Me.GroupBox1.Text = "Home Page"
        Me.GroupBox1.Name = "GroupBox1"
        '
        'TextBoxX5
        '
        Me.TextBoxX5.Location = New System.Drawing.Point(10, 22)
        Me.TextBoxX5.Size = New System.Drawing.Size(320, 20)
        Me.TextBoxX5.Name = "TextBoxX5"
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(10, 50)
        Me.Button19.Size = New System.Drawing.Size(75, 26)
        Me.Button19.Text = "Save"
        Me.Button19.Name = "Button19"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(90, 50)
        Me.Button18.Size = New System.Drawing.Size(75, 26)
        Me.Button18.Text = "Default"
        Me.Button18.Name = "Button18"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBoxX4)
        Me.GroupBox3.Controls.Add(Me.Button17)
        Me.GroupBox3.Controls.Add(Me.Button16)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 104)
        Me.GroupBox3.Size = New System.Drawing.Size(340, 84)
        Me.GroupBox3.Text = "Download Folder"
        Me.GroupBox3.Name = "GroupBox3"
        '
        'TextBoxX4
        '
        Me.TextBoxX4.Location = New System.Drawing.Point(10, 22)
        Me.TextBoxX4.Size = New System.Drawing.Size(320, 20)
        Me.TextBoxX4.Name = "TextBoxX4"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(10, 50)
        Me.Button17.Size = New System.Drawing.Size(75, 26)
        Me.Button17.Text = "Browse"
        Me.Button17.Name = "Button17"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(90, 50)
        Me.Button16.Size = New System.Drawing.Size(75, 26)
        Me.Button16.Text = "Reset"
        Me.Button16.Name = "Button16"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SwitchButton4)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 198)
        Me.GroupBox2.Size = New System.Drawing.Size(340, 60)
        Me.GroupBox2.Text = "Glass Frame"
        Me.GroupBox2.Name = "GroupBox2"
        '
        'SwitchButton4
        '
        Me.SwitchButton4.Location = New System.Drawing.Point(10, 24)
        Me.SwitchButton4.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton4.Name = "SwitchButton4"
        '
        'ButtonX18
        '
        Me.ButtonX18.Location = New System.Drawing.Point(10, 270)
        Me.ButtonX18.Size = New System.Drawing.Size(120, 26)
        Me.ButtonX18.Text = "Close Settings"
        Me.ButtonX18.Name = "ButtonX18"
        '
        'ButtonX19
        '
        Me.ButtonX19.Location = New System.Drawing.Point(10, 270)
        Me.ButtonX19.Size = New System.Drawing.Size(120, 26)
        Me.ButtonX19.Text = "Close Settings"
        Me.ButtonX19.Name = "ButtonX19"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LabelX11)
        Me.GroupBox4.Controls.Add(Me.SwitchButton5)
        Me.GroupBox4.Controls.Add(Me.RadioButton14)
        Me.GroupBox4.Controls.Add(Me.RadioButton13)
        Me.GroupBox4.Controls.Add(Me.RadioButton12)
        Me.GroupBox4.Controls.Add(Me.RadioButton11)
        Me.GroupBox4.Controls.Add(Me.RadioButton10)
        Me.GroupBox4.Location = New System.Drawing.Point(360, 10)
        Me.GroupBox4.Size = New System.Drawing.Size(340, 190)
        Me.GroupBox4.Text = "Search"
        Me.GroupBox4.Name = "GroupBox4"
        '
        'LabelX11
        '
        Me.LabelX11.Location = New System.Drawing.Point(10, 26)
        Me.LabelX11.Size = New System.Drawing.Size(80, 20)
        Me.LabelX11.Text = "Search Box"
        Me.LabelX11.Name = "LabelX11"
        '
        'SwitchButton5
        '
        Me.SwitchButton5.Location = New System.Drawing.Point(100, 24)
        Me.SwitchButton5.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton5.Name = "SwitchButton5"
        '
        'RadioButton14
        '
        Me.RadioButton14.Location = New System.Drawing.Point(10, 56)
        Me.RadioButton14.Size = New System.Drawing.Size(120, 22)
        Me.RadioButton14.Text = "Google"
        Me.RadioButton14.Name = "RadioButton14"
        '
        'RadioButton13
        '
        Me.RadioButton13.Location = New System.Drawing.Point(10, 80)
        Me.RadioButton13.Size = New System.Drawing.Size(120, 22)
        Me.RadioButton13.Text = "Yahoo"
        Me.RadioButton13.Name = "RadioButton13"
        '
        'RadioButton12
        '
        Me.RadioButton12.Location = New System.Drawing.Point(10, 104)
        Me.RadioButton12.Size = New System.Drawing.Size(120, 22)
        Me.RadioButton12.Text = "Bing"
        Me.RadioButton12.Name = "RadioButton12"
        '
        'RadioButton11
        '
        Me.RadioButton11.Location = New System.Drawing.Point(10, 128)
        Me.RadioButton11.Size = New System.Drawing.Size(120, 22)
        Me.RadioButton11.Text = "Wikipedia"
        Me.RadioButton11.Name = "RadioButton11"
        '
        'RadioButton10
        '
        Me.RadioButton10.Location = New System.Drawing.Point(10, 152)
        Me.RadioButton10.Size = New System.Drawing.Size(120, 22)
        Me.RadioButton10.Text = "YouTube"
        Me.RadioButton10.Name = "RadioButton10"
        '
        'ButtonX20
        '
        Me.ButtonX20.Location = New System.Drawing.Point(360, 210)
        Me.ButtonX20.Size = New System.Drawing.Size(120, 26)
        Me.ButtonX20.Text = "Close Settings"
        Me.ButtonX20.Name = "ButtonX20"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.SwitchButton1)
        Me.GroupBox6.Location = New System.Drawing.Point(710, 10)
        Me.GroupBox6.Size = New System.Drawing.Size(340, 60)
        Me.GroupBox6.Text = "On-Screen Keyboard"
        Me.GroupBox6.Name = "GroupBox6"
        '
        'SwitchButton1
        '
        Me.SwitchButton1.Location = New System.Drawing.Point(10, 24)
        Me.SwitchButton1.Size = New System.Drawing.Size(66, 22)
        Me.SwitchButton1.Name = "SwitchButton1"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ButtonX15)
        Me.GroupBox7.Location = New System.Drawing.Point(710, 80)
        Me.GroupBox7.Size = New System.Drawing.Size(340, 60)
        Me.GroupBox7.Text = "History"
        Me.GroupBox7.Name = "GroupBox7"
        '
        'ButtonX15
        '
        Me.ButtonX15.Location = New System.Drawing.Point(10, 24)
        Me.ButtonX15.Size = New System.Drawing.Size(120, 26)
        Me.ButtonX15.Text = "Clear History"
        Me.ButtonX15.Name = "ButtonX15"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ButtonX17)
        Me.GroupBox5.Location = New System.Drawing.Point(710, 150)
        Me.GroupBox5.Size = New System.Drawing.Size(340, 60)
        Me.GroupBox5.Text = "Speed Test"
        Me.GroupBox5.Name = "GroupBox5"
        '
        'ButtonX17
        '
        Me.ButtonX17.Location = New System.Drawing.Point(10, 24)
        Me.ButtonX17.Size = New System.Drawing.Size(120, 26)
        Me.ButtonX17.Text = "Speed Test"
        Me.ButtonX17.Name = "ButtonX17"
        '
        'ButtonX21
        '
        Me.ButtonX21.Location = New System.Drawing.Point(710, 220)
        Me.ButtonX21.Size = New System.Drawing.Size(120, 26)
        Me.ButtonX21.Text = "Close Settings"
        Me.ButtonX21.Name = "ButtonX21"
        '
        'Add
        '
        Me.Add.AttachedControl = Me.TabControlPanel1
        Me.Add.Text = "about:Blank"
        '
        'Settings
        '
        Me.Settings.AttachedControl = Me.TabControlPanel2
        Me.Settings.Text = "Settings"
        Me.Settings.Visible = False
        '
        'Adds
        '
        Me.Adds.AttachedControl = Me.TabControlPanel3
        Me.Adds.Text = "+"
        '
        'Timer1
        '
        Me.Timer1.Interval = 100
        '
        'Timer2
        '
        Me.Timer2.Interval = 100
        '
        'Timer5
        '
        Me.Timer5.Interval = 100
        '
        'browser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 700)
        Me.Controls.Add(Me.Garmetra_Notes)
        Me.Controls.Add(Me.Garmetra_Print)
        Me.Controls.Add(Me.Garmetra_Features)
        Me.Controls.Add(Me.Garmetra_CLose)
        Me.Controls.Add(Me.Garmetra_New)
        Me.Controls.Add(Me.Startmenu)
        Me.Controls.Add(Me.KeyboardControl1)
        Me.Controls.Add(Me.MenuButton)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.ButtonX3)
        Me.Controls.Add(Me.ButtonX4)
        Me.Controls.Add(Me.ButtonX5)
        Me.Controls.Add(Me.ComboBoxEx1)
        Me.Controls.Add(Me.ButtonX22)
        Me.Controls.Add(Me.ButtonX7)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.ButtonX6)
        Me.Controls.Add(Me.Full)
        Me.Controls.Add(Me.Empty)
        Me.Controls.Add(Me.ProgressBarX2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "browser"
        Me.Text = "Web Browser"
        Me.Garmetra_Notes.ResumeLayout(False)
        Me.Garmetra_Print.ResumeLayout(False)
        Me.Garmetra_Features.ResumeLayout(False)
        Me.Garmetra_CLose.ResumeLayout(False)
        Me.Garmetra_New.ResumeLayout(False)
        Me.Startmenu.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabControlPanel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ProgressBarX1 As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents DotNetBarManager1 As DevComponents.DotNetBar.DotNetBarManager
    Friend WithEvents DockSite4 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite1 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite2 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite3 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite5 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite6 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite7 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite8 As DevComponents.DotNetBar.DockSite
    Friend WithEvents TouchKeyboard1 As DevComponents.DotNetBar.Keyboard.TouchKeyboard
    Friend WithEvents Add As DevComponents.DotNetBar.TabItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents ProgressBarX2 As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OpenInNewWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenInNewTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Highlighter2 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents Options As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TabControl1 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel4 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel6 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents SuperTabControl2 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents SuperTabControlPanel3 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents TextBoxX4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SwitchButton4 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX5 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SuperTabItem3 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel4 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonX14 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonX15 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents SuperTabItem4 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel5 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonX16 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX17 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents SwitchButton5 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents SuperTabItem5 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents Settings As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel5 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents Adds As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TabControlPanel3 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents SuperTabControl1 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents SuperTabControlPanel1 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ButtonX8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents SwitchButton2 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX10 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ButtonX11 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX12 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SuperTabItem1 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel2 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents ButtonX13 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents SwitchButton3 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SuperTabItem2 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents ButtonX18 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX21 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX20 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX19 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Gadgets As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel9 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents Downloads As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel11 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents MenuButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ComboBoxEx1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents SwitchButton1 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents KeyboardControl1 As DevComponents.DotNetBar.Keyboard.KeyboardControl
    Friend WithEvents ButtonX22 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Empty As System.Windows.Forms.PictureBox
    Friend WithEvents Full As System.Windows.Forms.PictureBox
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
End Class
