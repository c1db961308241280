''' <summary>The on-screen keyboard and the glass frame, as the settings switch them on.</summary>
Public Class KeyboardAndGlassTests
    <Fact>
    Public Sub KeyboardShowsOnAClickInTheAddressBoxAndItsKeysTypeAndEnterThere()
        Ui.WithBrowser(Sub(window)
                           Dim keyboard As Control = window.KeyboardControl1
                           ' The keyboard stays hidden on a click in the address box until
                           ' SwitchButton1 turns it on; after that, the box is focused and
                           ' clicked, and the keyboard must show.
                           Ui.Raise(window.ComboBoxEx1, "OnClick")
                           Assert.False(keyboard.Visible)
                           Ui.Raise(window.SwitchButton1, "OnClick")
                           window.ComboBoxEx1.Focus()
                           Ui.Raise(window.ComboBoxEx1, "OnClick")
                           Assert.True(keyboard.Visible)
                           Application.DoEvents()
                           ' Keys are hit on a grid of 12 columns by 5 rows, at cell centres
                           ' counted from 0: w * 3 \ 2 is the middle of column 1 and h * 5 \ 2 the
                           ' middle of row 2. With a 600 by 250 keyboard, w and h are 50 and the
                           ' first point is (75, 125). Column 1 of row 2 is pressed twice, then
                           ' column 11 of rows 0 and 2.
                           Dim w As Integer = keyboard.Width \ 12, h As Integer = keyboard.Height \ 5
                           For Each key As Point In {New Point(w * 3 \ 2, h * 5 \ 2), New Point(w * 3 \ 2, h * 5 \ 2), New Point(w * 23 \ 2, h \ 2), New Point(w * 23 \ 2, h * 5 \ 2)}
                               Ui.Raise(keyboard, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, key.X, key.Y, 0))
                               ' DoEvents after each press lets queued messages run before the
                               ' next key.
                               Application.DoEvents()
                           Next
                           ' The address box must keep focus, and the typed search must reach the
                           ' page engine's address.
                           Assert.True(window.ComboBoxEx1.Focused)
                           Ui.WaitFor(Function() Ui.Engine(window).Url IsNot Nothing AndAlso Ui.Engine(window).Url.AbsoluteUri.EndsWith("webhp?hl=en&q=a"))
                       End Sub)
    End Sub

    <Fact>
    Public Sub GlassSwitchPaintsTheTopMarginOfTheWindowAndOffLeavesItAsBefore()
        Ui.WithBrowser(Sub(window)
                           ' Paints the form onto a white bitmap through OnPaint and returns the
                           ' pixel at mid-width, two pixels from the top, inside the top margin.
                           Dim painted = Function()
                                             Using surface As New Bitmap(window.ClientSize.Width, window.ClientSize.Height), g As Graphics = Graphics.FromImage(surface)
                                                 g.Clear(Color.White)
                                                 Ui.Raise(window, "OnPaint", New PaintEventArgs(g, window.ClientRectangle))
                                                 Return surface.GetPixel(window.ClientSize.Width \ 2, 2).ToArgb()
                                             End Using
                                         End Function
                           Dim before As Integer = painted()
                           Ui.Raise(window.SwitchButton4, "OnClick")
                           ' Turning glass on must change that pixel, and turning it off must
                           ' restore the first colour.
                           Assert.NotEqual(before, painted())
                           Ui.Raise(window.SwitchButton4, "OnClick")
                           Assert.Equal(before, painted())
                       End Sub)
    End Sub
End Class
