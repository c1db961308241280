<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Developer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Developer
        '
        Me.ClientSize = New System.Drawing.Size(400, 300)
        Me.Name = "Developer"
        Me.Text = "Developer"
        Me.ResumeLayout(False)

    End Sub
End Class
