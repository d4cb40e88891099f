<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim IDLabel As System.Windows.Forms.Label
        Dim PageLabel As System.Windows.Forms.Label
        Dim PageIDLabel As System.Windows.Forms.Label
        Dim ENLabel As System.Windows.Forms.Label
        Dim ITLabel As System.Windows.Forms.Label
        Dim FRLabel As System.Windows.Forms.Label
        Dim DELabel As System.Windows.Forms.Label
        Dim ESLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.VNA_Production_SlotsDataSet = New Sales_Tool_Language.VNA_Production_SlotsDataSet()
        Me.Rider_Stacker_Sales_Tool_TranslationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Rider_Stacker_Sales_Tool_TranslationTableAdapter = New Sales_Tool_Language.VNA_Production_SlotsDataSetTableAdapters.Rider_Stacker_Sales_Tool_TranslationTableAdapter()
        Me.TableAdapterManager = New Sales_Tool_Language.VNA_Production_SlotsDataSetTableAdapters.TableAdapterManager()
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.PageTextBox = New System.Windows.Forms.TextBox()
        Me.PageIDTextBox = New System.Windows.Forms.TextBox()
        Me.ENTextBox = New System.Windows.Forms.TextBox()
        Me.ITTextBox = New System.Windows.Forms.TextBox()
        Me.FRTextBox = New System.Windows.Forms.TextBox()
        Me.DETextBox = New System.Windows.Forms.TextBox()
        Me.ESTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        IDLabel = New System.Windows.Forms.Label()
        PageLabel = New System.Windows.Forms.Label()
        PageIDLabel = New System.Windows.Forms.Label()
        ENLabel = New System.Windows.Forms.Label()
        ITLabel = New System.Windows.Forms.Label()
        FRLabel = New System.Windows.Forms.Label()
        DELabel = New System.Windows.Forms.Label()
        ESLabel = New System.Windows.Forms.Label()
        CType(Me.VNA_Production_SlotsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rider_Stacker_Sales_Tool_TranslationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(73, 46)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(25, 17)
        IDLabel.TabIndex = 1
        IDLabel.Text = "ID:"
        '
        'PageLabel
        '
        PageLabel.AutoSize = True
        PageLabel.Location = New System.Drawing.Point(257, 46)
        PageLabel.Name = "PageLabel"
        PageLabel.Size = New System.Drawing.Size(45, 17)
        PageLabel.TabIndex = 3
        PageLabel.Text = "Page:"
        '
        'PageIDLabel
        '
        PageIDLabel.AutoSize = True
        PageIDLabel.Location = New System.Drawing.Point(579, 46)
        PageIDLabel.Name = "PageIDLabel"
        PageIDLabel.Size = New System.Drawing.Size(62, 17)
        PageIDLabel.TabIndex = 5
        PageIDLabel.Text = "Page ID:"
        '
        'ENLabel
        '
        ENLabel.AutoSize = True
        ENLabel.Location = New System.Drawing.Point(20, 134)
        ENLabel.Name = "ENLabel"
        ENLabel.Size = New System.Drawing.Size(31, 17)
        ENLabel.TabIndex = 7
        ENLabel.Text = "EN:"
        '
        'ITLabel
        '
        ITLabel.AutoSize = True
        ITLabel.Location = New System.Drawing.Point(20, 357)
        ITLabel.Name = "ITLabel"
        ITLabel.Size = New System.Drawing.Size(24, 17)
        ITLabel.TabIndex = 9
        ITLabel.Text = "IT:"
        '
        'FRLabel
        '
        FRLabel.AutoSize = True
        FRLabel.Location = New System.Drawing.Point(20, 239)
        FRLabel.Name = "FRLabel"
        FRLabel.Size = New System.Drawing.Size(30, 17)
        FRLabel.TabIndex = 11
        FRLabel.Text = "FR:"
        '
        'DELabel
        '
        DELabel.AutoSize = True
        DELabel.Location = New System.Drawing.Point(20, 478)
        DELabel.Name = "DELabel"
        DELabel.Size = New System.Drawing.Size(31, 17)
        DELabel.TabIndex = 13
        DELabel.Text = "DE:"
        '
        'ESLabel
        '
        ESLabel.AutoSize = True
        ESLabel.Location = New System.Drawing.Point(20, 586)
        ESLabel.Name = "ESLabel"
        ESLabel.Size = New System.Drawing.Size(30, 17)
        ESLabel.TabIndex = 15
        ESLabel.Text = "ES:"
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
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.Size = New System.Drawing.Size(1261, 27)
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.TabIndex = 0
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(45, 24)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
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
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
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
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem
        '
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.Image = CType(resources.GetObject("Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.Name = "Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem"
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.Size = New System.Drawing.Size(24, 24)
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigatorSaveItem.Text = "Save Data"
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Rider_Stacker_Sales_Tool_TranslationBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(104, 43)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(100, 22)
        Me.IDTextBox.TabIndex = 2
        '
        'PageTextBox
        '
        Me.PageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Rider_Stacker_Sales_Tool_TranslationBindingSource, "Page", True))
        Me.PageTextBox.Location = New System.Drawing.Point(308, 43)
        Me.PageTextBox.Name = "PageTextBox"
        Me.PageTextBox.Size = New System.Drawing.Size(223, 22)
        Me.PageTextBox.TabIndex = 4
        '
        'PageIDTextBox
        '
        Me.PageIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Rider_Stacker_Sales_Tool_TranslationBindingSource, "PageID", True))
        Me.PageIDTextBox.Location = New System.Drawing.Point(647, 43)
        Me.PageIDTextBox.Name = "PageIDTextBox"
        Me.PageIDTextBox.Size = New System.Drawing.Size(100, 22)
        Me.PageIDTextBox.TabIndex = 6
        '
        'ENTextBox
        '
        Me.ENTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Rider_Stacker_Sales_Tool_TranslationBindingSource, "EN", True))
        Me.ENTextBox.Location = New System.Drawing.Point(56, 94)
        Me.ENTextBox.Multiline = True
        Me.ENTextBox.Name = "ENTextBox"
        Me.ENTextBox.Size = New System.Drawing.Size(1086, 93)
        Me.ENTextBox.TabIndex = 8
        '
        'ITTextBox
        '
        Me.ITTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Rider_Stacker_Sales_Tool_TranslationBindingSource, "IT", True))
        Me.ITTextBox.Location = New System.Drawing.Point(56, 310)
        Me.ITTextBox.Multiline = True
        Me.ITTextBox.Name = "ITTextBox"
        Me.ITTextBox.Size = New System.Drawing.Size(1086, 108)
        Me.ITTextBox.TabIndex = 10
        '
        'FRTextBox
        '
        Me.FRTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Rider_Stacker_Sales_Tool_TranslationBindingSource, "FR", True))
        Me.FRTextBox.Location = New System.Drawing.Point(56, 201)
        Me.FRTextBox.Multiline = True
        Me.FRTextBox.Name = "FRTextBox"
        Me.FRTextBox.Size = New System.Drawing.Size(1086, 99)
        Me.FRTextBox.TabIndex = 12
        '
        'DETextBox
        '
        Me.DETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Rider_Stacker_Sales_Tool_TranslationBindingSource, "DE", True))
        Me.DETextBox.Location = New System.Drawing.Point(57, 427)
        Me.DETextBox.Multiline = True
        Me.DETextBox.Name = "DETextBox"
        Me.DETextBox.Size = New System.Drawing.Size(1085, 109)
        Me.DETextBox.TabIndex = 14
        '
        'ESTextBox
        '
        Me.ESTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Rider_Stacker_Sales_Tool_TranslationBindingSource, "ES", True))
        Me.ESTextBox.Location = New System.Drawing.Point(56, 547)
        Me.ESTextBox.Multiline = True
        Me.ESTextBox.Name = "ESTextBox"
        Me.ESTextBox.Size = New System.Drawing.Size(1086, 114)
        Me.ESTextBox.TabIndex = 16
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1148, 236)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "French"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1148, 351)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 23)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "Italian"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(1148, 472)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 23)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "German"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1148, 586)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 23)
        Me.Button4.TabIndex = 20
        Me.Button4.Text = "Spanish"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1261, 674)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(ESLabel)
        Me.Controls.Add(Me.ESTextBox)
        Me.Controls.Add(DELabel)
        Me.Controls.Add(Me.DETextBox)
        Me.Controls.Add(FRLabel)
        Me.Controls.Add(Me.FRTextBox)
        Me.Controls.Add(ITLabel)
        Me.Controls.Add(Me.ITTextBox)
        Me.Controls.Add(ENLabel)
        Me.Controls.Add(Me.ENTextBox)
        Me.Controls.Add(PageIDLabel)
        Me.Controls.Add(Me.PageIDTextBox)
        Me.Controls.Add(PageLabel)
        Me.Controls.Add(Me.PageTextBox)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator)
        Me.Name = "Form2"
        Me.Text = "Form2"
        CType(Me.VNA_Production_SlotsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rider_Stacker_Sales_Tool_TranslationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.ResumeLayout(False)
        Me.Rider_Stacker_Sales_Tool_TranslationBindingNavigator.PerformLayout()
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
    Friend WithEvents IDTextBox As TextBox
    Friend WithEvents PageTextBox As TextBox
    Friend WithEvents PageIDTextBox As TextBox
    Friend WithEvents ENTextBox As TextBox
    Friend WithEvents ITTextBox As TextBox
    Friend WithEvents FRTextBox As TextBox
    Friend WithEvents DETextBox As TextBox
    Friend WithEvents ESTextBox As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
End Class
