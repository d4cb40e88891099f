' Where Mono's Windows Forms (the runtime here) does otherwise than .NET Framework's, each piece below makes the forms
' behave as they do on .NET Framework, or as near as Mono allows.

Partial Class Form1

    Protected Overrides Sub OnLoad(e As EventArgs)
        ' Mono's grid mistakes a row that joins the list for its new-row line, which loses rows on load and ends the
        ' program when that line is clicked: under Mono, rows are added with the navigator's Add new alone.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            Me.Rider_Stacker_Sales_Tool_TranslationDataGridView.AllowUserToAddRows = False
        End If
        Adjust(Me, Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator)
        MyBase.OnLoad(e)
    End Sub

    ' Mono's Validate does nothing: like .NET's, it commits the cell being edited.
    Public Shadows Function Validate() As Boolean
        Me.Rider_Stacker_Sales_Tool_TranslationDataGridView.EndEdit()
        Return MyBase.Validate()
    End Function
End Class

Partial Class Form2

    ' Mono's bindings write a box into its record only when the box loses focus, which neither the navigator nor Save
    ' Data brings about: like .NET's, what is typed or translated into a box goes into the current record.
    Protected Overrides Sub OnLoad(e As EventArgs)
        Adjust(Me, Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator)
        For Each box As Control In Me.Controls
            For Each binding As Binding In box.DataBindings
                AddHandler box.TextChanged, Sub()
                                                Dim record As DataRowView = Me.Rider_Stacker_Sales_Tool_TranslationBindingSource.Current
                                                If record IsNot Nothing AndAlso box.Text <> record(binding.BindingMemberInfo.BindingField).ToString() Then
                                                    binding.WriteValue()
                                                End If
                                            End Sub
            Next
        Next
        MyBase.OnLoad(e)
    End Sub
End Class

Module MonoCompatibility

    Sub Adjust(form As Form, navigator As BindingNavigator)
        ' Mono's BindingSource.AddNew leaves the position where it was: like .NET's, Add new shows the new record.
        AddHandler navigator.AddNewItem.Click, Sub() navigator.BindingSource.MoveLast()
        ' Mono scales the buttons below the height their label needs, and then draws no label.
        For Each button In form.Controls.OfType(Of Button)()
            button.Height = Math.Max(button.Height, button.Font.Height + 10)
        Next
    End Sub
End Module

Namespace My

    Partial Friend Class MyApplication

        ' Mono's Windows Forms ends the program on an exception that no handler takes, such as a save the table or the
        ' database refuses: like .NET's, it shows the exception in a ThreadExceptionDialog, from which the user can go on.
        Private Sub ShowUnhandledExceptions(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            If Type.GetType("Mono.Runtime") IsNot Nothing Then
                AddHandler System.Windows.Forms.Application.ThreadException, Sub(source, args) Call New ThreadExceptionDialog(args.Exception).ShowDialog()
            End If
        End Sub
    End Class
End Namespace
