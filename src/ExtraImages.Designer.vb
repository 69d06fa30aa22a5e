<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExtraImages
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExtraImages))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DemoStore6DataSet = New VALVOFEN.DemoStore6DataSet()
        Me.ExImagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExImagesTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ExImagesTableAdapter()
        Me.TableAdapterManager = New VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager()
        Me.ExImagesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ExImagesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip()
        Me.PrintToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.NewToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.EditToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.DeleteEditToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.TextBoxNew = New System.Windows.Forms.TextBox()
        Me.ExImageIDTextBox = New System.Windows.Forms.TextBox()
        Me.FileNameTextBox = New System.Windows.Forms.TextBox()
        Me.CaptionTextBox = New System.Windows.Forms.TextBox()
        Me.ProductIDTextBox = New System.Windows.Forms.TextBox()
        Me.ExImagesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Preview = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExImagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExImagesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExImagesBindingNavigator.SuspendLayout()
        Me.Toolbar1.SuspendLayout()
        CType(Me.ExImagesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DemoStore6DataSet
        '
        Me.DemoStore6DataSet.DataSetName = "DemoStore6DataSet"
        Me.DemoStore6DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExImagesBindingSource
        '
        Me.ExImagesBindingSource.DataMember = "ExImages"
        Me.ExImagesBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'ExImagesTableAdapter
        '
        Me.ExImagesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AddOnTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CategoryTableAdapter = Nothing
        Me.TableAdapterManager.CatExtTableAdapter = Nothing
        Me.TableAdapterManager.ChatsTableAdapter = Nothing
        Me.TableAdapterManager.DiscountsTableAdapter = Nothing
        Me.TableAdapterManager.ExImagesTableAdapter = Me.ExImagesTableAdapter
        Me.TableAdapterManager.ExPagesTableAdapter = Nothing
        Me.TableAdapterManager.FormFieldsTableAdapter = Nothing
        Me.TableAdapterManager.GeneralTableAdapter = Nothing
        Me.TableAdapterManager.ImagesTableAdapter = Nothing
        Me.TableAdapterManager.LocationsTableAdapter = Nothing
        Me.TableAdapterManager.OptionsTableAdapter = Nothing
        Me.TableAdapterManager.OrdersTableAdapter = Nothing
        Me.TableAdapterManager.ProductsTableAdapter = Nothing
        Me.TableAdapterManager.RelatedTableAdapter = Nothing
        Me.TableAdapterManager.ShippingTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ExImagesBindingNavigator
        '
        Me.ExImagesBindingNavigator.AccessibleDescription = Nothing
        Me.ExImagesBindingNavigator.AccessibleName = Nothing
        Me.ExImagesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        resources.ApplyResources(Me.ExImagesBindingNavigator, "ExImagesBindingNavigator")
        Me.ExImagesBindingNavigator.BackgroundImage = Nothing
        Me.ExImagesBindingNavigator.BindingSource = Me.ExImagesBindingSource
        Me.ExImagesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ExImagesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ExImagesBindingNavigator.Font = Nothing
        Me.ExImagesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ExImagesBindingNavigatorSaveItem})
        Me.ExImagesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ExImagesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ExImagesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ExImagesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ExImagesBindingNavigator.Name = "ExImagesBindingNavigator"
        Me.ExImagesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.AccessibleDescription = Nothing
        Me.BindingNavigatorAddNewItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.BackgroundImage = Nothing
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.AccessibleDescription = Nothing
        Me.BindingNavigatorCountItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        Me.BindingNavigatorCountItem.BackgroundImage = Nothing
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.AccessibleDescription = Nothing
        Me.BindingNavigatorDeleteItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        Me.BindingNavigatorDeleteItem.BackgroundImage = Nothing
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.AccessibleDescription = Nothing
        Me.BindingNavigatorMoveFirstItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.BackgroundImage = Nothing
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.AccessibleDescription = Nothing
        Me.BindingNavigatorMovePreviousItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.BackgroundImage = Nothing
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.AccessibleDescription = Nothing
        Me.BindingNavigatorSeparator.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleDescription = Nothing
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.AccessibleDescription = Nothing
        Me.BindingNavigatorSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.AccessibleDescription = Nothing
        Me.BindingNavigatorMoveNextItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.BackgroundImage = Nothing
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.AccessibleDescription = Nothing
        Me.BindingNavigatorMoveLastItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.BackgroundImage = Nothing
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.AccessibleDescription = Nothing
        Me.BindingNavigatorSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'ExImagesBindingNavigatorSaveItem
        '
        Me.ExImagesBindingNavigatorSaveItem.AccessibleDescription = Nothing
        Me.ExImagesBindingNavigatorSaveItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ExImagesBindingNavigatorSaveItem, "ExImagesBindingNavigatorSaveItem")
        Me.ExImagesBindingNavigatorSaveItem.BackgroundImage = Nothing
        Me.ExImagesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ExImagesBindingNavigatorSaveItem.Name = "ExImagesBindingNavigatorSaveItem"
        '
        'Toolbar1
        '
        Me.Toolbar1.AccessibleDescription = Nothing
        Me.Toolbar1.AccessibleName = Nothing
        resources.ApplyResources(Me.Toolbar1, "Toolbar1")
        Me.Toolbar1.BackgroundImage = Nothing
        Me.Toolbar1.Font = Nothing
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolbarButton, Me.ToolStripSeparator3, Me.SaveToolbarButton, Me.NewToolbarButton, Me.EditToolbarButton, Me.DeleteEditToolbarButton, Me.ToolStripSeparator1, Me.CloseToolbarButton})
        Me.Toolbar1.Name = "Toolbar1"
        '
        'PrintToolbarButton
        '
        Me.PrintToolbarButton.AccessibleDescription = Nothing
        Me.PrintToolbarButton.AccessibleName = Nothing
        resources.ApplyResources(Me.PrintToolbarButton, "PrintToolbarButton")
        Me.PrintToolbarButton.BackgroundImage = Nothing
        Me.PrintToolbarButton.Name = "PrintToolbarButton"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.AccessibleDescription = Nothing
        Me.ToolStripSeparator3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'SaveToolbarButton
        '
        Me.SaveToolbarButton.AccessibleDescription = Nothing
        Me.SaveToolbarButton.AccessibleName = Nothing
        resources.ApplyResources(Me.SaveToolbarButton, "SaveToolbarButton")
        Me.SaveToolbarButton.BackgroundImage = Nothing
        Me.SaveToolbarButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolbarButton.Name = "SaveToolbarButton"
        '
        'NewToolbarButton
        '
        Me.NewToolbarButton.AccessibleDescription = Nothing
        Me.NewToolbarButton.AccessibleName = Nothing
        resources.ApplyResources(Me.NewToolbarButton, "NewToolbarButton")
        Me.NewToolbarButton.BackgroundImage = Nothing
        Me.NewToolbarButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolbarButton.Name = "NewToolbarButton"
        '
        'EditToolbarButton
        '
        Me.EditToolbarButton.AccessibleDescription = Nothing
        Me.EditToolbarButton.AccessibleName = Nothing
        resources.ApplyResources(Me.EditToolbarButton, "EditToolbarButton")
        Me.EditToolbarButton.BackgroundImage = Nothing
        Me.EditToolbarButton.Name = "EditToolbarButton"
        '
        'DeleteEditToolbarButton
        '
        Me.DeleteEditToolbarButton.AccessibleDescription = Nothing
        Me.DeleteEditToolbarButton.AccessibleName = Nothing
        resources.ApplyResources(Me.DeleteEditToolbarButton, "DeleteEditToolbarButton")
        Me.DeleteEditToolbarButton.BackgroundImage = Nothing
        Me.DeleteEditToolbarButton.Name = "DeleteEditToolbarButton"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'CloseToolbarButton
        '
        Me.CloseToolbarButton.AccessibleDescription = Nothing
        Me.CloseToolbarButton.AccessibleName = Nothing
        resources.ApplyResources(Me.CloseToolbarButton, "CloseToolbarButton")
        Me.CloseToolbarButton.BackgroundImage = Nothing
        Me.CloseToolbarButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CloseToolbarButton.Name = "CloseToolbarButton"
        '
        'TextBoxNew
        '
        Me.TextBoxNew.AccessibleDescription = Nothing
        Me.TextBoxNew.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxNew, "TextBoxNew")
        Me.TextBoxNew.BackgroundImage = Nothing
        Me.TextBoxNew.Font = Nothing
        Me.TextBoxNew.Name = "TextBoxNew"
        '
        'ExImageIDTextBox
        '
        Me.ExImageIDTextBox.AccessibleDescription = Nothing
        Me.ExImageIDTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.ExImageIDTextBox, "ExImageIDTextBox")
        Me.ExImageIDTextBox.BackgroundImage = Nothing
        Me.ExImageIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExImagesBindingSource, "ExImageID", True))
        Me.ExImageIDTextBox.Font = Nothing
        Me.ExImageIDTextBox.Name = "ExImageIDTextBox"
        '
        'FileNameTextBox
        '
        Me.FileNameTextBox.AccessibleDescription = Nothing
        Me.FileNameTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.FileNameTextBox, "FileNameTextBox")
        Me.FileNameTextBox.BackgroundImage = Nothing
        Me.FileNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExImagesBindingSource, "FileName", True))
        Me.FileNameTextBox.Font = Nothing
        Me.FileNameTextBox.Name = "FileNameTextBox"
        '
        'CaptionTextBox
        '
        Me.CaptionTextBox.AccessibleDescription = Nothing
        Me.CaptionTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.CaptionTextBox, "CaptionTextBox")
        Me.CaptionTextBox.BackgroundImage = Nothing
        Me.CaptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExImagesBindingSource, "Caption", True))
        Me.CaptionTextBox.Font = Nothing
        Me.CaptionTextBox.Name = "CaptionTextBox"
        '
        'ProductIDTextBox
        '
        Me.ProductIDTextBox.AccessibleDescription = Nothing
        Me.ProductIDTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.ProductIDTextBox, "ProductIDTextBox")
        Me.ProductIDTextBox.BackgroundImage = Nothing
        Me.ProductIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExImagesBindingSource, "ProductID", True))
        Me.ProductIDTextBox.Font = Nothing
        Me.ProductIDTextBox.Name = "ProductIDTextBox"
        '
        'ExImagesDataGridView
        '
        Me.ExImagesDataGridView.AccessibleDescription = Nothing
        Me.ExImagesDataGridView.AccessibleName = Nothing
        Me.ExImagesDataGridView.AllowUserToAddRows = False
        Me.ExImagesDataGridView.AllowUserToDeleteRows = False
        Me.ExImagesDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Cornsilk
        Me.ExImagesDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.ExImagesDataGridView, "ExImagesDataGridView")
        Me.ExImagesDataGridView.AutoGenerateColumns = False
        Me.ExImagesDataGridView.BackgroundImage = Nothing
        Me.ExImagesDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.ExImagesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ExImagesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Preview, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.ExImagesDataGridView.DataSource = Me.ExImagesBindingSource
        Me.ExImagesDataGridView.Font = Nothing
        Me.ExImagesDataGridView.Name = "ExImagesDataGridView"
        Me.ExImagesDataGridView.RowHeadersVisible = False
        Me.ExImagesDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.ExImagesDataGridView.RowTemplate.Height = 18
        Me.ExImagesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ExImageID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'Preview
        '
        resources.ApplyResources(Me.Preview, "Preview")
        Me.Preview.Image = CType(resources.GetObject("Preview.Image"), System.Drawing.Image)
        Me.Preview.Name = "Preview"
        Me.Preview.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Preview.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "FileName"
        Me.DataGridViewTextBoxColumn2.FillWeight = 111.1111!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Caption"
        Me.DataGridViewTextBoxColumn3.FillWeight = 88.88889!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'ExtraImages
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.ExImagesDataGridView)
        Me.Controls.Add(Me.ProductIDTextBox)
        Me.Controls.Add(Me.CaptionTextBox)
        Me.Controls.Add(Me.FileNameTextBox)
        Me.Controls.Add(Me.ExImageIDTextBox)
        Me.Controls.Add(Me.TextBoxNew)
        Me.Controls.Add(Me.Toolbar1)
        Me.Controls.Add(Me.ExImagesBindingNavigator)
        Me.Font = Nothing
        Me.Name = "ExtraImages"
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExImagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExImagesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExImagesBindingNavigator.ResumeLayout(False)
        Me.ExImagesBindingNavigator.PerformLayout()
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        CType(Me.ExImagesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DemoStore6DataSet As VALVOFEN.DemoStore6DataSet
    Friend WithEvents ExImagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExImagesTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.ExImagesTableAdapter
    Friend WithEvents TableAdapterManager As VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
    Friend WithEvents ExImagesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExImagesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Public WithEvents Toolbar1 As System.Windows.Forms.ToolStrip
    Friend WithEvents SaveToolbarButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NewToolbarButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolbarButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBoxNew As System.Windows.Forms.TextBox
    Friend WithEvents ExImageIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FileNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CaptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProductIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrintToolbarButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditToolbarButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteEditToolbarButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExImagesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Preview As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
