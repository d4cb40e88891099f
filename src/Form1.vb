''' <summary>
''' Fills the dataset's Rider_Stacker_Sales_Tool_Translation table when the form loads, writes
''' edited rows back through the TableAdapterManager when save is clicked, and opens Form2 from a
''' button.
''' </summary>
Public Class Form1

    Private Sub Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.Click
        ' Validate and EndEdit run first so the cell still being edited is committed to the
        ' dataset; otherwise UpdateAll would not save that value.
        Me.Validate()
        Me.Rider_Stacker_Sales_Tool_TranslationBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.VNA_Production_SlotsDataSet)

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Rider_Stacker_Sales_Tool_TranslationTableAdapter.Fill(Me.VNA_Production_SlotsDataSet.Rider_Stacker_Sales_Tool_Translation)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form2.Show()
    End Sub
End Class
