Namespace VNA_Production_SlotsDataSetTableAdapters

    '''<summary>
    '''Saves the changes of a VNA_Production_SlotsDataSet through its table adapter, all in one transaction.
    '''</summary>
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder As UpdateOrderOption

        Public Property Rider_Stacker_Sales_Tool_TranslationTableAdapter As Rider_Stacker_Sales_Tool_TranslationTableAdapter

        Public Property BackupDataSetBeforeUpdate As Boolean

        '''<summary>
        '''Writes the added, changed and deleted rows in the order UpdateOrder names and returns how many were written.
        '''When a row fails, nothing of the save is kept and the exception goes on to the caller.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As VNA_Production_SlotsDataSet) As Integer
            Dim table As VNA_Production_SlotsDataSet.Rider_Stacker_Sales_Tool_TranslationDataTable = dataSet.Rider_Stacker_Sales_Tool_Translation
            Dim adapter As Rider_Stacker_Sales_Tool_TranslationTableAdapter = Me.Rider_Stacker_Sales_Tool_TranslationTableAdapter
            Dim states As DataViewRowState() = {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
            If Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete Then
                states = {DataViewRowState.ModifiedCurrent, DataViewRowState.Added, DataViewRowState.Deleted}
            End If
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = dataSet.Copy()
            End If
            Dim connection As Global.System.Data.SqlClient.SqlConnection = adapter.Connection
            Dim wasClosed As Boolean = (connection.State = ConnectionState.Closed)
            If wasClosed Then
                connection.Open()
            End If
            adapter.Transaction = connection.BeginTransaction()
            ' Rows are accepted only once the transaction is committed, so a failed save leaves them to be saved again.
            adapter.Adapter.AcceptChangesDuringUpdate = False
            Dim result As Integer = 0
            Try
                For Each state As DataViewRowState In states
                    Dim rows As DataRow() = table.Select(Nothing, Nothing, state)
                    If rows.Length > 0 Then
                        result += adapter.Update(rows)
                    End If
                Next
                adapter.Transaction.Commit()
                table.AcceptChanges()
            Catch
                adapter.Transaction.Rollback()
                If backupDataSet IsNot Nothing Then
                    dataSet.Clear()
                    dataSet.Merge(backupDataSet)
                End If
                Throw
            Finally
                adapter.Adapter.AcceptChangesDuringUpdate = True
                adapter.Transaction = Nothing
                If wasClosed Then
                    connection.Close()
                End If
            End Try
            Return result
        End Function

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
