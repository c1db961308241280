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

    ''' <summary>
    ''' ColorTable and Style are only stored here and nothing reads them, so this draws as a plain
    ''' Windows Forms button, unlike DotNetBar's ButtonX, which renders by these settings.
    ''' </summary>
    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class LabelX
        Inherits Label
    End Class

    ''' <summary>
    ''' DotNetBarManager through PanelEx are empty classes that derive from nothing, whereas in
    ''' DotNetBar they are components or controls with their own behaviour, so here they can be
    ''' declared but do nothing.
    ''' </summary>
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
        ''' <summary>
        ''' OnPaint never reads BackgroundStyle, so its CornerType has no effect in this stub,
        ''' unlike DotNetBar, where the switch's look follows it.
        ''' </summary>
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

    ''' <summary>
    ''' An on-screen keyboard. A click on a key types it into the control that has the focus; the
    ''' keyboard takes no focus itself, so the typing goes on where it was.
    ''' </summary>
    Public Class KeyboardControl
        Inherits Control

        Private Const WM_KEYDOWN As Integer = &H100
        Private Shared ReadOnly Rows As String() = {"1234567890-", "qwertyuiop/", "asdfghjkl:", "zxcvbnm."}

        Public Sub New()
            SetStyle(ControlStyles.Selectable, False)
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        ''' <summary>Each key: its caption, the character it types, and where it stands.</summary>
        Private Iterator Function Keys() As IEnumerable(Of Tuple(Of String, String, Rectangle))
            Dim w As Integer = Width \ 12, h As Integer = Height \ 5
            For r As Integer = 0 To Rows.Length - 1
                For c As Integer = 0 To Rows(r).Length - 1
                    Yield Tuple.Create(Rows(r)(c).ToString(), Rows(r)(c).ToString(), New Rectangle(c * w + r * w \ 2, r * h, w, h))
                Next
            Next
            Yield Tuple.Create("Back", vbBack, New Rectangle(11 * w, 0, w, h))
            Yield Tuple.Create("Enter", vbCr, New Rectangle(11 * w, 2 * h, w, h))
            Yield Tuple.Create("Space", " ", New Rectangle(2 * w, 4 * h, 8 * w, h))
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            For Each key As Tuple(Of String, String, Rectangle) In Keys()
                e.Graphics.FillRectangle(Brushes.White, key.Item3)
                e.Graphics.DrawRectangle(Pens.Gray, key.Item3)
                TextRenderer.DrawText(e.Graphics, key.Item1, Font, key.Item3, Color.Black)
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Dim key As Tuple(Of String, String, Rectangle) = Keys().FirstOrDefault(Function(k) k.Item3.Contains(e.Location))
            Dim target As Control = FindForm()
            While TypeOf target Is ContainerControl AndAlso CType(target, ContainerControl).ActiveControl IsNot Nothing
                target = CType(target, ContainerControl).ActiveControl
            End While
            If key Is Nothing OrElse Not (TypeOf target Is TextBoxBase OrElse TypeOf target Is ComboBox) Then Return
            Dim edit As Object = target
            If key.Item2 = vbCr Then
                target.WindowTarget.OnMessage(Message.Create(target.Handle, WM_KEYDOWN, New IntPtr(Windows.Forms.Keys.Enter), IntPtr.Zero))
            ElseIf key.Item2 = vbBack Then
                If edit.SelectionLength = 0 AndAlso edit.SelectionStart > 0 Then
                    edit.SelectionStart -= 1
                    edit.SelectionLength = 1
                End If
                edit.SelectedText = ""
            Else
                edit.SelectedText = key.Item2
            End If
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Validator

    Public Class Highlighter
    End Class

End Namespace
