Partial Class ImportData
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportData))
        Me.ImportProgressBar = New System.Windows.Forms.ProgressBar()
        Me.ImportButton = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonChange = New System.Windows.Forms.Button()
        Me.LabelLocation = New System.Windows.Forms.Label()
        Me.ImportFileLocationtTextBox = New System.Windows.Forms.TextBox()
        Me.DemoStore6DataSet = New VALVOFEN.DemoStore6DataSet()
        Me.CategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.CategoryTableAdapter()
        Me.TableAdapterManager = New VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager()
        Me.CatExtTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.CatExtTableAdapter()
        Me.DiscountsTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.DiscountsTableAdapter()
        Me.ExPagesTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ExPagesTableAdapter()
        Me.GeneralTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.GeneralTableAdapter()
        Me.ImagesTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ImagesTableAdapter()
        Me.LocationsTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.LocationsTableAdapter()
        Me.OptionsTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.OptionsTableAdapter()
        Me.OrdersTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.OrdersTableAdapter()
        Me.ProductsTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ProductsTableAdapter()
        Me.RelatedTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.RelatedTableAdapter()
        Me.ShippingTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ShippingTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Order_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.UpdateLabel = New System.Windows.Forms.Label()
        Me.GeneralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShippingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DiscountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CatExtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LocationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LocationsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.LocationsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ImagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RelatedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExPagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExPagesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExPagesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.IconPictureBox = New System.Windows.Forms.PictureBox()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShippingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CatExtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocationsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LocationsBindingNavigator.SuspendLayout()
        CType(Me.ImagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RelatedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExPagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExPagesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExPagesBindingNavigator.SuspendLayout()
        CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImportProgressBar
        '
        resources.ApplyResources(Me.ImportProgressBar, "ImportProgressBar")
        Me.ImportProgressBar.Name = "ImportProgressBar"
        Me.ImportProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'ImportButton
        '
        resources.ApplyResources(Me.ImportButton, "ImportButton")
        Me.ImportButton.Name = "ImportButton"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.Name = "ButtonCancel"
        '
        'ButtonChange
        '
        resources.ApplyResources(Me.ButtonChange, "ButtonChange")
        Me.ButtonChange.Name = "ButtonChange"
        '
        'LabelLocation
        '
        resources.ApplyResources(Me.LabelLocation, "LabelLocation")
        Me.LabelLocation.Name = "LabelLocation"
        '
        'ImportFileLocationtTextBox
        '
        resources.ApplyResources(Me.ImportFileLocationtTextBox, "ImportFileLocationtTextBox")
        Me.ImportFileLocationtTextBox.Name = "ImportFileLocationtTextBox"
        Me.ImportFileLocationtTextBox.ReadOnly = True
        '
        'DemoStore6DataSet
        '
        Me.DemoStore6DataSet.DataSetName = "DemoStore6DataSet"
        Me.DemoStore6DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CategoryBindingSource
        '
        Me.CategoryBindingSource.DataMember = "Category"
        Me.CategoryBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'CategoryTableAdapter
        '
        Me.CategoryTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AddOnTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CategoryTableAdapter = Me.CategoryTableAdapter
        Me.TableAdapterManager.CatExtTableAdapter = Me.CatExtTableAdapter
        Me.TableAdapterManager.ChatsTableAdapter = Nothing
        Me.TableAdapterManager.DiscountsTableAdapter = Me.DiscountsTableAdapter
        Me.TableAdapterManager.ExImagesTableAdapter = Nothing
        Me.TableAdapterManager.ExPagesTableAdapter = Me.ExPagesTableAdapter
        Me.TableAdapterManager.FormFieldsTableAdapter = Nothing
        Me.TableAdapterManager.GeneralTableAdapter = Me.GeneralTableAdapter
        Me.TableAdapterManager.ImagesTableAdapter = Me.ImagesTableAdapter
        Me.TableAdapterManager.LocationsTableAdapter = Me.LocationsTableAdapter
        Me.TableAdapterManager.OptionsTableAdapter = Me.OptionsTableAdapter
        Me.TableAdapterManager.OrdersTableAdapter = Me.OrdersTableAdapter
        Me.TableAdapterManager.ProductsTableAdapter = Me.ProductsTableAdapter
        Me.TableAdapterManager.RelatedTableAdapter = Me.RelatedTableAdapter
        Me.TableAdapterManager.ShippingTableAdapter = Me.ShippingTableAdapter
        Me.TableAdapterManager.SocialNetworkTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CatExtTableAdapter
        '
        Me.CatExtTableAdapter.ClearBeforeFill = True
        '
        'DiscountsTableAdapter
        '
        Me.DiscountsTableAdapter.ClearBeforeFill = True
        '
        'ExPagesTableAdapter
        '
        Me.ExPagesTableAdapter.ClearBeforeFill = True
        '
        'GeneralTableAdapter
        '
        Me.GeneralTableAdapter.ClearBeforeFill = True
        '
        'ImagesTableAdapter
        '
        Me.ImagesTableAdapter.ClearBeforeFill = True
        '
        'LocationsTableAdapter
        '
        Me.LocationsTableAdapter.ClearBeforeFill = True
        '
        'OptionsTableAdapter
        '
        Me.OptionsTableAdapter.ClearBeforeFill = True
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'RelatedTableAdapter
        '
        Me.RelatedTableAdapter.ClearBeforeFill = True
        '
        'ShippingTableAdapter
        '
        Me.ShippingTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ImportFileLocationtTextBox)
        Me.GroupBox1.Controls.Add(Me.Order_NumberTextBox)
        Me.GroupBox1.Controls.Add(Me.RichTextBox1)
        Me.GroupBox1.Controls.Add(Me.UpdateLabel)
        Me.GroupBox1.Controls.Add(Me.ButtonChange)
        Me.GroupBox1.Controls.Add(Me.LabelLocation)
        Me.GroupBox1.Controls.Add(Me.ImportProgressBar)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Order_NumberTextBox
        '
        Me.Order_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Order Number", True))
        resources.ApplyResources(Me.Order_NumberTextBox, "Order_NumberTextBox")
        Me.Order_NumberTextBox.Name = "Order_NumberTextBox"
        '
        'OrdersBindingSource
        '
        Me.OrdersBindingSource.DataMember = "Orders"
        Me.OrdersBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'RichTextBox1
        '
        resources.ApplyResources(Me.RichTextBox1, "RichTextBox1")
        Me.RichTextBox1.Name = "RichTextBox1"
        '
        'UpdateLabel
        '
        resources.ApplyResources(Me.UpdateLabel, "UpdateLabel")
        Me.UpdateLabel.Name = "UpdateLabel"
        '
        'GeneralBindingSource
        '
        Me.GeneralBindingSource.DataMember = "General"
        Me.GeneralBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'ShippingBindingSource
        '
        Me.ShippingBindingSource.DataMember = "Shipping"
        Me.ShippingBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'DiscountsBindingSource
        '
        Me.DiscountsBindingSource.DataMember = "Discounts"
        Me.DiscountsBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'CatExtBindingSource
        '
        Me.CatExtBindingSource.DataMember = "CatExt"
        Me.CatExtBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'LocationsBindingSource
        '
        Me.LocationsBindingSource.DataMember = "Locations"
        Me.LocationsBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'OptionsBindingSource
        '
        Me.OptionsBindingSource.DataMember = "Options"
        Me.OptionsBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'LocationsBindingNavigator
        '
        Me.LocationsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LocationsBindingNavigator.BindingSource = Me.LocationsBindingSource
        Me.LocationsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LocationsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LocationsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LocationsBindingNavigatorSaveItem})
        resources.ApplyResources(Me.LocationsBindingNavigator, "LocationsBindingNavigator")
        Me.LocationsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LocationsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LocationsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LocationsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LocationsBindingNavigator.Name = "LocationsBindingNavigator"
        Me.LocationsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        '
        'LocationsBindingNavigatorSaveItem
        '
        Me.LocationsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.LocationsBindingNavigatorSaveItem, "LocationsBindingNavigatorSaveItem")
        Me.LocationsBindingNavigatorSaveItem.Name = "LocationsBindingNavigatorSaveItem"
        '
        'ImagesBindingSource
        '
        Me.ImagesBindingSource.DataMember = "Images"
        Me.ImagesBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'RelatedBindingSource
        '
        Me.RelatedBindingSource.DataMember = "Related"
        Me.RelatedBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'ExPagesBindingSource
        '
        Me.ExPagesBindingSource.DataMember = "ExPages"
        Me.ExPagesBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'ExPagesBindingNavigator
        '
        Me.ExPagesBindingNavigator.AddNewItem = Me.ToolStripButton1
        Me.ExPagesBindingNavigator.BindingSource = Me.ExPagesBindingSource
        Me.ExPagesBindingNavigator.CountItem = Me.ToolStripLabel1
        Me.ExPagesBindingNavigator.DeleteItem = Me.ToolStripButton2
        Me.ExPagesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripButton2, Me.ExPagesBindingNavigatorSaveItem})
        resources.ApplyResources(Me.ExPagesBindingNavigator, "ExPagesBindingNavigator")
        Me.ExPagesBindingNavigator.MoveFirstItem = Me.ToolStripButton3
        Me.ExPagesBindingNavigator.MoveLastItem = Me.ToolStripButton6
        Me.ExPagesBindingNavigator.MoveNextItem = Me.ToolStripButton5
        Me.ExPagesBindingNavigator.MovePreviousItem = Me.ToolStripButton4
        Me.ExPagesBindingNavigator.Name = "ExPagesBindingNavigator"
        Me.ExPagesBindingNavigator.PositionItem = Me.ToolStripTextBox1
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ToolStripTextBox1
        '
        resources.ApplyResources(Me.ToolStripTextBox1, "ToolStripTextBox1")
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton5, "ToolStripButton5")
        Me.ToolStripButton5.Name = "ToolStripButton5"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton6, "ToolStripButton6")
        Me.ToolStripButton6.Name = "ToolStripButton6"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'ExPagesBindingNavigatorSaveItem
        '
        Me.ExPagesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ExPagesBindingNavigatorSaveItem, "ExPagesBindingNavigatorSaveItem")
        Me.ExPagesBindingNavigatorSaveItem.Name = "ExPagesBindingNavigatorSaveItem"
        '
        'IconPictureBox
        '
        resources.ApplyResources(Me.IconPictureBox, "IconPictureBox")
        Me.IconPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ExPagesBindingSource, "Icon", True))
        Me.IconPictureBox.Name = "IconPictureBox"
        Me.IconPictureBox.TabStop = False
        '
        'ImportData
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ExPagesBindingNavigator)
        Me.Controls.Add(Me.IconPictureBox)
        Me.Controls.Add(Me.LocationsBindingNavigator)
        Me.Controls.Add(Me.ImportButton)
        Me.Controls.Add(Me.ButtonCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ImportData"
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShippingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CatExtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocationsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LocationsBindingNavigator.ResumeLayout(False)
        Me.LocationsBindingNavigator.PerformLayout()
        CType(Me.ImagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RelatedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExPagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExPagesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExPagesBindingNavigator.ResumeLayout(False)
        Me.ExPagesBindingNavigator.PerformLayout()
        CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImportProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents ImportButton As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonChange As System.Windows.Forms.Button
    Friend WithEvents LabelLocation As System.Windows.Forms.Label
    Friend WithEvents ImportFileLocationtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DemoStore6DataSet As VALVOFEN.DemoStore6DataSet
    Friend WithEvents CategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CategoryTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.CategoryTableAdapter
    Friend WithEvents TableAdapterManager As VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
