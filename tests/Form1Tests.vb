''' <summary>
''' Drives Form1 as a user does, clicking navigator buttons and typing into grid cells through Type,
''' then checks what the grid shows or what the table holds. Each test begins from the rows it
''' passes to Reset, given as ID, a second value and English text. Results are compared as "ID=text"
''' strings. The save is always done through the navigator's save button, so the form's own save
''' path is what gets checked, including the exceptions it lets through.
''' </summary>
Public Class Form1Tests

    ' Types into a cell of the grid as a user does: the cell becomes current and its editing box takes the text.
    Private Shared Sub Type(form As Form1, row As Integer, column As Integer, text As String)
        Dim grid = form.Rider_Stacker_Sales_Tool_TranslationDataGridView
        grid.CurrentCell = grid(column, row)
        grid.BeginEdit(True)
        ' The edit is left open here, and nothing in this helper commits it, so a test depends on
        ' the next cell change or the save to put the text into the row.
        grid.EditingControl.Text = text
    End Sub

    <Fact>
    Public Sub StartOpensForm1WithEveryRowOfTheTable()
        Reset({1, "Home", "Good morning"}, {2, "Home", "Good night"})
        Dim shown As String() = Nothing
        Dim check As EventHandler = Sub(sender, e)
                                        Dim main = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
                                        If main IsNot Nothing Then
                                            shown = Grid(main, "EN")
                                            main.Close()
                                        End If
                                    End Sub
        ' Idle first fires once the program's main form is running its message loop. Closing the
        ' form there ends the loop, so EntryPoint.Invoke returns and the grid that was read can be
        ' checked.
        AddHandler Application.Idle, check
        Try
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Finally
            RemoveHandler Application.Idle, check
        End Try
        Assert.Equal({"1=Good morning", "2=Good night"}, shown)
    End Sub

    <Fact>
    Public Sub TheNavigatorMovesThroughTheRowsAndShowsPositionAndCount()
        Reset({1, "Home", "Good morning"}, {2, "Home", "Good night"}, {3, "Trucks", "Forklift"})
        Using form As New Form1()
            form.Show()
            form.BindingNavigatorMoveLastItem.PerformClick()
            Assert.Equal("3", form.BindingNavigatorPositionItem.Text)
            Assert.Equal("of 3", form.BindingNavigatorCountItem.Text)
            form.BindingNavigatorMovePreviousItem.PerformClick()
            ' MoveLast makes position 3 current, which is grid index 2. MovePrevious then moves to
            ' index 1.
            Assert.Equal(1, form.Rider_Stacker_Sales_Tool_TranslationDataGridView.CurrentRow.Index)
        End Using
    End Sub

    <Fact>
    Public Sub SaveDataWritesTheRowsAddedEditedAndDeletedInTheGrid()
        Reset({1, "Home", "Good morning"}, {2, "Home", "Good night"}, {3, "Trucks", "Forklift"})
        Using form As New Form1()
            form.Show()
            Type(form, 0, 3, "Good day")
            ' Making row index 1 (ID 2) current is what tells Delete which row to remove.
            form.Rider_Stacker_Sales_Tool_TranslationDataGridView.CurrentCell = form.Rider_Stacker_Sales_Tool_TranslationDataGridView(0, 1)
            form.BindingNavigatorDeleteItem.PerformClick()
            form.BindingNavigatorAddNewItem.PerformClick()
            ' After one of three rows is deleted, two remain at indexes 0 and 1, so Add new puts
            ' the new row at index 2.
            Type(form, 2, 0, "10")
            Type(form, 2, 3, "Welcome")
            form.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.PerformClick()
        End Using
        ' Row 1 is edited, row 2 is deleted, row 3 is unchanged and row 10 is added.
        Assert.Equal({"1=Good day", "3=Forklift", "10=Welcome"}, Table("EN"))
        Using restarted As New Form1()
            restarted.Show()
            Assert.Equal({"1=Good day", "3=Forklift", "10=Welcome"}, Grid(restarted, "EN"))
        End Using
    End Sub

    <Fact>
    Public Sub ANewRowWithoutAnIDOrWithATakenIDIsRefused()
        Reset({1, "Home", "Good morning"})
        Using form As New Form1()
            form.Show()
            form.BindingNavigatorAddNewItem.PerformClick()
            Type(form, 1, 3, "Welcome")
            ' The new row still has no ID, so the save throws before anything is written.
            Assert.Throws(Of NoNullAllowedException)(Sub() form.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.PerformClick())
            Type(form, 1, 0, "1")
            ' ID 1 already belongs to the first row, so this save is refused by the table's key.
            Assert.Throws(Of ConstraintException)(Sub() form.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.PerformClick())
        End Using
        Assert.Equal({"1=Good morning"}, Table("EN"))
    End Sub

    <Fact>
    Public Sub SaveDataRefusesARowChangedSinceItWasLoadedAndKeepsNothingOfThatSave()
        Reset({1, "Home", "Good morning"})
        Using form As New Form1()
            form.Show()
            ' The row is changed outside the form, so the form still holds the old version of row
            ' 1, and its update matches nothing.
            Execute("UPDATE dbo.Rider_Stacker_Sales_Tool_Translation SET EN = @p0 WHERE ID = @p1", "Good day", 1)
            Type(form, 0, 3, "Hello")
            form.BindingNavigatorAddNewItem.PerformClick()
            Type(form, 1, 0, "10")
            Assert.Throws(Of DBConcurrencyException)(Sub() form.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.PerformClick())
        End Using
        ' The new row 10 is missing too, since nothing of the refused save is kept.
        Assert.Equal({"1=Good day"}, Table("EN"))
    End Sub
End Class
