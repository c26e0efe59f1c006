' Plain stand-in for the page engine, which Mono's WebBrowser lacks on Linux; a renderer is not rebuilt.
' It loads a local file or an http(s) page, keeps its title and body HTML (no document before the first
' page), shows the page's text in a read-only text box, and raises the events that Form2 handles, with
' Back, Forward and Refresh.

Namespace Global.System.Windows.Forms

    Public Class HtmlElement
        Public Property InnerHtml As String = ""
    End Class

    Public Class HtmlDocument
        Public ReadOnly Property Body As New HtmlElement
    End Class

    Public Class WebBrowser
        Inherits Control

        Public Event Navigating As WebBrowserNavigatingEventHandler
        Public Event DocumentTitleChanged As EventHandler
        Public Event DocumentCompleted As WebBrowserDocumentCompletedEventHandler

        Public Property Document As HtmlDocument
        Public Property Url As Uri
        Public Property DocumentTitle As String = ""

        Private ReadOnly texte As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both}
        Private ReadOnly historique As New List(Of Uri)
        Private position As Integer = -1
        Private WithEvents chargement As New Timer With {.Interval = 1}

        Public Sub New()
            Controls.Add(texte)
        End Sub

        Protected Overrides Sub OnClientSizeChanged(ByVal e As EventArgs)
            texte.Size = ClientSize
            MyBase.OnClientSizeChanged(e)
        End Sub

        Public Sub Navigate(ByVal urlString As String)
            Dim adresse As Uri = Nothing
            If Path.IsPathRooted(urlString) Then
                adresse = New Uri(Path.GetFullPath(urlString))
            ElseIf Not Uri.TryCreate(urlString, UriKind.Absolute, adresse) AndAlso Not Uri.TryCreate("http://" & urlString, UriKind.Absolute, adresse) Then
                adresse = New Uri("about:blank")
            End If
            historique.RemoveRange(position + 1, historique.Count - position - 1)
            historique.Add(adresse)
            Aller(historique.Count - 1)
        End Sub

        Public Sub GoBack()
            If position > 0 Then Aller(position - 1)
        End Sub

        Public Sub GoForward()
            If position < historique.Count - 1 Then Aller(position + 1)
        End Sub

        ' Like the real engine, a refresh loads the page again without raising the navigation events.
        Public Overrides Sub Refresh()
            If position >= 0 Then Charger()
            MyBase.Refresh()
        End Sub

        ' The page is loaded once the caller's event has been handled, as the real engine does it.
        Private Sub Aller(ByVal index As Integer)
            position = index
            RaiseEvent Navigating(Me, New WebBrowserNavigatingEventArgs(historique(position), ""))
            chargement.Start()
        End Sub

        Private Sub chargement_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles chargement.Tick
            chargement.Stop()
            Charger()
            RaiseEvent DocumentTitleChanged(Me, EventArgs.Empty)
            RaiseEvent DocumentCompleted(Me, New WebBrowserDocumentCompletedEventArgs(Url))
        End Sub

        Private Sub Charger()
            Url = historique(position)
            Dim page As String
            Try
                If Url.IsFile Then
                    page = File.ReadAllText(Url.LocalPath)
                Else
                    Using client As New WebClient With {.Encoding = Encoding.UTF8}
                        page = client.DownloadString(Url)
                    End Using
                End If
            Catch ex As Exception
                page = ex.Message
            End Try
            DocumentTitle = Regex.Match(page, "<title[^>]*>(.*?)</title>", RegexOptions.IgnoreCase Or RegexOptions.Singleline).Groups(1).Value.Trim()
            Document = New HtmlDocument
            Dim corps As Match = Regex.Match(page, "<body[^>]*>(.*)</body>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Document.Body.InnerHtml = If(corps.Success, corps.Groups(1).Value, page)
            texte.Text = WebUtility.HtmlDecode(Regex.Replace(Document.Body.InnerHtml, "<[^>]*>", ""))
        End Sub
    End Class

End Namespace
