Imports System.Text.RegularExpressions

''' <summary>
''' The help window's browser. Under Mono it is a plain stand-in for the browser engine, which Mono has
''' none of here: Navigate shows the page's title and its text without the markup in a text box over
''' the browser. On .NET the browser shows the page itself.
''' </summary>
Public Class ClassHelpBrowser
    Inherits WebBrowser

    Private ReadOnly Stranica As New TextBox With {.Multiline = True, .ReadOnly = True, .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right, .ScrollBars = ScrollBars.Vertical}

    Public Shadows Sub Navigate(ByVal urlString As String)
        If Type.GetType("Mono.Runtime") Is Nothing Then MyBase.Navigate(urlString) : Exit Sub
        Dim html As String = IO.File.ReadAllText(urlString)
        Dim naslov As String = Regex.Match(html, "<title>(.*?)</title>", RegexOptions.Singleline).Groups(1).Value
        Dim tekst As String = Regex.Replace(Regex.Replace(html, "(?s).*<body>|</body>.*|<h1>.*?</h1>", ""), "<[^>]+>", "")
        Stranica.Text = Net.WebUtility.HtmlDecode(naslov & vbCrLf & vbCrLf & tekst.Trim())
        ' The help window's splitter lies over the browser's left edge; the text starts beside it.
        If Stranica.Parent Is Nothing Then Stranica.SetBounds(6, 0, Width - 6, Height) : Controls.Add(Stranica)
    End Sub

End Class
