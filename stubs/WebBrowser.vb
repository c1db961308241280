' Stand-in for the page engine behind Windows Forms' WebBrowser, which Mono has no engine for here.
' It fetches a page (http, https, file), keeps a back and forward history, shows the page's text
' and raises ProgressChanged and DocumentCompleted from the message loop; it runs no script and
' lays out nothing. The dialogs act on the page's text and source.
Namespace PageEngine

    Public Class WebBrowser
        Inherits Control

        Private ReadOnly View As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill}
        Private ReadOnly Visited As New List(Of Uri)
        Private position As Integer = -1
        Private client As WebClient
        Private source As String = ""

        Public Event DocumentCompleted As WebBrowserDocumentCompletedEventHandler
        Public Event ProgressChanged As WebBrowserProgressChangedEventHandler

        ''' <summary>
        ''' Only stored: no script runs here, so it changes nothing, unlike Windows Forms, where it
        ''' keeps script error dialogs from showing.
        ''' </summary>
        Public Property ScriptErrorsSuppressed As Boolean
        ''' <summary>
        ''' Read-only here and set only when a load finishes, so it stays Nothing until the first
        ''' page completes; in Windows Forms, Url can also be set, and setting it navigates.
        ''' </summary>
        Public ReadOnly Property Url As Uri
        Public ReadOnly Property DocumentTitle As String = ""

        Public Sub New()
            Controls.Add(View)
        End Sub

        Public ReadOnly Property Document As PageDocument
            Get
                Return If(Url Is Nothing, Nothing, New PageDocument(Url))
            End Get
        End Property

        Public ReadOnly Property CanGoBack As Boolean
            Get
                Return position > 0
            End Get
        End Property

        Public ReadOnly Property CanGoForward As Boolean
            Get
                Return position < Visited.Count - 1
            End Get
        End Property

        ''' <summary>Loads the address; one with no scheme is taken as http://.</summary>
        Public Sub Navigate(ByVal address As String)
            Dim target As Uri = Nothing
            If Not Uri.TryCreate(If(address.Contains("://"), address, "http://" & address), UriKind.Absolute, target) Then target = New Uri("about:blank")
            Visited.RemoveRange(position + 1, Visited.Count - position - 1)
            Visited.Add(target)
            position = Visited.Count - 1
            Load(target)
        End Sub

        ''' <summary>
        ''' A Sub with no check: when CanGoBack is False, the index falls below 0 and the list
        ''' throws, and GoForward does the same past the end. In Windows Forms, GoBack and GoForward
        ''' return False and stay on the page.
        ''' </summary>
        Public Sub GoBack()
            position -= 1
            Load(Visited(position))
        End Sub

        Public Sub GoForward()
            position += 1
            Load(Visited(position))
        End Sub

        ''' <summary>Loads the page again. It shadows Control.Refresh, which Mono calls to repaint.</summary>
        Public Shadows Sub Refresh()
            If position >= 0 Then Load(Visited(position))
        End Sub

        Public Sub [Stop]()
            If client Is Nothing Then Return
            client.CancelAsync()
            client = Nothing
        End Sub

        ''' <summary>A closed page stops loading.</summary>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            [Stop]()
            MyBase.Dispose(disposing)
        End Sub

        Private Sub Load(ByVal target As Uri)
            [Stop]()
            client = New WebClient With {.Encoding = System.Text.Encoding.UTF8}
            AddHandler client.DownloadProgressChanged, AddressOf Fetching
            AddHandler client.DownloadStringCompleted, AddressOf Fetched
            client.DownloadStringAsync(target, target)
        End Sub

        Private Sub Fetching(ByVal sender As Object, ByVal e As DownloadProgressChangedEventArgs)
            If sender Is client Then RaiseEvent ProgressChanged(Me, New WebBrowserProgressChangedEventArgs(e.BytesReceived, Math.Max(e.BytesReceived, e.TotalBytesToReceive)))
        End Sub

        Private Sub Fetched(ByVal sender As Object, ByVal e As DownloadStringCompletedEventArgs)
            If sender IsNot client Then Return
            client = Nothing
            _Url = CType(e.UserState, Uri)
            If e.Error Is Nothing Then
                source = e.Result
                _DocumentTitle = WebUtility.HtmlDecode(Regex.Match(source, "<title[^>]*>(.*?)</title>", RegexOptions.IgnoreCase Or RegexOptions.Singleline).Groups(1).Value.Trim())
                Dim text As String = Regex.Replace(source, "<(script|style|title)[^>]*>.*?</\1>", "", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                text = Regex.Replace(text, "</?(br|p|div|h\d|li|tr)\b[^>]*>", vbCrLf, RegexOptions.IgnoreCase)
                View.Text = WebUtility.HtmlDecode(Regex.Replace(Regex.Replace(text, "<[^>]*>", ""), "\s*\n\s*", vbCrLf)).Trim()
            Else
                source = ""
                _DocumentTitle = "Page not loaded"
                View.Text = "The page " & Url.ToString() & " could not be loaded: " & e.Error.Message
            End If
            RaiseEvent ProgressChanged(Me, New WebBrowserProgressChangedEventArgs(source.Length, source.Length))
            RaiseEvent DocumentCompleted(Me, New WebBrowserDocumentCompletedEventArgs(Url))
        End Sub

        Public Sub ShowPrintDialog()
            Using dialog As New PrintDialog With {.Document = PrintPages()}
                If dialog.ShowDialog() = DialogResult.OK Then dialog.Document.Print()
            End Using
        End Sub

        Public Sub ShowPrintPreviewDialog()
            Using dialog As New PrintPreviewDialog With {.Document = PrintPages()}
                dialog.ShowDialog()
            End Using
        End Sub

        Public Sub ShowPageSetupDialog()
            Using dialog As New PageSetupDialog With {.Document = PrintPages()}
                dialog.ShowDialog()
            End Using
        End Sub

        Public Sub ShowSaveAsDialog()
            Using dialog As New SaveFileDialog With {.FileName = "page.html", .Filter = "Web page (*.html)|*.html|All files (*.*)|*.*"}
                If dialog.ShowDialog() = DialogResult.OK Then File.WriteAllText(dialog.FileName, source)
            End Using
        End Sub

        ''' <summary>
        ''' A message box with the title, address and size, in place of the page properties dialog
        ''' of Windows Forms.
        ''' </summary>
        Public Sub ShowPropertiesDialog()
            MessageBox.Show("Title: " & DocumentTitle & vbCrLf & "Address: " & If(Url Is Nothing, "", Url.ToString()) & vbCrLf & "Size: " & source.Length & " characters", "Properties")
        End Sub

        ''' <summary>A document that prints the page's text, as many pages as it takes.</summary>
        Private Function PrintPages() As PrintDocument
            Dim document As New PrintDocument With {.DocumentName = DocumentTitle}
            Dim rest As String = ""
            AddHandler document.BeginPrint, Sub() rest = View.Text
            AddHandler document.PrintPage,
                Sub(sender As Object, e As PrintPageEventArgs)
                    Dim fitted, lines As Integer
                    e.Graphics.MeasureString(rest, View.Font, e.MarginBounds.Size, StringFormat.GenericTypographic, fitted, lines)
                    e.Graphics.DrawString(rest, View.Font, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)
                    rest = rest.Substring(fitted)
                    e.HasMorePages = fitted > 0 AndAlso rest.Length > 0
                End Sub
            Return document
        End Function
    End Class

    ''' <summary>The loaded document, known by its address.</summary>
    Public Class PageDocument
        Public ReadOnly Property Url As Uri

        Public Sub New(ByVal url As Uri)
            Me.Url = url
        End Sub
    End Class

End Namespace
