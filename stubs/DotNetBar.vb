' Stand-in for DevComponents DotNetBar, a commercial control library that no registry here serves.
' It holds only the types and members the program calls, built on Windows Forms controls; the types
' the program only declares are empty. The tab control is in TabControl.vb.
Namespace DevComponents.DotNetBar

    Public Enum eButtonColor
        BlueWithBackground
    End Enum

    Public Enum eDotNetBarStyle
        Metro
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    Public Class ElementStyle
        Public Property CornerType As eCornerType
    End Class

    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class LabelX
        Inherits Label
    End Class

    Public Class DotNetBarManager
    End Class

    Public Class DockSite
    End Class

    Public Class SuperTabControl
    End Class

    Public Class SuperTabControlPanel
    End Class

    Public Class SuperTabItem
    End Class

    Public Class PanelEx
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits TextBox
    End Class

    Public Class ComboBoxEx
        Inherits ComboBox
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar
    End Class

    Public Class GroupPanel
    End Class

    ''' <summary>An on/off switch: a click turns it over and raises ValueChanged.</summary>
    Public Class SwitchButton
        Inherits Control

        Private switchedOn As Boolean

        Public Event ValueChanged As EventHandler

        Public Property ValueObject As Object
        Public Property Style As eDotNetBarStyle
        Public ReadOnly Property BackgroundStyle As New ElementStyle

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property Value As Boolean
            Get
                Return switchedOn
            End Get
            Set(ByVal value As Boolean)
                If switchedOn = value Then Return
                switchedOn = value
                Invalidate()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            Value = Not Value
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim half As Integer = Width \ 2
            e.Graphics.FillRectangle(If(switchedOn, Brushes.SteelBlue, Brushes.Silver), ClientRectangle)
            e.Graphics.FillRectangle(Brushes.White, If(switchedOn, half, 0), 0, half, Height)
            e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Width - 1, Height - 1)
            Dim label As New Rectangle(If(switchedOn, 0, half), 0, half, Height)
            TextRenderer.DrawText(e.Graphics, If(switchedOn, "ON", "OFF"), Font, label, Color.Black)
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Keyboard

    Public Class TouchKeyboard
    End Class

    Public Class KeyboardControl
        Inherits Control
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Validator

    Public Class Highlighter
    End Class

End Namespace
