'''<summary>
'''The typed DataSet of the VNA_Production_Slots database: its translation table.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class VNA_Production_SlotsDataSet
    Inherits Global.System.Data.DataSet

    Private tableRider_Stacker_Sales_Tool_Translation As Rider_Stacker_Sales_Tool_TranslationDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "VNA_Production_SlotsDataSet"
        Me.tableRider_Stacker_Sales_Tool_Translation = New Rider_Stacker_Sales_Tool_TranslationDataTable()
        MyBase.Tables.Add(Me.tableRider_Stacker_Sales_Tool_Translation)
    End Sub

    Public ReadOnly Property Rider_Stacker_Sales_Tool_Translation() As Rider_Stacker_Sales_Tool_TranslationDataTable
        Get
            Return Me.tableRider_Stacker_Sales_Tool_Translation
        End Get
    End Property

    '''<summary>
    '''One row per text of the sales tool: ID (the key, given by the user), Page, PageID, the English text and its translations.
    '''</summary>
    Partial Public Class Rider_Stacker_Sales_Tool_TranslationDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Rider_Stacker_Sales_Tool_Translation")
            Dim columnID As Global.System.Data.DataColumn = Me.Columns.Add("ID", GetType(Integer))
            columnID.AllowDBNull = False
            columnID.Unique = True
            Me.PrimaryKey = New Global.System.Data.DataColumn() {columnID}
            Me.Columns.Add("Page", GetType(String))
            Me.Columns.Add("PageID", GetType(Integer))
            For Each language As String In New String() {"EN", "FR", "IT", "DE", "ES"}
                Me.Columns.Add(language, GetType(String))
            Next
        End Sub
    End Class
End Class
