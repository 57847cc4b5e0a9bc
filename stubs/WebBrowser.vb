' Stand-in for the WebBrowser control's page engine, built only off Windows (see the .vbproj).
' Mono's WebBrowser has no engine here (it needs Gecko's gluezilla, which no registry serves), so
' its Document stays Nothing. This control loads the page with WebClient, parses it with
' HtmlAgilityPack and shows the page's text; it draws nothing else. It holds only the members
' that the program calls.
Public Class WebBrowser
    Inherits TextBox

    Public Class HtmlElement
        Public ReadOnly OuterHtml As String
        Public ReadOnly OuterText As String

        Public Sub New(ByVal node As HtmlAgilityPack.HtmlNode)
            OuterHtml = node.OuterHtml
            OuterText = HtmlAgilityPack.HtmlEntity.DeEntitize(node.InnerText)
        End Sub
    End Class

    Public Class HtmlDocument
        Public ReadOnly Images As New List(Of HtmlElement)
        Public ReadOnly Links As New List(Of HtmlElement)
    End Class

    Public Url As Uri
    Public Document As HtmlDocument

    Public Sub New()
        Multiline = True
        [ReadOnly] = True
        ScrollBars = System.Windows.Forms.ScrollBars.Both
    End Sub

    Public Sub Navigate(ByVal urlString As String)
        Dim page As New HtmlAgilityPack.HtmlDocument()
        Url = New Uri(urlString)
        Using client As New Net.WebClient()
            page.LoadHtml(client.DownloadString(Url))
        End Using
        Document = New HtmlDocument()
        For Each node As HtmlAgilityPack.HtmlNode In page.DocumentNode.Descendants()
            If node.Name = "img" Then
                Document.Images.Add(New HtmlElement(node))
            ElseIf (node.Name = "a" OrElse node.Name = "area") AndAlso node.Attributes("href") IsNot Nothing Then
                Document.Links.Add(New HtmlElement(node))
            End If
        Next
        Text = HtmlAgilityPack.HtmlEntity.DeEntitize(page.DocumentNode.InnerText)
    End Sub
End Class
