Partial Class Product
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ItemLabel As System.Windows.Forms.Label
        Dim CategoryLabel As System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Dim Cost_PriceLabel As System.Windows.Forms.Label
        Dim WeigthLabel As System.Windows.Forms.Label
        Dim ImageLabel As System.Windows.Forms.Label
        Dim MinQtyLabel As System.Windows.Forms.Label
        Dim MaxQtyLabel As System.Windows.Forms.Label
        Dim SteQtyLabel As System.Windows.Forms.Label
        Dim LImageLabel As System.Windows.Forms.Label
        Dim DiscountGroupLabel As System.Windows.Forms.Label
        Dim CouponGroupLabel As System.Windows.Forms.Label
        Dim BrandLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Product))
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DemoStore6DataSet = New VALVOFEN.DemoStore6DataSet
        Me.ItemTextBox = New System.Windows.Forms.TextBox
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.Special_PriceTextBox = New System.Windows.Forms.TextBox
        Me.Sales_PriceTextBox = New System.Windows.Forms.TextBox
        Me.Cost_PriceTextBox = New System.Windows.Forms.TextBox
        Me.WeigthTextBox = New System.Windows.Forms.TextBox
        Me.ImageTextBox = New System.Windows.Forms.TextBox
        Me.CustomizeCheckBox = New System.Windows.Forms.CheckBox
        Me.ShowFirstPageCheckBox = New System.Windows.Forms.CheckBox
        Me.MinQtyTextBox = New System.Windows.Forms.TextBox
        Me.MaxQtyTextBox = New System.Windows.Forms.TextBox
        Me.SteQtyTextBox = New System.Windows.Forms.TextBox
        Me.OnSaleFirstCheckBox = New System.Windows.Forms.CheckBox
        Me.ChkSaleCatCheckBox = New System.Windows.Forms.CheckBox
        Me.LImageTextBox = New System.Windows.Forms.TextBox
        Me.DisplayProductCheckBox = New System.Windows.Forms.CheckBox
        Me.TxtSalesTextBox = New System.Windows.Forms.TextBox
        Me.TxtRegularTextBox = New System.Windows.Forms.TextBox
        Me.DisplayItemNCheckBox = New System.Windows.Forms.CheckBox
        Me.NoTaxCheckBox = New System.Windows.Forms.CheckBox
        Me.BrandTextBox = New System.Windows.Forms.TextBox
        Me.EnableRegularCheckBox = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ButtonNext = New System.Windows.Forms.Button
        Me.ButtonPrevious = New System.Windows.Forms.Button
        Me.ButtonHelp = New System.Windows.Forms.Button
        Me.ButtonSearch = New System.Windows.Forms.Button
        Me.ButtonDelete = New System.Windows.Forms.Button
        Me.ButtonNew = New System.Windows.Forms.Button
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonDescription = New System.Windows.Forms.Button
        Me.ButtonOptions = New System.Windows.Forms.Button
        Me.ButtonRelated = New System.Windows.Forms.Button
        Me.AddExtraCategory = New System.Windows.Forms.Button
        Me.IDTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.DisplayOptTypeTextBox = New System.Windows.Forms.TextBox
        Me.TechnicalSpecsTextBox = New System.Windows.Forms.TextBox
        Me.TextBoxNew = New System.Windows.Forms.TextBox
        Me.PositionTextBox = New System.Windows.Forms.TextBox
        Me.L_HtmCheckBox = New System.Windows.Forms.CheckBox
        Me.D_HtmCheckBox = New System.Windows.Forms.CheckBox
        Me.Options3CheckBox = New System.Windows.Forms.CheckBox
        Me.Options2CheckBox = New System.Windows.Forms.CheckBox
        Me.Options1CheckBox = New System.Windows.Forms.CheckBox
        Me.OptionTitleCheckBox = New System.Windows.Forms.CheckBox
        Me.EnableCheckBox = New System.Windows.Forms.CheckBox
        Me.CatCtrlTextBox = New System.Windows.Forms.ComboBox
        Me.txtUndo = New System.Windows.Forms.TextBox
        Me.txtRedo = New System.Windows.Forms.TextBox
        Me.LDescriptionTextBox = New System.Windows.Forms.TextBox
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.CheckBoxStretchImage = New System.Windows.Forms.CheckBox
        Me.CategoryTextBox = New System.Windows.Forms.ComboBox
        Me.DiscountGroupTextBox = New System.Windows.Forms.ComboBox
        Me.CouponGroupTextBox = New System.Windows.Forms.ComboBox
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.DownloadFileTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ProductsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ProductsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.PasswordTextBox = New System.Windows.Forms.TextBox
        Me.AddButton = New System.Windows.Forms.Button
        Me.DeleteButton = New System.Windows.Forms.Button
        Me.SendButton = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.InventoryTextBox = New System.Windows.Forms.TextBox
        Me.InventoryLabel = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ButtonGetExtraImages = New System.Windows.Forms.Button
        Me.ButtonGetImageB = New System.Windows.Forms.Button
        Me.ButtonGetImageS = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ProductsTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ProductsTableAdapter
        Me.TableAdapterManager = New VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
        Me.GeneralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GeneralTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.GeneralTableAdapter
        ItemLabel = New System.Windows.Forms.Label
        CategoryLabel = New System.Windows.Forms.Label
        NameLabel = New System.Windows.Forms.Label
        Cost_PriceLabel = New System.Windows.Forms.Label
        WeigthLabel = New System.Windows.Forms.Label
        ImageLabel = New System.Windows.Forms.Label
        MinQtyLabel = New System.Windows.Forms.Label
        MaxQtyLabel = New System.Windows.Forms.Label
        SteQtyLabel = New System.Windows.Forms.Label
        LImageLabel = New System.Windows.Forms.Label
        DiscountGroupLabel = New System.Windows.Forms.Label
        CouponGroupLabel = New System.Windows.Forms.Label
        BrandLabel = New System.Windows.Forms.Label
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProductsBindingNavigator.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ItemLabel
        '
        resources.ApplyResources(ItemLabel, "ItemLabel")
        ItemLabel.Name = "ItemLabel"
        Me.HelpProvider1.SetShowHelp(ItemLabel, CType(resources.GetObject("ItemLabel.ShowHelp"), Boolean))
        '
        'CategoryLabel
        '
        resources.ApplyResources(CategoryLabel, "CategoryLabel")
        CategoryLabel.Name = "CategoryLabel"
        Me.HelpProvider1.SetShowHelp(CategoryLabel, CType(resources.GetObject("CategoryLabel.ShowHelp"), Boolean))
        '
        'NameLabel
        '
        resources.ApplyResources(NameLabel, "NameLabel")
        NameLabel.Name = "NameLabel"
        Me.HelpProvider1.SetShowHelp(NameLabel, CType(resources.GetObject("NameLabel.ShowHelp"), Boolean))
        '
        'Cost_PriceLabel
        '
        resources.ApplyResources(Cost_PriceLabel, "Cost_PriceLabel")
        Cost_PriceLabel.Name = "Cost_PriceLabel"
        Me.HelpProvider1.SetShowHelp(Cost_PriceLabel, CType(resources.GetObject("Cost_PriceLabel.ShowHelp"), Boolean))
        '
        'WeigthLabel
        '
        resources.ApplyResources(WeigthLabel, "WeigthLabel")
        WeigthLabel.Name = "WeigthLabel"
        Me.HelpProvider1.SetShowHelp(WeigthLabel, CType(resources.GetObject("WeigthLabel.ShowHelp"), Boolean))
        '
        'ImageLabel
        '
        resources.ApplyResources(ImageLabel, "ImageLabel")
        ImageLabel.Name = "ImageLabel"
        Me.HelpProvider1.SetShowHelp(ImageLabel, CType(resources.GetObject("ImageLabel.ShowHelp"), Boolean))
        '
        'MinQtyLabel
        '
        resources.ApplyResources(MinQtyLabel, "MinQtyLabel")
        MinQtyLabel.Name = "MinQtyLabel"
        Me.HelpProvider1.SetShowHelp(MinQtyLabel, CType(resources.GetObject("MinQtyLabel.ShowHelp"), Boolean))
        '
        'MaxQtyLabel
        '
        resources.ApplyResources(MaxQtyLabel, "MaxQtyLabel")
        MaxQtyLabel.Name = "MaxQtyLabel"
        Me.HelpProvider1.SetShowHelp(MaxQtyLabel, CType(resources.GetObject("MaxQtyLabel.ShowHelp"), Boolean))
        '
        'SteQtyLabel
        '
        resources.ApplyResources(SteQtyLabel, "SteQtyLabel")
        SteQtyLabel.Name = "SteQtyLabel"
        Me.HelpProvider1.SetShowHelp(SteQtyLabel, CType(resources.GetObject("SteQtyLabel.ShowHelp"), Boolean))
        '
        'LImageLabel
        '
        resources.ApplyResources(LImageLabel, "LImageLabel")
        LImageLabel.Name = "LImageLabel"
        Me.HelpProvider1.SetShowHelp(LImageLabel, CType(resources.GetObject("LImageLabel.ShowHelp"), Boolean))
        '
        'DiscountGroupLabel
        '
        resources.ApplyResources(DiscountGroupLabel, "DiscountGroupLabel")
        DiscountGroupLabel.Name = "DiscountGroupLabel"
        Me.HelpProvider1.SetShowHelp(DiscountGroupLabel, CType(resources.GetObject("DiscountGroupLabel.ShowHelp"), Boolean))
        '
        'CouponGroupLabel
        '
        resources.ApplyResources(CouponGroupLabel, "CouponGroupLabel")
        CouponGroupLabel.Name = "CouponGroupLabel"
        Me.HelpProvider1.SetShowHelp(CouponGroupLabel, CType(resources.GetObject("CouponGroupLabel.ShowHelp"), Boolean))
        '
        'BrandLabel
        '
        resources.ApplyResources(BrandLabel, "BrandLabel")
        BrandLabel.Name = "BrandLabel"
        Me.HelpProvider1.SetShowHelp(BrandLabel, CType(resources.GetObject("BrandLabel.ShowHelp"), Boolean))
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'DemoStore6DataSet
        '
        Me.DemoStore6DataSet.DataSetName = "DemoStore6DataSet"
        Me.DemoStore6DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ItemTextBox
        '
        Me.ItemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ItemN", True))
        resources.ApplyResources(Me.ItemTextBox, "ItemTextBox")
        Me.ItemTextBox.Name = "ItemTextBox"
        Me.HelpProvider1.SetShowHelp(Me.ItemTextBox, CType(resources.GetObject("ItemTextBox.ShowHelp"), Boolean))
        '
        'NameTextBox
        '
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Name", True))
        resources.ApplyResources(Me.NameTextBox, "NameTextBox")
        Me.NameTextBox.Name = "NameTextBox"
        Me.HelpProvider1.SetShowHelp(Me.NameTextBox, CType(resources.GetObject("NameTextBox.ShowHelp"), Boolean))
        '
        'Special_PriceTextBox
        '
        Me.Special_PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Special Price", True))
        resources.ApplyResources(Me.Special_PriceTextBox, "Special_PriceTextBox")
        Me.Special_PriceTextBox.Name = "Special_PriceTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Special_PriceTextBox, CType(resources.GetObject("Special_PriceTextBox.ShowHelp"), Boolean))
        '
        'Sales_PriceTextBox
        '
        Me.Sales_PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Sales Price", True))
        resources.ApplyResources(Me.Sales_PriceTextBox, "Sales_PriceTextBox")
        Me.Sales_PriceTextBox.Name = "Sales_PriceTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Sales_PriceTextBox, CType(resources.GetObject("Sales_PriceTextBox.ShowHelp"), Boolean))
        '
        'Cost_PriceTextBox
        '
        Me.Cost_PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Cost Price", True))
        resources.ApplyResources(Me.Cost_PriceTextBox, "Cost_PriceTextBox")
        Me.Cost_PriceTextBox.Name = "Cost_PriceTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Cost_PriceTextBox, CType(resources.GetObject("Cost_PriceTextBox.ShowHelp"), Boolean))
        '
        'WeigthTextBox
        '
        Me.WeigthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Weigth", True))
        resources.ApplyResources(Me.WeigthTextBox, "WeigthTextBox")
        Me.WeigthTextBox.Name = "WeigthTextBox"
        Me.HelpProvider1.SetShowHelp(Me.WeigthTextBox, CType(resources.GetObject("WeigthTextBox.ShowHelp"), Boolean))
        '
        'ImageTextBox
        '
        Me.ImageTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.ImageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Image", True))
        resources.ApplyResources(Me.ImageTextBox, "ImageTextBox")
        Me.ImageTextBox.Name = "ImageTextBox"
        Me.ImageTextBox.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.ImageTextBox, CType(resources.GetObject("ImageTextBox.ShowHelp"), Boolean))
        '
        'CustomizeCheckBox
        '
        resources.ApplyResources(Me.CustomizeCheckBox, "CustomizeCheckBox")
        Me.CustomizeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ProductsBindingSource, "Customize", True))
        Me.CustomizeCheckBox.Name = "CustomizeCheckBox"
        Me.HelpProvider1.SetShowHelp(Me.CustomizeCheckBox, CType(resources.GetObject("CustomizeCheckBox.ShowHelp"), Boolean))
        Me.CustomizeCheckBox.UseVisualStyleBackColor = True
        '
        'ShowFirstPageCheckBox
        '
        resources.ApplyResources(Me.ShowFirstPageCheckBox, "ShowFirstPageCheckBox")
        Me.ShowFirstPageCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ProductsBindingSource, "ShowFirstPage", True))
        Me.ShowFirstPageCheckBox.Name = "ShowFirstPageCheckBox"
        Me.HelpProvider1.SetShowHelp(Me.ShowFirstPageCheckBox, CType(resources.GetObject("ShowFirstPageCheckBox.ShowHelp"), Boolean))
        Me.ShowFirstPageCheckBox.UseVisualStyleBackColor = True
        '
        'MinQtyTextBox
        '
        Me.MinQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "MinQty", True))
        resources.ApplyResources(Me.MinQtyTextBox, "MinQtyTextBox")
        Me.MinQtyTextBox.Name = "MinQtyTextBox"
        Me.HelpProvider1.SetShowHelp(Me.MinQtyTextBox, CType(resources.GetObject("MinQtyTextBox.ShowHelp"), Boolean))
        '
        'MaxQtyTextBox
        '
        Me.MaxQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "MaxQty", True))
        resources.ApplyResources(Me.MaxQtyTextBox, "MaxQtyTextBox")
        Me.MaxQtyTextBox.Name = "MaxQtyTextBox"
        Me.HelpProvider1.SetShowHelp(Me.MaxQtyTextBox, CType(resources.GetObject("MaxQtyTextBox.ShowHelp"), Boolean))
        '
        'SteQtyTextBox
        '
        Me.SteQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "SteQty", True))
        resources.ApplyResources(Me.SteQtyTextBox, "SteQtyTextBox")
        Me.SteQtyTextBox.Name = "SteQtyTextBox"
        Me.HelpProvider1.SetShowHelp(Me.SteQtyTextBox, CType(resources.GetObject("SteQtyTextBox.ShowHelp"), Boolean))
        '
        'OnSaleFirstCheckBox
        '
        resources.ApplyResources(Me.OnSaleFirstCheckBox, "OnSaleFirstCheckBox")
        Me.OnSaleFirstCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ProductsBindingSource, "OnSaleFirst", True))
        Me.OnSaleFirstCheckBox.Name = "OnSaleFirstCheckBox"
        Me.HelpProvider1.SetShowHelp(Me.OnSaleFirstCheckBox, CType(resources.GetObject("OnSaleFirstCheckBox.ShowHelp"), Boolean))
        Me.OnSaleFirstCheckBox.UseVisualStyleBackColor = True
        '
        'ChkSaleCatCheckBox
        '
        resources.ApplyResources(Me.ChkSaleCatCheckBox, "ChkSaleCatCheckBox")
        Me.ChkSaleCatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ProductsBindingSource, "chkSaleCat", True))
        Me.ChkSaleCatCheckBox.Name = "ChkSaleCatCheckBox"
        Me.HelpProvider1.SetShowHelp(Me.ChkSaleCatCheckBox, CType(resources.GetObject("ChkSaleCatCheckBox.ShowHelp"), Boolean))
        Me.ChkSaleCatCheckBox.UseVisualStyleBackColor = True
        '
        'LImageTextBox
        '
        Me.LImageTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.LImageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "LImage", True))
        resources.ApplyResources(Me.LImageTextBox, "LImageTextBox")
        Me.LImageTextBox.Name = "LImageTextBox"
        Me.LImageTextBox.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.LImageTextBox, CType(resources.GetObject("LImageTextBox.ShowHelp"), Boolean))
        '
        'DisplayProductCheckBox
        '
        resources.ApplyResources(Me.DisplayProductCheckBox, "DisplayProductCheckBox")
        Me.DisplayProductCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ProductsBindingSource, "DisplayProduct", True))
        Me.DisplayProductCheckBox.Name = "DisplayProductCheckBox"
        Me.HelpProvider1.SetShowHelp(Me.DisplayProductCheckBox, CType(resources.GetObject("DisplayProductCheckBox.ShowHelp"), Boolean))
        Me.DisplayProductCheckBox.UseVisualStyleBackColor = True
        '
        'TxtSalesTextBox
        '
        Me.TxtSalesTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.TxtSalesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "txtSales", True))
        resources.ApplyResources(Me.TxtSalesTextBox, "TxtSalesTextBox")
        Me.TxtSalesTextBox.Name = "TxtSalesTextBox"
        Me.HelpProvider1.SetShowHelp(Me.TxtSalesTextBox, CType(resources.GetObject("TxtSalesTextBox.ShowHelp"), Boolean))
        '
        'TxtRegularTextBox
        '
        Me.TxtRegularTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.TxtRegularTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "txtRegular", True))
        resources.ApplyResources(Me.TxtRegularTextBox, "TxtRegularTextBox")
        Me.TxtRegularTextBox.Name = "TxtRegularTextBox"
        Me.HelpProvider1.SetShowHelp(Me.TxtRegularTextBox, CType(resources.GetObject("TxtRegularTextBox.ShowHelp"), Boolean))
        '
        'DisplayItemNCheckBox
        '
        resources.ApplyResources(Me.DisplayItemNCheckBox, "DisplayItemNCheckBox")
        Me.DisplayItemNCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ProductsBindingSource, "DisplayItemN", True))
        Me.DisplayItemNCheckBox.Name = "DisplayItemNCheckBox"
        Me.HelpProvider1.SetShowHelp(Me.DisplayItemNCheckBox, CType(resources.GetObject("DisplayItemNCheckBox.ShowHelp"), Boolean))
        Me.DisplayItemNCheckBox.UseVisualStyleBackColor = True
        '
        'NoTaxCheckBox
        '
        resources.ApplyResources(Me.NoTaxCheckBox, "NoTaxCheckBox")
        Me.NoTaxCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ProductsBindingSource, "NoTax", True))
        Me.NoTaxCheckBox.Name = "NoTaxCheckBox"
        Me.HelpProvider1.SetShowHelp(Me.NoTaxCheckBox, CType(resources.GetObject("NoTaxCheckBox.ShowHelp"), Boolean))
        Me.NoTaxCheckBox.UseVisualStyleBackColor = True
        '
        'BrandTextBox
        '
        Me.BrandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Brand", True))
        resources.ApplyResources(Me.BrandTextBox, "BrandTextBox")
        Me.BrandTextBox.Name = "BrandTextBox"
        Me.HelpProvider1.SetShowHelp(Me.BrandTextBox, CType(resources.GetObject("BrandTextBox.ShowHelp"), Boolean))
        '
        'EnableRegularCheckBox
        '
        resources.ApplyResources(Me.EnableRegularCheckBox, "EnableRegularCheckBox")
        Me.EnableRegularCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ProductsBindingSource, "EnableRegular", True))
        Me.EnableRegularCheckBox.Name = "EnableRegularCheckBox"
        Me.HelpProvider1.SetShowHelp(Me.EnableRegularCheckBox, CType(resources.GetObject("EnableRegularCheckBox.ShowHelp"), Boolean))
        Me.EnableRegularCheckBox.TabStop = False
        Me.EnableRegularCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ButtonNext)
        Me.GroupBox2.Controls.Add(Me.ButtonPrevious)
        Me.GroupBox2.Controls.Add(Me.ButtonHelp)
        Me.GroupBox2.Controls.Add(Me.ButtonSearch)
        Me.GroupBox2.Controls.Add(Me.ButtonDelete)
        Me.GroupBox2.Controls.Add(Me.ButtonNew)
        Me.GroupBox2.Controls.Add(Me.ButtonSave)
        Me.GroupBox2.Controls.Add(Me.ButtonCancel)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox2, CType(resources.GetObject("GroupBox2.ShowHelp"), Boolean))
        Me.GroupBox2.TabStop = False
        '
        'ButtonNext
        '
        Me.ButtonNext.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonNext, "ButtonNext")
        Me.ButtonNext.Name = "ButtonNext"
        Me.HelpProvider1.SetShowHelp(Me.ButtonNext, CType(resources.GetObject("ButtonNext.ShowHelp"), Boolean))
        '
        'ButtonPrevious
        '
        Me.ButtonPrevious.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonPrevious, "ButtonPrevious")
        Me.ButtonPrevious.Name = "ButtonPrevious"
        Me.HelpProvider1.SetShowHelp(Me.ButtonPrevious, CType(resources.GetObject("ButtonPrevious.ShowHelp"), Boolean))
        '
        'ButtonHelp
        '
        Me.ButtonHelp.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonHelp, "ButtonHelp")
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.HelpProvider1.SetShowHelp(Me.ButtonHelp, CType(resources.GetObject("ButtonHelp.ShowHelp"), Boolean))
        '
        'ButtonSearch
        '
        Me.ButtonSearch.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonSearch, "ButtonSearch")
        Me.ButtonSearch.Name = "ButtonSearch"
        Me.HelpProvider1.SetShowHelp(Me.ButtonSearch, CType(resources.GetObject("ButtonSearch.ShowHelp"), Boolean))
        '
        'ButtonDelete
        '
        Me.ButtonDelete.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonDelete, "ButtonDelete")
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.HelpProvider1.SetShowHelp(Me.ButtonDelete, CType(resources.GetObject("ButtonDelete.ShowHelp"), Boolean))
        '
        'ButtonNew
        '
        Me.ButtonNew.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonNew, "ButtonNew")
        Me.ButtonNew.Name = "ButtonNew"
        Me.HelpProvider1.SetShowHelp(Me.ButtonNew, CType(resources.GetObject("ButtonNew.ShowHelp"), Boolean))
        '
        'ButtonSave
        '
        Me.ButtonSave.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonSave, "ButtonSave")
        Me.ButtonSave.Name = "ButtonSave"
        Me.HelpProvider1.SetShowHelp(Me.ButtonSave, CType(resources.GetObject("ButtonSave.ShowHelp"), Boolean))
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.HelpProvider1.SetShowHelp(Me.ButtonCancel, CType(resources.GetObject("ButtonCancel.ShowHelp"), Boolean))
        '
        'ButtonDescription
        '
        Me.ButtonDescription.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonDescription, "ButtonDescription")
        Me.ButtonDescription.Name = "ButtonDescription"
        Me.HelpProvider1.SetShowHelp(Me.ButtonDescription, CType(resources.GetObject("ButtonDescription.ShowHelp"), Boolean))
        '
        'ButtonOptions
        '
        Me.ButtonOptions.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonOptions, "ButtonOptions")
        Me.ButtonOptions.Name = "ButtonOptions"
        Me.HelpProvider1.SetShowHelp(Me.ButtonOptions, CType(resources.GetObject("ButtonOptions.ShowHelp"), Boolean))
        '
        'ButtonRelated
        '
        Me.ButtonRelated.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonRelated, "ButtonRelated")
        Me.ButtonRelated.Name = "ButtonRelated"
        Me.HelpProvider1.SetShowHelp(Me.ButtonRelated, CType(resources.GetObject("ButtonRelated.ShowHelp"), Boolean))
        '
        'AddExtraCategory
        '
        Me.AddExtraCategory.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.AddExtraCategory, "AddExtraCategory")
        Me.AddExtraCategory.Name = "AddExtraCategory"
        Me.HelpProvider1.SetShowHelp(Me.AddExtraCategory, CType(resources.GetObject("AddExtraCategory.ShowHelp"), Boolean))
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ID", True))
        resources.ApplyResources(Me.IDTextBox, "IDTextBox")
        Me.IDTextBox.Name = "IDTextBox"
        Me.HelpProvider1.SetShowHelp(Me.IDTextBox, CType(resources.GetObject("IDTextBox.ShowHelp"), Boolean))
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DisplayOptTypeTextBox)
        Me.GroupBox3.Controls.Add(Me.TechnicalSpecsTextBox)
        Me.GroupBox3.Controls.Add(Me.TextBoxNew)
        Me.GroupBox3.Controls.Add(Me.PositionTextBox)
        Me.GroupBox3.Controls.Add(Me.L_HtmCheckBox)
        Me.GroupBox3.Controls.Add(Me.D_HtmCheckBox)
        Me.GroupBox3.Controls.Add(Me.Options3CheckBox)
        Me.GroupBox3.Controls.Add(Me.Options2CheckBox)
        Me.GroupBox3.Controls.Add(Me.Options1CheckBox)
        Me.GroupBox3.Controls.Add(Me.OptionTitleCheckBox)
        Me.GroupBox3.Controls.Add(Me.EnableCheckBox)
        Me.GroupBox3.Controls.Add(Me.CatCtrlTextBox)
        Me.GroupBox3.Controls.Add(Me.txtUndo)
        Me.GroupBox3.Controls.Add(Me.txtRedo)
        Me.GroupBox3.Controls.Add(Me.LDescriptionTextBox)
        Me.GroupBox3.Controls.Add(Me.DescriptionTextBox)
        Me.GroupBox3.Controls.Add(Me.IDTextBox)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox3, CType(resources.GetObject("GroupBox3.ShowHelp"), Boolean))
        Me.GroupBox3.TabStop = False
        '
        'DisplayOptTypeTextBox
        '
        Me.DisplayOptTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "DisplayOptType", True))
        resources.ApplyResources(Me.DisplayOptTypeTextBox, "DisplayOptTypeTextBox")
        Me.DisplayOptTypeTextBox.Name = "DisplayOptTypeTextBox"
        Me.HelpProvider1.SetShowHelp(Me.DisplayOptTypeTextBox, CType(resources.GetObject("DisplayOptTypeTextBox.ShowHelp"), Boolean))
        Me.DisplayOptTypeTextBox.Tag = ""
        '
        'TechnicalSpecsTextBox
        '
        Me.TechnicalSpecsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "TechnicalSpecs", True))
        resources.ApplyResources(Me.TechnicalSpecsTextBox, "TechnicalSpecsTextBox")
        Me.TechnicalSpecsTextBox.Name = "TechnicalSpecsTextBox"
        Me.HelpProvider1.SetShowHelp(Me.TechnicalSpecsTextBox, CType(resources.GetObject("TechnicalSpecsTextBox.ShowHelp"), Boolean))
        '
        'TextBoxNew
        '
        resources.ApplyResources(Me.TextBoxNew, "TextBoxNew")
        Me.TextBoxNew.Name = "TextBoxNew"
        Me.HelpProvider1.SetShowHelp(Me.TextBoxNew, CType(resources.GetObject("TextBoxNew.ShowHelp"), Boolean))
        '
        'PositionTextBox
        '
        Me.PositionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Position", True))
        resources.ApplyResources(Me.PositionTextBox, "PositionTextBox")
        Me.PositionTextBox.Name = "PositionTextBox"
        Me.HelpProvider1.SetShowHelp(Me.PositionTextBox, CType(resources.GetObject("PositionTextBox.ShowHelp"), Boolean))
        '
        'L_HtmCheckBox
        '
        resources.ApplyResources(Me.L_HtmCheckBox, "L_HtmCheckBox")
        Me.L_HtmCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ProductsBindingSource, "L_Htm", True))
        Me.L_HtmCheckBox.Name = "L_HtmCheckBox"
        Me.HelpProvider1.SetShowHelp(Me.L_HtmCheckBox, CType(resources.GetObject("L_HtmCheckBox.ShowHelp"), Boolean))
        Me.L_HtmCheckBox.UseVisualStyleBackColor = True
        '
        'D_HtmCheckBox
        '
        resources.ApplyResources(Me.D_HtmCheckBox, "D_HtmCheckBox")
        Me.D_HtmCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ProductsBindingSource, "D_Htm", True))
        Me.D_HtmCheckBox.Name = "D_HtmCheckBox"
        Me.HelpProvider1.SetShowHelp(Me.D_HtmCheckBox, CType(resources.GetObject("D_HtmCheckBox.ShowHelp"), Boolean))
        Me.D_HtmCheckBox.UseVisualStyleBackColor = True
        '
        'Options3CheckBox
        '
        resources.ApplyResources(Me.Options3CheckBox, "Options3CheckBox")
        Me.Options3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ProductsBindingSource, "Options3", True))
        Me.Options3CheckBox.Name = "Options3CheckBox"
        Me.HelpProvider1.SetShowHelp(Me.Options3CheckBox, CType(resources.GetObject("Options3CheckBox.ShowHelp"), Boolean))
        Me.Options3CheckBox.UseVisualStyleBackColor = True
        '
        'Options2CheckBox
        '
        resources.ApplyResources(Me.Options2CheckBox, "Options2CheckBox")
        Me.Options2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ProductsBindingSource, "Options2", True))
        Me.Options2CheckBox.Name = "Options2CheckBox"
        Me.HelpProvider1.SetShowHelp(Me.Options2CheckBox, CType(resources.GetObject("Options2CheckBox.ShowHelp"), Boolean))
        Me.Options2CheckBox.UseVisualStyleBackColor = True
        '
        'Options1CheckBox
        '
        resources.ApplyResources(Me.Options1CheckBox, "Options1CheckBox")
        Me.Options1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ProductsBindingSource, "Options1", True))
        Me.Options1CheckBox.Name = "Options1CheckBox"
        Me.HelpProvider1.SetShowHelp(Me.Options1CheckBox, CType(resources.GetObject("Options1CheckBox.ShowHelp"), Boolean))
        Me.Options1CheckBox.UseVisualStyleBackColor = True
        '
        'OptionTitleCheckBox
        '
        resources.ApplyResources(Me.OptionTitleCheckBox, "OptionTitleCheckBox")
        Me.OptionTitleCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ProductsBindingSource, "OptionTitle", True))
        Me.OptionTitleCheckBox.Name = "OptionTitleCheckBox"
        Me.HelpProvider1.SetShowHelp(Me.OptionTitleCheckBox, CType(resources.GetObject("OptionTitleCheckBox.ShowHelp"), Boolean))
        Me.OptionTitleCheckBox.UseVisualStyleBackColor = True
        '
        'EnableCheckBox
        '
        resources.ApplyResources(Me.EnableCheckBox, "EnableCheckBox")
        Me.EnableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ProductsBindingSource, "Enable", True))
        Me.EnableCheckBox.Name = "EnableCheckBox"
        Me.HelpProvider1.SetShowHelp(Me.EnableCheckBox, CType(resources.GetObject("EnableCheckBox.ShowHelp"), Boolean))
        Me.EnableCheckBox.UseVisualStyleBackColor = True
        '
        'CatCtrlTextBox
        '
        Me.CatCtrlTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "CatCtrl", True))
        Me.CatCtrlTextBox.FormattingEnabled = True
        resources.ApplyResources(Me.CatCtrlTextBox, "CatCtrlTextBox")
        Me.CatCtrlTextBox.Name = "CatCtrlTextBox"
        Me.HelpProvider1.SetShowHelp(Me.CatCtrlTextBox, CType(resources.GetObject("CatCtrlTextBox.ShowHelp"), Boolean))
        '
        'txtUndo
        '
        resources.ApplyResources(Me.txtUndo, "txtUndo")
        Me.txtUndo.Name = "txtUndo"
        Me.txtUndo.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.txtUndo, CType(resources.GetObject("txtUndo.ShowHelp"), Boolean))
        '
        'txtRedo
        '
        resources.ApplyResources(Me.txtRedo, "txtRedo")
        Me.txtRedo.Name = "txtRedo"
        Me.txtRedo.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.txtRedo, CType(resources.GetObject("txtRedo.ShowHelp"), Boolean))
        '
        'LDescriptionTextBox
        '
        Me.LDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "LDescription", True))
        resources.ApplyResources(Me.LDescriptionTextBox, "LDescriptionTextBox")
        Me.LDescriptionTextBox.Name = "LDescriptionTextBox"
        Me.HelpProvider1.SetShowHelp(Me.LDescriptionTextBox, CType(resources.GetObject("LDescriptionTextBox.ShowHelp"), Boolean))
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Description", True))
        resources.ApplyResources(Me.DescriptionTextBox, "DescriptionTextBox")
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.HelpProvider1.SetShowHelp(Me.DescriptionTextBox, CType(resources.GetObject("DescriptionTextBox.ShowHelp"), Boolean))
        '
        'CheckBoxStretchImage
        '
        resources.ApplyResources(Me.CheckBoxStretchImage, "CheckBoxStretchImage")
        Me.CheckBoxStretchImage.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ProductsBindingSource, "StretchImage", True))
        Me.CheckBoxStretchImage.Name = "CheckBoxStretchImage"
        Me.HelpProvider1.SetShowHelp(Me.CheckBoxStretchImage, CType(resources.GetObject("CheckBoxStretchImage.ShowHelp"), Boolean))
        Me.CheckBoxStretchImage.UseVisualStyleBackColor = True
        '
        'CategoryTextBox
        '
        Me.CategoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Category", True))
        Me.CategoryTextBox.FormattingEnabled = True
        resources.ApplyResources(Me.CategoryTextBox, "CategoryTextBox")
        Me.CategoryTextBox.Name = "CategoryTextBox"
        Me.HelpProvider1.SetShowHelp(Me.CategoryTextBox, CType(resources.GetObject("CategoryTextBox.ShowHelp"), Boolean))
        '
        'DiscountGroupTextBox
        '
        Me.DiscountGroupTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "DiscountGroup", True))
        Me.DiscountGroupTextBox.FormattingEnabled = True
        resources.ApplyResources(Me.DiscountGroupTextBox, "DiscountGroupTextBox")
        Me.DiscountGroupTextBox.Name = "DiscountGroupTextBox"
        Me.HelpProvider1.SetShowHelp(Me.DiscountGroupTextBox, CType(resources.GetObject("DiscountGroupTextBox.ShowHelp"), Boolean))
        '
        'CouponGroupTextBox
        '
        Me.CouponGroupTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "CouponGroup", True))
        Me.CouponGroupTextBox.FormattingEnabled = True
        resources.ApplyResources(Me.CouponGroupTextBox, "CouponGroupTextBox")
        Me.CouponGroupTextBox.Name = "CouponGroupTextBox"
        Me.HelpProvider1.SetShowHelp(Me.CouponGroupTextBox, CType(resources.GetObject("CouponGroupTextBox.ShowHelp"), Boolean))
        '
        'DownloadFileTextBox
        '
        Me.DownloadFileTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.DownloadFileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "DownloadFile", True))
        resources.ApplyResources(Me.DownloadFileTextBox, "DownloadFileTextBox")
        Me.DownloadFileTextBox.Name = "DownloadFileTextBox"
        Me.DownloadFileTextBox.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.DownloadFileTextBox, CType(resources.GetObject("DownloadFileTextBox.ShowHelp"), Boolean))
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.HelpProvider1.SetShowHelp(Me.Label1, CType(resources.GetObject("Label1.ShowHelp"), Boolean))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.HelpProvider1.SetShowHelp(Me.Label2, CType(resources.GetObject("Label2.ShowHelp"), Boolean))
        '
        'ProductsBindingNavigator
        '
        Me.ProductsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ProductsBindingNavigator.BindingSource = Me.ProductsBindingSource
        Me.ProductsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProductsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ProductsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ProductsBindingNavigatorSaveItem})
        resources.ApplyResources(Me.ProductsBindingNavigator, "ProductsBindingNavigator")
        Me.ProductsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProductsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProductsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProductsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProductsBindingNavigator.Name = "ProductsBindingNavigator"
        Me.ProductsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.HelpProvider1.SetShowHelp(Me.ProductsBindingNavigator, CType(resources.GetObject("ProductsBindingNavigator.ShowHelp"), Boolean))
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
        'ProductsBindingNavigatorSaveItem
        '
        Me.ProductsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ProductsBindingNavigatorSaveItem, "ProductsBindingNavigatorSaveItem")
        Me.ProductsBindingNavigatorSaveItem.Name = "ProductsBindingNavigatorSaveItem"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.HelpProvider1.SetShowHelp(Me.Label3, CType(resources.GetObject("Label3.ShowHelp"), Boolean))
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.PasswordTextBox, "PasswordTextBox")
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.PasswordTextBox, CType(resources.GetObject("PasswordTextBox.ShowHelp"), Boolean))
        '
        'AddButton
        '
        Me.AddButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.AddButton, "AddButton")
        Me.AddButton.Name = "AddButton"
        Me.HelpProvider1.SetShowHelp(Me.AddButton, CType(resources.GetObject("AddButton.ShowHelp"), Boolean))
        '
        'DeleteButton
        '
        Me.DeleteButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.DeleteButton, "DeleteButton")
        Me.DeleteButton.Name = "DeleteButton"
        Me.HelpProvider1.SetShowHelp(Me.DeleteButton, CType(resources.GetObject("DeleteButton.ShowHelp"), Boolean))
        '
        'SendButton
        '
        Me.SendButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.SendButton, "SendButton")
        Me.SendButton.Name = "SendButton"
        Me.HelpProvider1.SetShowHelp(Me.SendButton, CType(resources.GetObject("SendButton.ShowHelp"), Boolean))
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.HelpProvider1.SetShowHelp(Me.TabControl1, CType(resources.GetObject("TabControl1.ShowHelp"), Boolean))
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ShowFirstPageCheckBox)
        Me.TabPage1.Controls.Add(Me.DisplayProductCheckBox)
        Me.TabPage1.Controls.Add(Me.EnableRegularCheckBox)
        Me.TabPage1.Controls.Add(Me.ChkSaleCatCheckBox)
        Me.TabPage1.Controls.Add(Me.CustomizeCheckBox)
        Me.TabPage1.Controls.Add(Me.OnSaleFirstCheckBox)
        Me.TabPage1.Controls.Add(Me.NoTaxCheckBox)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.HelpProvider1.SetShowHelp(Me.TabPage1, CType(resources.GetObject("TabPage1.ShowHelp"), Boolean))
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.AddButton)
        Me.TabPage2.Controls.Add(Me.DownloadFileTextBox)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.PasswordTextBox)
        Me.TabPage2.Controls.Add(Me.SendButton)
        Me.TabPage2.Controls.Add(Me.DeleteButton)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.HelpProvider1.SetShowHelp(Me.TabPage2, CType(resources.GetObject("TabPage2.ShowHelp"), Boolean))
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'InventoryTextBox
        '
        Me.InventoryTextBox.BackColor = System.Drawing.Color.LightYellow
        Me.InventoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Inventory", True))
        resources.ApplyResources(Me.InventoryTextBox, "InventoryTextBox")
        Me.InventoryTextBox.Name = "InventoryTextBox"
        Me.InventoryTextBox.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.InventoryTextBox, CType(resources.GetObject("InventoryTextBox.ShowHelp"), Boolean))
        '
        'InventoryLabel
        '
        resources.ApplyResources(Me.InventoryLabel, "InventoryLabel")
        Me.InventoryLabel.Name = "InventoryLabel"
        Me.HelpProvider1.SetShowHelp(Me.InventoryLabel, CType(resources.GetObject("InventoryLabel.ShowHelp"), Boolean))
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox1, CType(resources.GetObject("PictureBox1.ShowHelp"), Boolean))
        Me.PictureBox1.TabStop = False
        '
        'ButtonGetExtraImages
        '
        Me.ButtonGetExtraImages.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.ButtonGetExtraImages, "ButtonGetExtraImages")
        Me.ButtonGetExtraImages.Name = "ButtonGetExtraImages"
        Me.HelpProvider1.SetShowHelp(Me.ButtonGetExtraImages, CType(resources.GetObject("ButtonGetExtraImages.ShowHelp"), Boolean))
        Me.ButtonGetExtraImages.UseVisualStyleBackColor = False
        '
        'ButtonGetImageB
        '
        Me.ButtonGetImageB.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.ButtonGetImageB, "ButtonGetImageB")
        Me.ButtonGetImageB.Name = "ButtonGetImageB"
        Me.HelpProvider1.SetShowHelp(Me.ButtonGetImageB, CType(resources.GetObject("ButtonGetImageB.ShowHelp"), Boolean))
        Me.ButtonGetImageB.UseVisualStyleBackColor = False
        '
        'ButtonGetImageS
        '
        Me.ButtonGetImageS.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.ButtonGetImageS, "ButtonGetImageS")
        Me.ButtonGetImageS.Name = "ButtonGetImageS"
        Me.HelpProvider1.SetShowHelp(Me.ButtonGetImageS, CType(resources.GetObject("ButtonGetImageS.ShowHelp"), Boolean))
        Me.ButtonGetImageS.Tag = ""
        Me.ButtonGetImageS.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.HelpProvider1.SetShowHelp(Me.Button3, CType(resources.GetObject("Button3.ShowHelp"), Boolean))
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.HelpProvider1.SetShowHelp(Me.Button2, CType(resources.GetObject("Button2.ShowHelp"), Boolean))
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.HelpProvider1.SetShowHelp(Me.Button1, CType(resources.GetObject("Button1.ShowHelp"), Boolean))
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ImagesTableAdapter = Nothing
        Me.TableAdapterManager.LocationsTableAdapter = Nothing
        Me.TableAdapterManager.OptionsTableAdapter = Nothing
        Me.TableAdapterManager.OrdersTableAdapter = Nothing
        Me.TableAdapterManager.ProductsTableAdapter = Me.ProductsTableAdapter
        Me.TableAdapterManager.RelatedTableAdapter = Nothing
        Me.TableAdapterManager.ShippingTableAdapter = Nothing
        Me.TableAdapterManager.SocialNetworkTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'GeneralBindingSource
        '
        Me.GeneralBindingSource.DataMember = "General"
        Me.GeneralBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'GeneralTableAdapter
        '
        Me.GeneralTableAdapter.ClearBeforeFill = True
        '
        'Product
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.CategoryTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.InventoryLabel)
        Me.Controls.Add(Me.InventoryTextBox)
        Me.Controls.Add(Me.ProductsBindingNavigator)
        Me.Controls.Add(Me.ButtonRelated)
        Me.Controls.Add(Me.ButtonGetExtraImages)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Special_PriceTextBox)
        Me.Controls.Add(Me.TxtSalesTextBox)
        Me.Controls.Add(Me.ButtonDescription)
        Me.Controls.Add(Me.CouponGroupTextBox)
        Me.Controls.Add(Me.DiscountGroupTextBox)
        Me.Controls.Add(Me.CheckBoxStretchImage)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ButtonGetImageB)
        Me.Controls.Add(Me.ButtonGetImageS)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.AddExtraCategory)
        Me.Controls.Add(MinQtyLabel)
        Me.Controls.Add(Me.MinQtyTextBox)
        Me.Controls.Add(MaxQtyLabel)
        Me.Controls.Add(Me.ButtonOptions)
        Me.Controls.Add(Me.MaxQtyTextBox)
        Me.Controls.Add(SteQtyLabel)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.SteQtyTextBox)
        Me.Controls.Add(ItemLabel)
        Me.Controls.Add(Me.ItemTextBox)
        Me.Controls.Add(CategoryLabel)
        Me.Controls.Add(NameLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.Sales_PriceTextBox)
        Me.Controls.Add(Cost_PriceLabel)
        Me.Controls.Add(Me.Cost_PriceTextBox)
        Me.Controls.Add(WeigthLabel)
        Me.Controls.Add(Me.WeigthTextBox)
        Me.Controls.Add(ImageLabel)
        Me.Controls.Add(Me.ImageTextBox)
        Me.Controls.Add(LImageLabel)
        Me.Controls.Add(Me.LImageTextBox)
        Me.Controls.Add(Me.TxtRegularTextBox)
        Me.Controls.Add(Me.DisplayItemNCheckBox)
        Me.Controls.Add(DiscountGroupLabel)
        Me.Controls.Add(CouponGroupLabel)
        Me.Controls.Add(BrandLabel)
        Me.Controls.Add(Me.BrandTextBox)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Product"
        Me.HelpProvider1.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProductsBindingNavigator.ResumeLayout(False)
        Me.ProductsBindingNavigator.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
