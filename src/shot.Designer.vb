<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class shot
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'shot
        '
        Me.ClientSize = New System.Drawing.Size(400, 300)
        Me.Name = "shot"
        Me.Text = "Screenshot"
        Me.ResumeLayout(False)

    End Sub
End Class
