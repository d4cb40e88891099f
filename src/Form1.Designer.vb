<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.VNA_Production_SlotsDataSet = New Sales_Tool_Language.VNA_Production_SlotsDataSet()
        Me.Rider_Stacker_Sales_Tool_TranslationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Rider_Stacker_Sales_Tool_TranslationTableAdapter = New Sales_Tool_Language.VNA_Production_SlotsDataSetTableAdapters.Rider_Stacker_Sales_Tool_TranslationTableAdapter()
        Me.TableAdapterManager = New Sales_Tool_Language.VNA_Production_SlotsDataSetTableAdapters.TableAdapterManager()
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Rider_Stacker_Sales_Tool_TranslationDataGridView = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.VNA_Production_SlotsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rider_Stacker_Sales_Tool_TranslationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.SuspendLayout()
        CType(Me.Rider_Stacker_Sales_Tool_TranslationDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VNA_Production_SlotsDataSet
        '
        Me.VNA_Production_SlotsDataSet.DataSetName = "VNA_Production_SlotsDataSet"
        Me.VNA_Production_SlotsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Rider_Stacker_Sales_Tool_TranslationBindingSource
        '
        Me.Rider_Stacker_Sales_Tool_TranslationBindingSource.DataMember = "Rider_Stacker_Sales_Tool_Translation"
        Me.Rider_Stacker_Sales_Tool_TranslationBindingSource.DataSource = Me.VNA_Production_SlotsDataSet
        '
        'Rider_Stacker_Sales_Tool_TranslationTableAdapter
        '
        Me.Rider_Stacker_Sales_Tool_TranslationTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Rider_Stacker_Sales_Tool_TranslationTableAdapter = Me.Rider_Stacker_Sales_Tool_TranslationTableAdapter
        Me.TableAdapterManager.UpdateOrder = Sales_Tool_Language.VNA_Production_SlotsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Rider_Stacker_Sales_Tool_TranslationBindingNavigator
        '
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.BindingSource = Me.Rider_Stacker_Sales_Tool_TranslationBindingSource
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem})
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.Name = "Rider_Stacker_Sales_Tool_TranslationBindingNavigator"
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.Size = New System.Drawing.Size(1478, 27)
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.TabIndex = 0
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(24, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(24, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(45, 20)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem
        '
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.Image = CType(resources.GetObject("Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.Name = "Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem"
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Rider_Stacker_Sales_Tool_TranslationDataGridView
        '
        Me.Rider_Stacker_Sales_Tool_TranslationDataGridView.AutoGenerateColumns = False
        Me.Rider_Stacker_Sales_Tool_TranslationDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Rider_Stacker_Sales_Tool_TranslationDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.Rider_Stacker_Sales_Tool_TranslationDataGridView.DataSource = Me.Rider_Stacker_Sales_Tool_TranslationBindingSource
        Me.Rider_Stacker_Sales_Tool_TranslationDataGridView.Location = New System.Drawing.Point(0, 32)
        Me.Rider_Stacker_Sales_Tool_TranslationDataGridView.Name = "Rider_Stacker_Sales_Tool_TranslationDataGridView"
        Me.Rider_Stacker_Sales_Tool_TranslationDataGridView.RowTemplate.Height = 24
        Me.Rider_Stacker_Sales_Tool_TranslationDataGridView.Size = New System.Drawing.Size(1466, 638)
        Me.Rider_Stacker_Sales_Tool_TranslationDataGridView.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1095, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(311, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Edit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Page"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Page"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "PageID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "PageID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "EN"
        Me.DataGridViewTextBoxColumn4.HeaderText = "EN"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "FR"
        Me.DataGridViewTextBoxColumn5.HeaderText = "FR"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "IT"
        Me.DataGridViewTextBoxColumn6.HeaderText = "IT"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 200
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DE"
        Me.DataGridViewTextBoxColumn7.HeaderText = "DE"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 200
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ES"
        Me.DataGridViewTextBoxColumn8.HeaderText = "ES"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 200
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1478, 668)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Rider_Stacker_Sales_Tool_TranslationDataGridView)
        Me.Controls.Add(Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.VNA_Production_SlotsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rider_Stacker_Sales_Tool_TranslationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.ResumeLayout(False)
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.PerformLayout()
        CType(Me.Rider_Stacker_Sales_Tool_TranslationDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents VNA_Production_SlotsDataSet As VNA_Production_SlotsDataSet
    Friend WithEvents Rider_Stacker_Sales_Tool_TranslationBindingSource As BindingSource
    Friend WithEvents Rider_Stacker_Sales_Tool_TranslationTableAdapter As VNA_Production_SlotsDataSetTableAdapters.Rider_Stacker_Sales_Tool_TranslationTableAdapter
    Friend WithEvents TableAdapterManager As VNA_Production_SlotsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Rider_Stacker_Sales_Tool_TranslationBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents Rider_Stacker_Sales_Tool_TranslationDataGridView As DataGridView
    Friend WithEvents Button1 As Button
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
End Class
