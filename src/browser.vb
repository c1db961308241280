' Partial class whose constructor only calls InitializeComponent to set up its components.
Imports DevComponents.DotNetBar
Imports WMPLib
Imports AxWMPLib
Imports FastColoredTextBoxNS
Imports System.Drawing.Drawing2D
Imports DevComponents.Editors
Imports System.Drawing.Printing
Partial Public Class browser
    Dim int As Integer = 1

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
