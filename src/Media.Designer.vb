<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Media
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Media
        '
        Me.ClientSize = New System.Drawing.Size(400, 300)
        Me.Name = "Media"
        Me.Text = "Media"
        Me.ResumeLayout(False)

    End Sub
End Class
