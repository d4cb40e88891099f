''' <summary>
''' Opens Form2 through Form1's Edit button, changes records through its text boxes and navigator,
''' and checks what the save wrote with Table. Setting a box's Text never moves focus out of it, so
''' these tests depend on the TextChanged handlers that MonoCompatibility adds to Form2 to carry
''' each change into the current record.
''' </summary>
Public Class Form2Tests

    ' Form2 as the program opens it: Form1's Edit button.
    Private Shared Function OpenEditor(form As Form1) As Form2
        form.Show()
        form.Button1.PerformClick()
        Return Application.OpenForms.OfType(Of Form2)().Single()
    End Function

    <Fact>
    Public Sub EditOpensForm2WhoseSaveDataWritesTheRecordsAddedEditedAndDeleted()
        Reset({1, "Home", "Good morning"}, {2, "Home", "Good night"})
        Using form As New Form1(), editor = OpenEditor(form)
            editor.BindingNavigatorMoveNextItem.PerformClick()
            Assert.Equal("2", editor.IDTextBox.Text)
            editor.ENTextBox.Text = "Good evening"
            editor.BindingNavigatorMoveFirstItem.PerformClick()
            ' MoveFirst has made ID 1 current, so Delete removes "Good morning" and keeps the
            ' edited ID 2.
            editor.BindingNavigatorDeleteItem.PerformClick()
            editor.BindingNavigatorAddNewItem.PerformClick()
            editor.IDTextBox.Text = "5"
            editor.ENTextBox.Text = "Welcome"
            editor.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.PerformClick()
        End Using
        Assert.Equal({"2=Good evening", "5=Welcome"}, Table("EN"))
    End Sub

    ' The four language buttons differ only in their language code.
    <Fact>
    Public Sub FrenchFillsItsBoxWithTheTranslationOfTheEnglishTextAndSaveDataKeepsIt()
        Reset({1, "Home", "Good morning"})
        ' A line is put on the console input so that a French click that read the console would
        ' consume it. The ReadLine below would then see nothing.
        Console.SetIn(New IO.StringReader("typed at the console"))
        Using form As New Form1(), editor = OpenEditor(form)
            editor.Button1.PerformClick()
            Assert.Equal("Bonjour", editor.FRTextBox.Text)
            ' French waits for no console input: the line is still there to read.
            Assert.Equal("typed at the console", Console.ReadLine())
            editor.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.PerformClick()
        End Using
        Assert.Equal({"1=Bonjour"}, Table("FR"))
    End Sub
End Class
