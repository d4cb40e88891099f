' The database the program works on, reached through the program's own connection string, and what the forms show.
Module TestDatabase

    Public Sub Execute(sql As String, ParamArray values As Object())
        Using connection As New SqlConnection(My.MySettings.Default.VNA_Production_SlotsConnectionString), command As New SqlCommand(sql, connection)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' Leaves the table holding just these rows, each given as ID, Page and EN.
    Public Sub Reset(ParamArray rows As Object()())
        Execute("DELETE FROM dbo.Rider_Stacker_Sales_Tool_Translation")
        For Each row In rows
            Execute("INSERT INTO dbo.Rider_Stacker_Sales_Tool_Translation (ID, Page, EN) VALUES (@p0, @p1, @p2)", row)
        Next
    End Sub

    ' Each row of the table as "ID=value of the column", by ID.
    Public Function Table(column As String) As String()
        Dim rows As New DataTable()
        Using adapter As New SqlDataAdapter("SELECT * FROM dbo.Rider_Stacker_Sales_Tool_Translation ORDER BY ID", My.MySettings.Default.VNA_Production_SlotsConnectionString)
            adapter.Fill(rows)
        End Using
        Return rows.Rows.Cast(Of DataRow)().Select(Function(row) $"{row("ID")}={row(column)}").ToArray()
    End Function

    ' Each row that Form1's grid shows as "ID=value of the column".
    Public Function Grid(form As Form1, column As String) As String()
        Return form.Rider_Stacker_Sales_Tool_TranslationDataGridView.Rows.Cast(Of DataGridViewRow)().
            Where(Function(row) Not row.IsNewRow).
            Select(Function(row) $"{row.Cells(0).Value}={row.Cells.Cast(Of DataGridViewCell)().Single(Function(cell) cell.OwningColumn.DataPropertyName = column).Value}").ToArray()
    End Function
End Module
