''' <summary>
''' Values the forms share: Translator leaves its last translation here for Form2 to read.
''' </summary>
Module GlobalVariables

    Public TranslatedString As String

End Module
