''' <summary>
''' Asks the translation web service (My.Settings.TranslatorEndpoint) for a text in another language.
''' </summary>
Public Class Translator

    ' Leaves the translation of original_text in GlobalVariables.TranslatedString before it returns.
    Public Sub translate(source_language As String, translated_language As String, original_text As String)
        Dim serializer As New Web.Script.Serialization.JavaScriptSerializer()
        Using client As New Net.WebClient()
            client.Encoding = Text.Encoding.UTF8
            client.Headers.Add("Ocp-Apim-Subscription-Key", My.Settings.TranslatorKey)
            client.Headers.Add(Net.HttpRequestHeader.ContentType, "application/json; charset=UTF-8")
            Dim route As String = "/translate?api-version=3.0&from=" & source_language & "&to=" & translated_language
            Dim body As String = serializer.Serialize({New With {.Text = original_text}})
            Dim result = serializer.DeserializeObject(client.UploadString(My.Settings.TranslatorEndpoint & route, body))
            GlobalVariables.TranslatedString = result(0)("translations")(0)("text")
        End Using
    End Sub
End Class
