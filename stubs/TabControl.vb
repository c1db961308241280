' Stand-in for the tab control of DevComponents DotNetBar (see DotNetBar.vb): a strip of tabs
' drawn above the panel of the selected tab. A click on a tab selects it; a click on its close
' button raises TabItemClose with that tab as the sender.
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' Tabs and panels stay in step through back-references: the collection sets each item's Owner
    ''' on insert and clears it on remove, and the item setters call back into that owner to lay
    ''' out, repaint or reselect. TabsChanged moves the selection only when there is none or the
    ''' selected tab is removed or hidden; for a tab removed at index 2, the last shown tab below
    ''' index 2 is chosen, else the first shown one. Strip gives the tab bounds for both painting
    ''' and clicks: each shown tab is its text width plus 12, capped at 200, plus 16 with a close
    ''' button.
    ''' </summary>
    Public Class TabStripActionEventArgs
        Inherits EventArgs
    End Class

    Public Class TabControlPanel
        Inherits Panel

        ''' <summary>The tab this panel is attached to.</summary>
        Public Property TabItem As TabItem
    End Class

    Public Class TabItem
        Private caption As String = ""
        Private shown As Boolean = True
        Private panel As Control
        Friend Owner As TabControl

        Public Property CloseButtonVisible As Boolean = True

        Public Property AttachedControl As Control
            Get
                Return panel
            End Get
            Set(ByVal value As Control)
                panel = value
                If TypeOf value Is TabControlPanel Then CType(value, TabControlPanel).TabItem = Me
                If Owner IsNot Nothing Then Owner.RecalcLayout()
            End Set
        End Property

        Public Property Text As String
            Get
                Return caption
            End Get
            Set(ByVal value As String)
                caption = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return shown
            End Get
            Set(ByVal value As Boolean)
                shown = value
                If Owner IsNot Nothing Then Owner.TabsChanged(Me)
            End Set
        End Property

        ''' <summary>Gives back the data it is handed, for the caller to keep.</summary>
        Public Function ItemData(ByVal data As String) As String
            Return data
        End Function
    End Class

    ''' <summary>The tabs of a TabControl; adding and removing keep the strip in step.</summary>
    Public Class TabItemCollection
        Inherits Collection(Of TabItem)

        Private ReadOnly owner As TabControl

        Friend Sub New(ByVal owner As TabControl)
            Me.owner = owner
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As TabItem)
            MyBase.InsertItem(index, item)
            item.Owner = owner
            owner.TabsChanged(Nothing)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim item As TabItem = Me(index)
            MyBase.RemoveItem(index)
            item.Owner = Nothing
            owner.TabsChanged(item, index)
        End Sub
    End Class

    Public Class TabControl
        Inherits Control

        Private Const StripHeight As Integer = 24
        Private Const CloseBoxSize As Integer = 16
        Private selected As TabItem

        Public Event TabItemClose(ByVal sender As Object, ByVal e As TabStripActionEventArgs)

        Public ReadOnly Property Tabs As TabItemCollection

        Public Sub New()
            Tabs = New TabItemCollection(Me)
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property SelectedTab As TabItem
            Get
                Return selected
            End Get
            Set(ByVal value As TabItem)
                selected = value
                RecalcLayout()
            End Set
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Return New Rectangle(0, StripHeight, Width, Math.Max(0, Height - StripHeight))
            End Get
        End Property

        Public Function CreateTab(ByVal text As String) As TabItem
            Dim panel As New TabControlPanel With {.Dock = DockStyle.Fill}
            Dim tab As New TabItem With {.Text = text, .AttachedControl = panel}
            Controls.Add(panel)
            Tabs.Add(tab)
            Return tab
        End Function

        ''' <summary>Shows the panel of the selected tab alone and redraws the strip.</summary>
        Public Sub RecalcLayout()
            For Each tab As TabItem In Tabs
                If tab.AttachedControl IsNot Nothing Then tab.AttachedControl.Visible = tab Is selected
            Next
            Invalidate()
        End Sub

        ''' <summary>
        ''' A tab was added, shown, hidden or removed (from index). A selected tab that is gone or
        ''' hidden gives the selection to the nearest shown tab before it, else after it.
        ''' </summary>
        Friend Sub TabsChanged(ByVal changed As TabItem, Optional ByVal removedAt As Integer = -1)
            If selected Is Nothing OrElse (selected Is changed AndAlso (removedAt >= 0 OrElse Not changed.Visible)) Then
                Dim from As Integer = If(removedAt >= 0, removedAt, Math.Max(0, Tabs.IndexOf(changed)))
                Dim shown As List(Of TabItem) = Tabs.Where(Function(t) t.Visible AndAlso t IsNot changed).ToList()
                selected = shown.LastOrDefault(Function(t) Tabs.IndexOf(t) < from)
                If selected Is Nothing Then selected = shown.FirstOrDefault()
            End If
            RecalcLayout()
        End Sub

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            RecalcLayout()
        End Sub

        Private Iterator Function Strip() As IEnumerable(Of KeyValuePair(Of TabItem, Rectangle))
            Dim left As Integer = 0
            For Each tab As TabItem In Tabs.Where(Function(t) t.Visible)
                Dim width As Integer = Math.Min(200, TextRenderer.MeasureText(tab.Text, Font).Width + 12)
                If tab.CloseButtonVisible Then width += CloseBoxSize
                Yield New KeyValuePair(Of TabItem, Rectangle)(tab, New Rectangle(left, 0, width, StripHeight))
                left += width
            Next
        End Function

        Private Shared Function CloseBox(ByVal bounds As Rectangle) As Rectangle
            Return New Rectangle(bounds.Right - CloseBoxSize - 2, (StripHeight - CloseBoxSize) \ 2, CloseBoxSize, CloseBoxSize)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            For Each pair As KeyValuePair(Of TabItem, Rectangle) In Strip()
                Dim bounds As Rectangle = pair.Value
                e.Graphics.FillRectangle(If(pair.Key Is selected, Brushes.White, Brushes.LightSteelBlue), bounds)
                e.Graphics.DrawRectangle(Pens.SteelBlue, bounds.X, bounds.Y, bounds.Width - 1, bounds.Height - 1)
                Dim caption As New Rectangle(bounds.X + 4, 0, bounds.Width - 8 - If(pair.Key.CloseButtonVisible, CloseBoxSize, 0), StripHeight)
                TextRenderer.DrawText(e.Graphics, pair.Key.Text, Font, caption, Color.Black, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                If pair.Key.CloseButtonVisible Then TextRenderer.DrawText(e.Graphics, "x", Font, CloseBox(bounds), Color.DarkRed)
            Next
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            For Each pair As KeyValuePair(Of TabItem, Rectangle) In Strip()
                If pair.Value.Contains(e.Location) Then
                    If pair.Key.CloseButtonVisible AndAlso CloseBox(pair.Value).Contains(e.Location) Then
                        RaiseEvent TabItemClose(pair.Key, New TabStripActionEventArgs())
                    Else
                        SelectedTab = pair.Key
                    End If
                    Return
                End If
            Next
        End Sub
    End Class

End Namespace
