' Where Mono's Windows Forms (the runtime here) does otherwise than .NET Framework's, each piece below makes the forms
' behave as they do on .NET Framework.

Partial Class Form1

    ' Mono's grid takes the first row that arrives in an empty bound list for its new row, so it is bound once the rows are loaded.
    Protected Overrides Sub OnLoad(e As EventArgs)
        Dim source = Me.Rider_Stacker_Sales_Tool_TranslationDataGridView.DataSource
        Me.Rider_Stacker_Sales_Tool_TranslationDataGridView.DataSource = Nothing
        MyBase.OnLoad(e)
        Me.Rider_Stacker_Sales_Tool_TranslationDataGridView.DataSource = source
        FitButtons(Me)
    End Sub

    ' Mono's Validate does nothing: like .NET's, it commits the cell being edited.
    Public Shadows Function Validate() As Boolean
        Me.Rider_Stacker_Sales_Tool_TranslationDataGridView.EndEdit()
        Return MyBase.Validate()
    End Function
End Class

Partial Class Form2

    ' Mono's BindingSource.AddNew leaves the position where it was: like .NET's, Add new shows the new record.
    Protected Overrides Sub OnLoad(e As EventArgs)
        AddHandler Me.BindingNavigatorAddNewItem.Click, Sub() Me.Rider_Stacker_Sales_Tool_TranslationBindingSource.MoveLast()
        MyBase.OnLoad(e)
        FitButtons(Me)
    End Sub

    ' Mono's Validate does nothing and its EndEdit reads no box: like .NET's, every changed box goes into the current record.
    Public Shadows Function Validate() As Boolean
        Dim record As DataRowView = Me.Rider_Stacker_Sales_Tool_TranslationBindingSource.Current
        For Each box As Control In Me.Controls
            For Each binding As Binding In box.DataBindings
                If record IsNot Nothing AndAlso box.Text <> record(binding.BindingMemberInfo.BindingField).ToString() Then
                    binding.WriteValue()
                End If
            Next
        Next
        Return MyBase.Validate()
    End Function
End Class

Module MonoCompatibility

    ' Mono scales the forms' buttons below the height their label needs, and then draws no label.
    Sub FitButtons(form As Form)
        For Each button In form.Controls.OfType(Of Button)()
            button.Height = Math.Max(button.Height, button.Font.Height + 10)
        Next
    End Sub
End Module
