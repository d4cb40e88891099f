' Translation web service stand-in for Sales Tool Language: not the real service. It answers the one call that
' Translator makes, POST /translate?api-version=3.0&from=en&to=xx with [{"Text": "..."}], and hands each text to
' Debian's apertium: Spanish through eng-spa, French through eng-spa then es-fr, Italian through eng-spa then
' spa-ita. Debian has no English-German pair, so German, like any language it can't reach, comes back unchanged.
' Usage: TranslatorStandIn URL-PREFIX (the endpoint that App.config names, ending in a slash).
Module Program

    Private ReadOnly Routes As New Dictionary(Of String, String()) From {
        {"es", {"eng-spa"}}, {"fr", {"eng-spa", "es-fr"}}, {"it", {"eng-spa", "spa-ita"}}}

    Sub Main(args As String())
        Dim listener As New HttpListener()
        listener.Prefixes.Add(args(0))
        listener.Start()
        Do
            Dim context = listener.GetContext()
            If context.Request.HttpMethod <> "POST" OrElse context.Request.Url.AbsolutePath <> "/translate" Then
                context.Response.StatusCode = 404
            Else
                Dim source = context.Request.QueryString("from")
                Dim target = context.Request.QueryString("to")
                Dim texts = JsonSerializer.Deserialize(Of List(Of Dictionary(Of String, String)))(context.Request.InputStream)
                Dim answer = texts.Select(Function(text) New With {.translations = {New With {.text = Translate(text("Text"), source, target), .to = target}}})
                context.Response.ContentType = "application/json; charset=utf-8"
                JsonSerializer.Serialize(context.Response.OutputStream, answer)
            End If
            context.Response.Close()
        Loop
    End Sub

    Private Function Translate(text As String, source As String, target As String) As String
        Dim pairs As String() = Nothing
        If source <> "en" OrElse Not Routes.TryGetValue(target, pairs) Then Return text
        For Each pair In pairs
            Dim apertium As New ProcessStartInfo("apertium", {"-u", pair}) With {.RedirectStandardInput = True, .RedirectStandardOutput = True}
            Using process = Diagnostics.Process.Start(apertium)
                process.StandardInput.Write(text)
                process.StandardInput.Close()
                text = process.StandardOutput.ReadToEnd().TrimEnd()
                process.WaitForExit()
            End Using
        Next
        Return text
    End Function
End Module
