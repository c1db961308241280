' Stand-in for rtaGlassEffectsLib, which extends the Windows glass frame into a form through a
' Windows DLL that is not here. ShowEffect paints the form's own surface in a glass tint over the
' top, left and bottom margins of the sizes set; sizes of 0 remove the tint.
Namespace rtaGlassEffectsLib

    Public Class rtaGlassEffect
        Private Shared ReadOnly Margins As New Dictionary(Of Form, Padding)
        Private Shared ReadOnly Tint As New SolidBrush(Color.FromArgb(160, 120, 170, 230))

        Public Property TopBarSize As Integer
        Public Property BottomBarSize As Integer
        Public Property LeftBarSize As Integer

        Public Sub ShowEffect(ByVal form As Form)
            Dim glass As New Padding(LeftBarSize, TopBarSize, 0, BottomBarSize)
            If Not Margins.ContainsKey(form) Then AddHandler form.Paint, AddressOf PaintGlass
            Margins(form) = glass
            If glass = Padding.Empty Then
                Margins.Remove(form)
                RemoveHandler form.Paint, AddressOf PaintGlass
            End If
            form.Invalidate()
        End Sub

        Private Shared Sub PaintGlass(ByVal sender As Object, ByVal e As PaintEventArgs)
            Dim size As Size = CType(sender, Form).ClientSize
            Dim glass As Padding = Margins(CType(sender, Form))
            Using area As New Region(New Rectangle(0, 0, size.Width, glass.Top))
                area.Union(New Rectangle(0, 0, glass.Left, size.Height))
                area.Union(New Rectangle(0, size.Height - glass.Bottom, size.Width, glass.Bottom))
                e.Graphics.FillRegion(Tint, area)
            End Using
        End Sub
    End Class

End Namespace
