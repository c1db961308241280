<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fea
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Fea
        '
        Me.ClientSize = New System.Drawing.Size(400, 300)
        Me.Name = "Fea"
        Me.Text = "Features"
        Me.ResumeLayout(False)

    End Sub
End Class
