<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Downloader
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Downloader
        '
        Me.ClientSize = New System.Drawing.Size(400, 300)
        Me.Name = "Downloader"
        Me.Text = "Downloader"
        Me.ResumeLayout(False)

    End Sub
End Class
