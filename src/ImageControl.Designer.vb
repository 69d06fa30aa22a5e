<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImageControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImageControl))
        Dim DataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DemoStore6DataSet = New VALVOFEN.DemoStore6DataSet()
        Me.ImagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImagesTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ImagesTableAdapter()
        Me.TableAdapterManager = New VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager()
        Me.ImagesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ImagesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ImagesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Preview = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBoxNew = New System.Windows.Forms.TextBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.LocationTextBox = New System.Windows.Forms.TextBox()
        Me.PrintToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.NewToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.EditToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.DeleteEditToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ImagesBindingNavigator.SuspendLayout()
        CType(Me.ImagesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Toolbar1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DemoStore6DataSet
        '
        Me.DemoStore6DataSet.DataSetName = "DemoStore6DataSet"
        Me.DemoStore6DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ImagesBindingSource
        '
        Me.ImagesBindingSource.DataMember = "Images"
        Me.ImagesBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'ImagesTableAdapter
        '
        Me.ImagesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AddOnTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CategoryTableAdapter = Nothing
        Me.TableAdapterManager.CatExtTableAdapter = Nothing
        Me.TableAdapterManager.ChatsTableAdapter = Nothing
        Me.TableAdapterManager.DiscountsTableAdapter = Nothing
        Me.TableAdapterManager.ExImagesTableAdapter = Nothing
        Me.TableAdapterManager.ExPagesTableAdapter = Nothing
        Me.TableAdapterManager.FormFieldsTableAdapter = Nothing
        Me.TableAdapterManager.GeneralTableAdapter = Nothing
        Me.TableAdapterManager.ImagesTableAdapter = Me.ImagesTableAdapter
        Me.TableAdapterManager.LocationsTableAdapter = Nothing
        Me.TableAdapterManager.OptionsTableAdapter = Nothing
        Me.TableAdapterManager.OrdersTableAdapter = Nothing
        Me.TableAdapterManager.ProductsTableAdapter = Nothing
        Me.TableAdapterManager.RelatedTableAdapter = Nothing
        Me.TableAdapterManager.ShippingTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ImagesBindingNavigator
        '
        Me.ImagesBindingNavigator.AccessibleDescription = Nothing
        Me.ImagesBindingNavigator.AccessibleName = Nothing
        Me.ImagesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        resources.ApplyResources(Me.ImagesBindingNavigator, "ImagesBindingNavigator")
        Me.ImagesBindingNavigator.BackgroundImage = Nothing
        Me.ImagesBindingNavigator.BindingSource = Me.ImagesBindingSource
        Me.ImagesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ImagesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ImagesBindingNavigator.Font = Nothing
        Me.ImagesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ImagesBindingNavigatorSaveItem})
        Me.ImagesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ImagesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ImagesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ImagesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ImagesBindingNavigator.Name = "ImagesBindingNavigator"
        Me.ImagesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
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
        'ImagesBindingNavigatorSaveItem
        '
        Me.ImagesBindingNavigatorSaveItem.AccessibleDescription = Nothing
        Me.ImagesBindingNavigatorSaveItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ImagesBindingNavigatorSaveItem, "ImagesBindingNavigatorSaveItem")
        Me.ImagesBindingNavigatorSaveItem.BackgroundImage = Nothing
        Me.ImagesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImagesBindingNavigatorSaveItem.Name = "ImagesBindingNavigatorSaveItem"
        '
        'ImagesDataGridView
        '
        Me.ImagesDataGridView.AccessibleDescription = Nothing
        Me.ImagesDataGridView.AccessibleName = Nothing
        Me.ImagesDataGridView.AllowUserToAddRows = False
        Me.ImagesDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle.BackColor = System.Drawing.Color.Cornsilk
        Me.ImagesDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle
        resources.ApplyResources(Me.ImagesDataGridView, "ImagesDataGridView")
        Me.ImagesDataGridView.AutoGenerateColumns = False
        Me.ImagesDataGridView.BackgroundImage = Nothing
        Me.ImagesDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.ImagesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ImagesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Preview, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.ImagesDataGridView.DataSource = Me.ImagesBindingSource
        Me.ImagesDataGridView.Font = Nothing
        Me.ImagesDataGridView.Name = "ImagesDataGridView"
        Me.ImagesDataGridView.RowHeadersVisible = False
        Me.ImagesDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.ImagesDataGridView.RowTemplate.Height = 18
        Me.ImagesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'Preview
        '
        resources.ApplyResources(Me.Preview, "Preview")
        Me.Preview.Image = CType(resources.GetObject("Preview.Image"), System.Drawing.Image)
        Me.Preview.Name = "Preview"
        Me.Preview.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn2.FillWeight = 122.2222!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Location"
        Me.DataGridViewTextBoxColumn3.FillWeight = 77.77778!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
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
        'IDTextBox
        '
        Me.IDTextBox.AccessibleDescription = Nothing
        Me.IDTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.IDTextBox, "IDTextBox")
        Me.IDTextBox.BackgroundImage = Nothing
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImagesBindingSource, "ID", True))
        Me.IDTextBox.Font = Nothing
        Me.IDTextBox.Name = "IDTextBox"
        '
        'NameTextBox
        '
        Me.NameTextBox.AccessibleDescription = Nothing
        Me.NameTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.NameTextBox, "NameTextBox")
        Me.NameTextBox.BackgroundImage = Nothing
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImagesBindingSource, "Name", True))
        Me.NameTextBox.Font = Nothing
        Me.NameTextBox.Name = "NameTextBox"
        '
        'LocationTextBox
        '
        Me.LocationTextBox.AccessibleDescription = Nothing
        Me.LocationTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.LocationTextBox, "LocationTextBox")
        Me.LocationTextBox.BackgroundImage = Nothing
        Me.LocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImagesBindingSource, "Location", True))
        Me.LocationTextBox.Font = Nothing
        Me.LocationTextBox.Name = "LocationTextBox"
        '
        'PrintToolbarButton
        '
        Me.PrintToolbarButton.AccessibleDescription = Nothing
        Me.PrintToolbarButton.AccessibleName = Nothing
        resources.ApplyResources(Me.PrintToolbarButton, "PrintToolbarButton")
        Me.PrintToolbarButton.BackgroundImage = Nothing
        Me.PrintToolbarButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolbarButton.Name = "PrintToolbarButton"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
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
        Me.DeleteEditToolbarButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteEditToolbarButton.Name = "DeleteEditToolbarButton"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AccessibleDescription = Nothing
        Me.ToolStripSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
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
        'Toolbar1
        '
        Me.Toolbar1.AccessibleDescription = Nothing
        Me.Toolbar1.AccessibleName = Nothing
        resources.ApplyResources(Me.Toolbar1, "Toolbar1")
        Me.Toolbar1.BackgroundImage = Nothing
        Me.Toolbar1.Font = Nothing
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolbarButton, Me.ToolStripSeparator1, Me.SaveToolbarButton, Me.NewToolbarButton, Me.EditToolbarButton, Me.DeleteEditToolbarButton, Me.ToolStripSeparator2, Me.CloseToolbarButton})
        Me.Toolbar1.Name = "Toolbar1"
        '
        'ImageControl
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.ImagesDataGridView)
        Me.Controls.Add(Me.LocationTextBox)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.TextBoxNew)
        Me.Controls.Add(Me.Toolbar1)
        Me.Controls.Add(Me.ImagesBindingNavigator)
        Me.Font = Nothing
        Me.Name = "ImageControl"
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ImagesBindingNavigator.ResumeLayout(False)
        Me.ImagesBindingNavigator.PerformLayout()
        CType(Me.ImagesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DemoStore6DataSet As VALVOFEN.DemoStore6DataSet
    Friend WithEvents ImagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImagesTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.ImagesTableAdapter
    Friend WithEvents TableAdapterManager As VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
    Friend WithEvents ImagesBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ImagesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImagesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TextBoxNew As System.Windows.Forms.TextBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrintToolbarButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolbarButton As System.Windows.Forms.ToolStripButton
    Public WithEvents NewToolbarButton As System.Windows.Forms.ToolStripButton
    Public WithEvents EditToolbarButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteEditToolbarButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolbarButton As System.Windows.Forms.ToolStripButton
    Public WithEvents Toolbar1 As System.Windows.Forms.ToolStrip
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Preview As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
