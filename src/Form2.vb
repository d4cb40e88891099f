''' <summary>
''' Edits one table of a bound dataset and translates English text into four languages. On load the
''' table adapter fills the dataset table, and the save button pushes the edits back through the
''' table adapter manager. Each language button builds a Translator, passes it "en", a target code
''' and the English text box contents, and then copies GlobalVariables.TranslatedString into that
''' language's text box. The result comes back through that shared value rather than a return, so
''' each handler must read it only after translate returns.
''' </summary>
Public Class Form2

    Private Sub Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's pending value and EndEdit moves the current row
        ' into the dataset; without both steps, UpdateAll could miss the last edit.
        Me.Validate()
        Me.Rider_Stacker_Sales_Tool_TranslationBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.VNA_Production_SlotsDataSet)

    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Filling the table on load gives the bound controls rows to show and edit.
        Me.Rider_Stacker_Sales_Tool_TranslationTableAdapter.Fill(Me.VNA_Production_SlotsDataSet.Rider_Stacker_Sales_Tool_Translation)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs)

    End Sub

    'French
    Private Sub Button1_Click_2(sender As Object, e As EventArgs) Handles Button1.Click

        Dim source_language = "en"
        Dim translated_language = "fr"
        Dim original_text = ENTextBox.Text
        Dim translations As New Translator
        translations.translate(source_language, translated_language, original_text)
        ' The French result is read from the shared value that translate has just set, not from a
        ' return value.
        FRTextBox.Text = GlobalVariables.TranslatedString

    End Sub

    'Italian
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim source_language = "en"
        Dim translated_language = "it"
        Dim original_text = ENTextBox.Text
        Dim translations As New Translator
        translations.translate(source_language, translated_language, original_text)
        ' Italian follows the same pattern with target code "it".
        ITTextBox.Text = GlobalVariables.TranslatedString
    End Sub

    'German
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim source_language = "en"
        Dim translated_language = "de"
        Dim original_text = ENTextBox.Text
        Dim translations As New Translator
        translations.translate(source_language, translated_language, original_text)
        ' German uses target code "de" and reads the shared result in the same way.
        DETextBox.Text = GlobalVariables.TranslatedString
    End Sub


    'Spanish

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim source_language = "en"
        Dim translated_language = "es"
        Dim original_text = ENTextBox.Text
        Dim translations As New Translator
        translations.translate(source_language, translated_language, original_text)
        ' Spanish uses target code "es" and overwrites ESTextBox with whatever the shared value
        ' holds after the call.
        ESTextBox.Text = GlobalVariables.TranslatedString
    End Sub
End Class
