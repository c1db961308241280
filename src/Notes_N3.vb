''' <summary>
''' Loads the rich text box from setting III on load and copies its text back only on a ButtonX1
''' click; the switch makes green (off) or white (on) form areas transparent.
''' </summary>
Public Class Notes_N3

    Private Sub Notes_N3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.RichTextBox1.Text = My.Settings.III
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        My.Settings.III = Me.RichTextBox1.Text
    End Sub

    Private Sub SwitchButton1_ValueChanged(sender As Object, e As EventArgs) Handles SwitchButton1.ValueChanged
        If Not SwitchButton1.Value Then
            Me.TransparencyKey = Color.Green
        Else
            Me.TransparencyKey = Color.White
        End If
    End Sub
End Class
