Partial Class Create
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim MenuWidthLabel As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Create))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.ScriptComboBox = New System.Windows.Forms.ComboBox
        Me.AddOnBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DemoStore6DataSet = New VALVOFEN.DemoStore6DataSet
        Me.HelpButton1 = New System.Windows.Forms.Button
        Me.CreateType = New System.Windows.Forms.ComboBox
        Me.languageComboBox = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.chkCategoriesName = New System.Windows.Forms.CheckBox
        Me.IconPictureBox = New System.Windows.Forms.PictureBox
        Me.ExPagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ckTotalProCategory = New System.Windows.Forms.CheckBox
        Me.ckCategoryName = New System.Windows.Forms.CheckBox
        Me.chkStretchLogo = New System.Windows.Forms.CheckBox
        Me.ckDisableToolbar = New System.Windows.Forms.CheckBox
        Me.ckOptimizeSearch = New System.Windows.Forms.CheckBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.StyleMenuComboBox = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.AuxRichText = New System.Windows.Forms.RichTextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.StyleGroup4 = New System.Windows.Forms.GroupBox
        Me.RolloverMenuColor = New System.Windows.Forms.ComboBox
        Me.MenuWidthTextBox3 = New System.Windows.Forms.TextBox
        Me.GeneralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label9 = New System.Windows.Forms.Label
        Me.RolloverBold = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.RolloverFontSize = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.RolloverHeight = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.StyleGroup2 = New System.Windows.Forms.GroupBox
        Me.DropDownInsertSubChk = New System.Windows.Forms.CheckBox
        Me.MenuWidthTextBox0 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.DropDownBold = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.MenuTitleDropDown = New System.Windows.Forms.TextBox
        Me.DropDownFontSize = New System.Windows.Forms.ComboBox
        Me.StyleGroup5 = New System.Windows.Forms.GroupBox
        Me.PulldownMenuColor = New System.Windows.Forms.ComboBox
        Me.MenuWidthTextBox2 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.CloseOpenCheckPulldown = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.PulldownSpeed = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.StyleGroup1 = New System.Windows.Forms.GroupBox
        Me.StandardMenuColor = New System.Windows.Forms.ComboBox
        Me.MenuWidthTextBox1 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.StandardBold = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.StandardFontSize = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.StandardHeight = New System.Windows.Forms.ComboBox
        Me.StyleGroup3 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TreeViewBold = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TreeViewFontSize = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TreeViewMenuTitle = New System.Windows.Forms.TextBox
        Me.CloseOpenCheckBox = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chkCategory = New System.Windows.Forms.CheckBox
        Me.chkTotal = New System.Windows.Forms.CheckBox
        Me.chkSmallFont = New System.Windows.Forms.CheckBox
        Me.chkGeneralTotal = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkItem = New System.Windows.Forms.CheckBox
        Me.chkName = New System.Windows.Forms.CheckBox
        Me.chkMsrp = New System.Windows.Forms.CheckBox
        Me.chkSales = New System.Windows.Forms.CheckBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.DoNothigRadioButton = New System.Windows.Forms.RadioButton
        Me.PrviewRadioButton = New System.Windows.Forms.RadioButton
        Me.UploadNewRadioButton = New System.Windows.Forms.RadioButton
        Me.UploadAllRadioButton = New System.Windows.Forms.RadioButton
        Me.CloseProgramRadioButton = New System.Windows.Forms.RadioButton
        Me.OverallProgressBar = New System.Windows.Forms.ProgressBar
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.LabelNames = New System.Windows.Forms.Label
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonStart = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.Status = New System.Windows.Forms.ToolStripStatusLabel
        Me.ButtonPreview = New System.Windows.Forms.Button
        Me.PercentLabel = New System.Windows.Forms.Label
        Me.lblElapsedTime = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ExPagesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ExPagesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.GeneralTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.GeneralTableAdapter
        Me.TableAdapterManager = New VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
        Me.AddOnTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.AddOnTableAdapter
        Me.CategoryTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.CategoryTableAdapter
        Me.ChatsTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ChatsTableAdapter
        Me.DiscountsTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.DiscountsTableAdapter
        Me.ExImagesTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ExImagesTableAdapter
        Me.ExPagesTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ExPagesTableAdapter
        Me.FormFieldsTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.FormFieldsTableAdapter
        Me.ImagesTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ImagesTableAdapter
        Me.LocationsTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.LocationsTableAdapter
        Me.ProductsTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ProductsTableAdapter
        Me.ShippingTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ShippingTableAdapter
        Me.CategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShippingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LocationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DiscountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OptionsTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.OptionsTableAdapter
        Me.QueryRelatedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QueryRelatedTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.QueryRelatedTableAdapter
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.QueryProCatExtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QueryProCatExtTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.QueryProCatExtTableAdapter
        Me.FormFieldsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExImagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChatsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SocialNetworkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SocialNetworkTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.SocialNetworkTableAdapter
        MenuWidthLabel = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.AddOnBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExPagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StyleGroup4.SuspendLayout()
        CType(Me.GeneralBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StyleGroup2.SuspendLayout()
        Me.StyleGroup5.SuspendLayout()
        Me.StyleGroup1.SuspendLayout()
        Me.StyleGroup3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.ExPagesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExPagesBindingNavigator.SuspendLayout()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShippingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QueryRelatedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QueryProCatExtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormFieldsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExImagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChatsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SocialNetworkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuWidthLabel
        '
        resources.ApplyResources(MenuWidthLabel, "MenuWidthLabel")
        MenuWidthLabel.Name = "MenuWidthLabel"
        Me.HelpProvider1.SetShowHelp(MenuWidthLabel, CType(resources.GetObject("MenuWidthLabel.ShowHelp"), Boolean))
        '
        'Label20
        '
        resources.ApplyResources(Label20, "Label20")
        Label20.Name = "Label20"
        Me.HelpProvider1.SetShowHelp(Label20, CType(resources.GetObject("Label20.ShowHelp"), Boolean))
        '
        'Label21
        '
        resources.ApplyResources(Label21, "Label21")
        Label21.Name = "Label21"
        Me.HelpProvider1.SetShowHelp(Label21, CType(resources.GetObject("Label21.ShowHelp"), Boolean))
        '
        'Label22
        '
        resources.ApplyResources(Label22, "Label22")
        Label22.Name = "Label22"
        Me.HelpProvider1.SetShowHelp(Label22, CType(resources.GetObject("Label22.ShowHelp"), Boolean))
        '
        'Label23
        '
        resources.ApplyResources(Label23, "Label23")
        Label23.Name = "Label23"
        Me.HelpProvider1.SetShowHelp(Label23, CType(resources.GetObject("Label23.ShowHelp"), Boolean))
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.HelpProvider1.SetShowHelp(Me.TabControl1, CType(resources.GetObject("TabControl1.ShowHelp"), Boolean))
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ScriptComboBox)
        Me.TabPage1.Controls.Add(Me.HelpButton1)
        Me.TabPage1.Controls.Add(Me.CreateType)
        Me.TabPage1.Controls.Add(Me.languageComboBox)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.HelpProvider1.SetShowHelp(Me.TabPage1, CType(resources.GetObject("TabPage1.ShowHelp"), Boolean))
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ScriptComboBox
        '
        Me.ScriptComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddOnBindingSource, "ScriptType", True))
        Me.ScriptComboBox.FormattingEnabled = True
        Me.ScriptComboBox.Items.AddRange(New Object() {resources.GetString("ScriptComboBox.Items"), resources.GetString("ScriptComboBox.Items1")})
        resources.ApplyResources(Me.ScriptComboBox, "ScriptComboBox")
        Me.ScriptComboBox.Name = "ScriptComboBox"
        Me.HelpProvider1.SetShowHelp(Me.ScriptComboBox, CType(resources.GetObject("ScriptComboBox.ShowHelp"), Boolean))
        '
        'AddOnBindingSource
        '
        Me.AddOnBindingSource.DataMember = "AddOn"
        Me.AddOnBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'DemoStore6DataSet
        '
        Me.DemoStore6DataSet.DataSetName = "DemoStore6DataSet"
        Me.DemoStore6DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HelpButton1
        '
        Me.HelpButton1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.HelpButton1, "HelpButton1")
        Me.HelpButton1.Name = "HelpButton1"
        Me.HelpProvider1.SetShowHelp(Me.HelpButton1, CType(resources.GetObject("HelpButton1.ShowHelp"), Boolean))
        Me.HelpButton1.UseVisualStyleBackColor = False
        '
        'CreateType
        '
        Me.CreateType.FormattingEnabled = True
        Me.CreateType.Items.AddRange(New Object() {resources.GetString("CreateType.Items"), resources.GetString("CreateType.Items1"), resources.GetString("CreateType.Items2")})
        resources.ApplyResources(Me.CreateType, "CreateType")
        Me.CreateType.Name = "CreateType"
        Me.HelpProvider1.SetShowHelp(Me.CreateType, CType(resources.GetObject("CreateType.ShowHelp"), Boolean))
        '
        'languageComboBox
        '
        Me.languageComboBox.FormattingEnabled = True
        Me.languageComboBox.Items.AddRange(New Object() {resources.GetString("languageComboBox.Items"), resources.GetString("languageComboBox.Items1"), resources.GetString("languageComboBox.Items2")})
        resources.ApplyResources(Me.languageComboBox, "languageComboBox")
        Me.languageComboBox.Name = "languageComboBox"
        Me.HelpProvider1.SetShowHelp(Me.languageComboBox, CType(resources.GetObject("languageComboBox.ShowHelp"), Boolean))
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.chkCategoriesName)
        Me.GroupBox1.Controls.Add(Me.IconPictureBox)
        Me.GroupBox1.Controls.Add(Me.ckTotalProCategory)
        Me.GroupBox1.Controls.Add(Me.ckCategoryName)
        Me.GroupBox1.Controls.Add(Me.chkStretchLogo)
        Me.GroupBox1.Controls.Add(Me.ckDisableToolbar)
        Me.GroupBox1.Controls.Add(Me.ckOptimizeSearch)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox1, CType(resources.GetObject("GroupBox1.ShowHelp"), Boolean))
        Me.GroupBox1.TabStop = False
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
        'chkCategoriesName
        '
        resources.ApplyResources(Me.chkCategoriesName, "chkCategoriesName")
        Me.chkCategoriesName.Name = "chkCategoriesName"
        Me.HelpProvider1.SetShowHelp(Me.chkCategoriesName, CType(resources.GetObject("chkCategoriesName.ShowHelp"), Boolean))
        Me.chkCategoriesName.UseVisualStyleBackColor = True
        '
        'IconPictureBox
        '
        Me.IconPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ExPagesBindingSource, "Icon", True))
        resources.ApplyResources(Me.IconPictureBox, "IconPictureBox")
        Me.IconPictureBox.Name = "IconPictureBox"
        Me.HelpProvider1.SetShowHelp(Me.IconPictureBox, CType(resources.GetObject("IconPictureBox.ShowHelp"), Boolean))
        Me.IconPictureBox.TabStop = False
        '
        'ExPagesBindingSource
        '
        Me.ExPagesBindingSource.DataMember = "ExPages"
        Me.ExPagesBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'ckTotalProCategory
        '
        resources.ApplyResources(Me.ckTotalProCategory, "ckTotalProCategory")
        Me.ckTotalProCategory.Name = "ckTotalProCategory"
        Me.HelpProvider1.SetShowHelp(Me.ckTotalProCategory, CType(resources.GetObject("ckTotalProCategory.ShowHelp"), Boolean))
        Me.ckTotalProCategory.UseVisualStyleBackColor = True
        '
        'ckCategoryName
        '
        resources.ApplyResources(Me.ckCategoryName, "ckCategoryName")
        Me.ckCategoryName.Name = "ckCategoryName"
        Me.HelpProvider1.SetShowHelp(Me.ckCategoryName, CType(resources.GetObject("ckCategoryName.ShowHelp"), Boolean))
        Me.ckCategoryName.UseVisualStyleBackColor = True
        '
        'chkStretchLogo
        '
        resources.ApplyResources(Me.chkStretchLogo, "chkStretchLogo")
        Me.chkStretchLogo.Name = "chkStretchLogo"
        Me.HelpProvider1.SetShowHelp(Me.chkStretchLogo, CType(resources.GetObject("chkStretchLogo.ShowHelp"), Boolean))
        Me.chkStretchLogo.UseVisualStyleBackColor = True
        '
        'ckDisableToolbar
        '
        resources.ApplyResources(Me.ckDisableToolbar, "ckDisableToolbar")
        Me.ckDisableToolbar.Checked = True
        Me.ckDisableToolbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckDisableToolbar.Name = "ckDisableToolbar"
        Me.HelpProvider1.SetShowHelp(Me.ckDisableToolbar, CType(resources.GetObject("ckDisableToolbar.ShowHelp"), Boolean))
        Me.ckDisableToolbar.UseVisualStyleBackColor = True
        '
        'ckOptimizeSearch
        '
        resources.ApplyResources(Me.ckOptimizeSearch, "ckOptimizeSearch")
        Me.ckOptimizeSearch.Checked = True
        Me.ckOptimizeSearch.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckOptimizeSearch.Name = "ckOptimizeSearch"
        Me.HelpProvider1.SetShowHelp(Me.ckOptimizeSearch, CType(resources.GetObject("ckOptimizeSearch.ShowHelp"), Boolean))
        Me.ckOptimizeSearch.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.StyleMenuComboBox)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.StyleGroup4)
        Me.TabPage2.Controls.Add(Me.StyleGroup2)
        Me.TabPage2.Controls.Add(Me.StyleGroup5)
        Me.TabPage2.Controls.Add(Me.StyleGroup1)
        Me.TabPage2.Controls.Add(Me.StyleGroup3)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.HelpProvider1.SetShowHelp(Me.TabPage2, CType(resources.GetObject("TabPage2.ShowHelp"), Boolean))
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'StyleMenuComboBox
        '
        Me.StyleMenuComboBox.FormattingEnabled = True
        Me.StyleMenuComboBox.Items.AddRange(New Object() {resources.GetString("StyleMenuComboBox.Items"), resources.GetString("StyleMenuComboBox.Items1"), resources.GetString("StyleMenuComboBox.Items2"), resources.GetString("StyleMenuComboBox.Items3")})
        resources.ApplyResources(Me.StyleMenuComboBox, "StyleMenuComboBox")
        Me.StyleMenuComboBox.Name = "StyleMenuComboBox"
        Me.HelpProvider1.SetShowHelp(Me.StyleMenuComboBox, CType(resources.GetObject("StyleMenuComboBox.ShowHelp"), Boolean))
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.WebBrowser1)
        Me.GroupBox4.Controls.Add(Me.AuxRichText)
        Me.GroupBox4.Controls.Add(Me.PictureBox2)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox4, CType(resources.GetObject("GroupBox4.ShowHelp"), Boolean))
        Me.GroupBox4.TabStop = False
        '
        'WebBrowser1
        '
        resources.ApplyResources(Me.WebBrowser1, "WebBrowser1")
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.HelpProvider1.SetShowHelp(Me.WebBrowser1, CType(resources.GetObject("WebBrowser1.ShowHelp"), Boolean))
        '
        'AuxRichText
        '
        Me.AuxRichText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.AuxRichText, "AuxRichText")
        Me.AuxRichText.Name = "AuxRichText"
        Me.HelpProvider1.SetShowHelp(Me.AuxRichText, CType(resources.GetObject("AuxRichText.ShowHelp"), Boolean))
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox2, CType(resources.GetObject("PictureBox2.ShowHelp"), Boolean))
        Me.PictureBox2.TabStop = False
        '
        'StyleGroup4
        '
        Me.StyleGroup4.Controls.Add(Me.RolloverMenuColor)
        Me.StyleGroup4.Controls.Add(Me.MenuWidthTextBox3)
        Me.StyleGroup4.Controls.Add(Label22)
        Me.StyleGroup4.Controls.Add(Me.Label9)
        Me.StyleGroup4.Controls.Add(Me.RolloverBold)
        Me.StyleGroup4.Controls.Add(Me.Label8)
        Me.StyleGroup4.Controls.Add(Me.RolloverFontSize)
        Me.StyleGroup4.Controls.Add(Me.Label7)
        Me.StyleGroup4.Controls.Add(Me.RolloverHeight)
        Me.StyleGroup4.Controls.Add(Me.Label4)
        resources.ApplyResources(Me.StyleGroup4, "StyleGroup4")
        Me.StyleGroup4.Name = "StyleGroup4"
        Me.HelpProvider1.SetShowHelp(Me.StyleGroup4, CType(resources.GetObject("StyleGroup4.ShowHelp"), Boolean))
        Me.StyleGroup4.TabStop = False
        '
        'RolloverMenuColor
        '
        Me.RolloverMenuColor.FormattingEnabled = True
        Me.RolloverMenuColor.Items.AddRange(New Object() {resources.GetString("RolloverMenuColor.Items"), resources.GetString("RolloverMenuColor.Items1"), resources.GetString("RolloverMenuColor.Items2"), resources.GetString("RolloverMenuColor.Items3")})
        resources.ApplyResources(Me.RolloverMenuColor, "RolloverMenuColor")
        Me.RolloverMenuColor.Name = "RolloverMenuColor"
        Me.HelpProvider1.SetShowHelp(Me.RolloverMenuColor, CType(resources.GetObject("RolloverMenuColor.ShowHelp"), Boolean))
        '
        'MenuWidthTextBox3
        '
        Me.MenuWidthTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "MenuWidth", True))
        resources.ApplyResources(Me.MenuWidthTextBox3, "MenuWidthTextBox3")
        Me.MenuWidthTextBox3.Name = "MenuWidthTextBox3"
        Me.HelpProvider1.SetShowHelp(Me.MenuWidthTextBox3, CType(resources.GetObject("MenuWidthTextBox3.ShowHelp"), Boolean))
        '
        'GeneralBindingSource
        '
        Me.GeneralBindingSource.DataMember = "General"
        Me.GeneralBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        Me.HelpProvider1.SetShowHelp(Me.Label9, CType(resources.GetObject("Label9.ShowHelp"), Boolean))
        '
        'RolloverBold
        '
        resources.ApplyResources(Me.RolloverBold, "RolloverBold")
        Me.RolloverBold.Checked = True
        Me.RolloverBold.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RolloverBold.Name = "RolloverBold"
        Me.HelpProvider1.SetShowHelp(Me.RolloverBold, CType(resources.GetObject("RolloverBold.ShowHelp"), Boolean))
        Me.RolloverBold.UseVisualStyleBackColor = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        Me.HelpProvider1.SetShowHelp(Me.Label8, CType(resources.GetObject("Label8.ShowHelp"), Boolean))
        '
        'RolloverFontSize
        '
        Me.RolloverFontSize.FormattingEnabled = True
        Me.RolloverFontSize.Items.AddRange(New Object() {resources.GetString("RolloverFontSize.Items"), resources.GetString("RolloverFontSize.Items1"), resources.GetString("RolloverFontSize.Items2"), resources.GetString("RolloverFontSize.Items3"), resources.GetString("RolloverFontSize.Items4"), resources.GetString("RolloverFontSize.Items5")})
        resources.ApplyResources(Me.RolloverFontSize, "RolloverFontSize")
        Me.RolloverFontSize.Name = "RolloverFontSize"
        Me.HelpProvider1.SetShowHelp(Me.RolloverFontSize, CType(resources.GetObject("RolloverFontSize.ShowHelp"), Boolean))
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        Me.HelpProvider1.SetShowHelp(Me.Label7, CType(resources.GetObject("Label7.ShowHelp"), Boolean))
        '
        'RolloverHeight
        '
        Me.RolloverHeight.FormattingEnabled = True
        Me.RolloverHeight.Items.AddRange(New Object() {resources.GetString("RolloverHeight.Items"), resources.GetString("RolloverHeight.Items1"), resources.GetString("RolloverHeight.Items2"), resources.GetString("RolloverHeight.Items3"), resources.GetString("RolloverHeight.Items4"), resources.GetString("RolloverHeight.Items5"), resources.GetString("RolloverHeight.Items6"), resources.GetString("RolloverHeight.Items7"), resources.GetString("RolloverHeight.Items8"), resources.GetString("RolloverHeight.Items9"), resources.GetString("RolloverHeight.Items10"), resources.GetString("RolloverHeight.Items11"), resources.GetString("RolloverHeight.Items12"), resources.GetString("RolloverHeight.Items13"), resources.GetString("RolloverHeight.Items14"), resources.GetString("RolloverHeight.Items15"), resources.GetString("RolloverHeight.Items16"), resources.GetString("RolloverHeight.Items17"), resources.GetString("RolloverHeight.Items18"), resources.GetString("RolloverHeight.Items19")})
        resources.ApplyResources(Me.RolloverHeight, "RolloverHeight")
        Me.RolloverHeight.Name = "RolloverHeight"
        Me.HelpProvider1.SetShowHelp(Me.RolloverHeight, CType(resources.GetObject("RolloverHeight.ShowHelp"), Boolean))
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        Me.HelpProvider1.SetShowHelp(Me.Label4, CType(resources.GetObject("Label4.ShowHelp"), Boolean))
        '
        'StyleGroup2
        '
        Me.StyleGroup2.Controls.Add(Me.DropDownInsertSubChk)
        Me.StyleGroup2.Controls.Add(Me.MenuWidthTextBox0)
        Me.StyleGroup2.Controls.Add(MenuWidthLabel)
        Me.StyleGroup2.Controls.Add(Me.Label19)
        Me.StyleGroup2.Controls.Add(Me.Label18)
        Me.StyleGroup2.Controls.Add(Me.DropDownBold)
        Me.StyleGroup2.Controls.Add(Me.Label17)
        Me.StyleGroup2.Controls.Add(Me.Label3)
        Me.StyleGroup2.Controls.Add(Me.MenuTitleDropDown)
        Me.StyleGroup2.Controls.Add(Me.DropDownFontSize)
        resources.ApplyResources(Me.StyleGroup2, "StyleGroup2")
        Me.StyleGroup2.Name = "StyleGroup2"
        Me.HelpProvider1.SetShowHelp(Me.StyleGroup2, CType(resources.GetObject("StyleGroup2.ShowHelp"), Boolean))
        Me.StyleGroup2.TabStop = False
        '
        'DropDownInsertSubChk
        '
        resources.ApplyResources(Me.DropDownInsertSubChk, "DropDownInsertSubChk")
        Me.DropDownInsertSubChk.Checked = True
        Me.DropDownInsertSubChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DropDownInsertSubChk.Name = "DropDownInsertSubChk"
        Me.HelpProvider1.SetShowHelp(Me.DropDownInsertSubChk, CType(resources.GetObject("DropDownInsertSubChk.ShowHelp"), Boolean))
        Me.DropDownInsertSubChk.UseVisualStyleBackColor = True
        '
        'MenuWidthTextBox0
        '
        Me.MenuWidthTextBox0.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "MenuWidth", True))
        resources.ApplyResources(Me.MenuWidthTextBox0, "MenuWidthTextBox0")
        Me.MenuWidthTextBox0.Name = "MenuWidthTextBox0"
        Me.HelpProvider1.SetShowHelp(Me.MenuWidthTextBox0, CType(resources.GetObject("MenuWidthTextBox0.ShowHelp"), Boolean))
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        Me.HelpProvider1.SetShowHelp(Me.Label19, CType(resources.GetObject("Label19.ShowHelp"), Boolean))
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        Me.HelpProvider1.SetShowHelp(Me.Label18, CType(resources.GetObject("Label18.ShowHelp"), Boolean))
        '
        'DropDownBold
        '
        resources.ApplyResources(Me.DropDownBold, "DropDownBold")
        Me.DropDownBold.Checked = True
        Me.DropDownBold.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DropDownBold.Name = "DropDownBold"
        Me.HelpProvider1.SetShowHelp(Me.DropDownBold, CType(resources.GetObject("DropDownBold.ShowHelp"), Boolean))
        Me.DropDownBold.UseVisualStyleBackColor = True
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        Me.HelpProvider1.SetShowHelp(Me.Label17, CType(resources.GetObject("Label17.ShowHelp"), Boolean))
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.HelpProvider1.SetShowHelp(Me.Label3, CType(resources.GetObject("Label3.ShowHelp"), Boolean))
        '
        'MenuTitleDropDown
        '
        resources.ApplyResources(Me.MenuTitleDropDown, "MenuTitleDropDown")
        Me.MenuTitleDropDown.Name = "MenuTitleDropDown"
        Me.HelpProvider1.SetShowHelp(Me.MenuTitleDropDown, CType(resources.GetObject("MenuTitleDropDown.ShowHelp"), Boolean))
        '
        'DropDownFontSize
        '
        Me.DropDownFontSize.FormattingEnabled = True
        Me.DropDownFontSize.Items.AddRange(New Object() {resources.GetString("DropDownFontSize.Items"), resources.GetString("DropDownFontSize.Items1"), resources.GetString("DropDownFontSize.Items2"), resources.GetString("DropDownFontSize.Items3"), resources.GetString("DropDownFontSize.Items4"), resources.GetString("DropDownFontSize.Items5")})
        resources.ApplyResources(Me.DropDownFontSize, "DropDownFontSize")
        Me.DropDownFontSize.Name = "DropDownFontSize"
        Me.HelpProvider1.SetShowHelp(Me.DropDownFontSize, CType(resources.GetObject("DropDownFontSize.ShowHelp"), Boolean))
        '
        'StyleGroup5
        '
        Me.StyleGroup5.Controls.Add(Me.PulldownMenuColor)
        Me.StyleGroup5.Controls.Add(Me.MenuWidthTextBox2)
        Me.StyleGroup5.Controls.Add(Me.Label24)
        Me.StyleGroup5.Controls.Add(Me.CloseOpenCheckPulldown)
        Me.StyleGroup5.Controls.Add(Label21)
        Me.StyleGroup5.Controls.Add(Me.Label6)
        Me.StyleGroup5.Controls.Add(Me.PulldownSpeed)
        Me.StyleGroup5.Controls.Add(Me.Label5)
        resources.ApplyResources(Me.StyleGroup5, "StyleGroup5")
        Me.StyleGroup5.Name = "StyleGroup5"
        Me.HelpProvider1.SetShowHelp(Me.StyleGroup5, CType(resources.GetObject("StyleGroup5.ShowHelp"), Boolean))
        Me.StyleGroup5.TabStop = False
        '
        'PulldownMenuColor
        '
        Me.PulldownMenuColor.FormattingEnabled = True
        Me.PulldownMenuColor.Items.AddRange(New Object() {resources.GetString("PulldownMenuColor.Items"), resources.GetString("PulldownMenuColor.Items1"), resources.GetString("PulldownMenuColor.Items2"), resources.GetString("PulldownMenuColor.Items3")})
        resources.ApplyResources(Me.PulldownMenuColor, "PulldownMenuColor")
        Me.PulldownMenuColor.Name = "PulldownMenuColor"
        Me.HelpProvider1.SetShowHelp(Me.PulldownMenuColor, CType(resources.GetObject("PulldownMenuColor.ShowHelp"), Boolean))
        '
        'MenuWidthTextBox2
        '
        Me.MenuWidthTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "MenuWidth", True))
        resources.ApplyResources(Me.MenuWidthTextBox2, "MenuWidthTextBox2")
        Me.MenuWidthTextBox2.Name = "MenuWidthTextBox2"
        Me.HelpProvider1.SetShowHelp(Me.MenuWidthTextBox2, CType(resources.GetObject("MenuWidthTextBox2.ShowHelp"), Boolean))
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        Me.HelpProvider1.SetShowHelp(Me.Label24, CType(resources.GetObject("Label24.ShowHelp"), Boolean))
        '
        'CloseOpenCheckPulldown
        '
        resources.ApplyResources(Me.CloseOpenCheckPulldown, "CloseOpenCheckPulldown")
        Me.CloseOpenCheckPulldown.Name = "CloseOpenCheckPulldown"
        Me.HelpProvider1.SetShowHelp(Me.CloseOpenCheckPulldown, CType(resources.GetObject("CloseOpenCheckPulldown.ShowHelp"), Boolean))
        Me.CloseOpenCheckPulldown.UseVisualStyleBackColor = True
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        Me.HelpProvider1.SetShowHelp(Me.Label6, CType(resources.GetObject("Label6.ShowHelp"), Boolean))
        '
        'PulldownSpeed
        '
        Me.PulldownSpeed.FormattingEnabled = True
        Me.PulldownSpeed.Items.AddRange(New Object() {resources.GetString("PulldownSpeed.Items"), resources.GetString("PulldownSpeed.Items1"), resources.GetString("PulldownSpeed.Items2"), resources.GetString("PulldownSpeed.Items3"), resources.GetString("PulldownSpeed.Items4")})
        resources.ApplyResources(Me.PulldownSpeed, "PulldownSpeed")
        Me.PulldownSpeed.Name = "PulldownSpeed"
        Me.HelpProvider1.SetShowHelp(Me.PulldownSpeed, CType(resources.GetObject("PulldownSpeed.ShowHelp"), Boolean))
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        Me.HelpProvider1.SetShowHelp(Me.Label5, CType(resources.GetObject("Label5.ShowHelp"), Boolean))
        '
        'StyleGroup1
        '
        Me.StyleGroup1.Controls.Add(Me.StandardMenuColor)
        Me.StyleGroup1.Controls.Add(Me.MenuWidthTextBox1)
        Me.StyleGroup1.Controls.Add(Label20)
        Me.StyleGroup1.Controls.Add(Me.Label15)
        Me.StyleGroup1.Controls.Add(Me.Label10)
        Me.StyleGroup1.Controls.Add(Me.StandardBold)
        Me.StyleGroup1.Controls.Add(Me.Label11)
        Me.StyleGroup1.Controls.Add(Me.StandardFontSize)
        Me.StyleGroup1.Controls.Add(Me.Label12)
        Me.StyleGroup1.Controls.Add(Me.StandardHeight)
        resources.ApplyResources(Me.StyleGroup1, "StyleGroup1")
        Me.StyleGroup1.Name = "StyleGroup1"
        Me.HelpProvider1.SetShowHelp(Me.StyleGroup1, CType(resources.GetObject("StyleGroup1.ShowHelp"), Boolean))
        Me.StyleGroup1.TabStop = False
        '
        'StandardMenuColor
        '
        Me.StandardMenuColor.FormattingEnabled = True
        Me.StandardMenuColor.Items.AddRange(New Object() {resources.GetString("StandardMenuColor.Items"), resources.GetString("StandardMenuColor.Items1"), resources.GetString("StandardMenuColor.Items2"), resources.GetString("StandardMenuColor.Items3")})
        resources.ApplyResources(Me.StandardMenuColor, "StandardMenuColor")
        Me.StandardMenuColor.Name = "StandardMenuColor"
        Me.HelpProvider1.SetShowHelp(Me.StandardMenuColor, CType(resources.GetObject("StandardMenuColor.ShowHelp"), Boolean))
        '
        'MenuWidthTextBox1
        '
        Me.MenuWidthTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "MenuWidth", True))
        resources.ApplyResources(Me.MenuWidthTextBox1, "MenuWidthTextBox1")
        Me.MenuWidthTextBox1.Name = "MenuWidthTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.MenuWidthTextBox1, CType(resources.GetObject("MenuWidthTextBox1.ShowHelp"), Boolean))
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        Me.HelpProvider1.SetShowHelp(Me.Label15, CType(resources.GetObject("Label15.ShowHelp"), Boolean))
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        Me.HelpProvider1.SetShowHelp(Me.Label10, CType(resources.GetObject("Label10.ShowHelp"), Boolean))
        '
        'StandardBold
        '
        resources.ApplyResources(Me.StandardBold, "StandardBold")
        Me.StandardBold.Checked = True
        Me.StandardBold.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StandardBold.Name = "StandardBold"
        Me.HelpProvider1.SetShowHelp(Me.StandardBold, CType(resources.GetObject("StandardBold.ShowHelp"), Boolean))
        Me.StandardBold.UseVisualStyleBackColor = True
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        Me.HelpProvider1.SetShowHelp(Me.Label11, CType(resources.GetObject("Label11.ShowHelp"), Boolean))
        '
        'StandardFontSize
        '
        Me.StandardFontSize.FormattingEnabled = True
        Me.StandardFontSize.Items.AddRange(New Object() {resources.GetString("StandardFontSize.Items"), resources.GetString("StandardFontSize.Items1"), resources.GetString("StandardFontSize.Items2"), resources.GetString("StandardFontSize.Items3"), resources.GetString("StandardFontSize.Items4"), resources.GetString("StandardFontSize.Items5")})
        resources.ApplyResources(Me.StandardFontSize, "StandardFontSize")
        Me.StandardFontSize.Name = "StandardFontSize"
        Me.HelpProvider1.SetShowHelp(Me.StandardFontSize, CType(resources.GetObject("StandardFontSize.ShowHelp"), Boolean))
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        Me.HelpProvider1.SetShowHelp(Me.Label12, CType(resources.GetObject("Label12.ShowHelp"), Boolean))
        '
        'StandardHeight
        '
        Me.StandardHeight.FormattingEnabled = True
        Me.StandardHeight.Items.AddRange(New Object() {resources.GetString("StandardHeight.Items"), resources.GetString("StandardHeight.Items1"), resources.GetString("StandardHeight.Items2"), resources.GetString("StandardHeight.Items3"), resources.GetString("StandardHeight.Items4"), resources.GetString("StandardHeight.Items5"), resources.GetString("StandardHeight.Items6"), resources.GetString("StandardHeight.Items7"), resources.GetString("StandardHeight.Items8"), resources.GetString("StandardHeight.Items9"), resources.GetString("StandardHeight.Items10")})
        resources.ApplyResources(Me.StandardHeight, "StandardHeight")
        Me.StandardHeight.Name = "StandardHeight"
        Me.HelpProvider1.SetShowHelp(Me.StandardHeight, CType(resources.GetObject("StandardHeight.ShowHelp"), Boolean))
        '
        'StyleGroup3
        '
        Me.StyleGroup3.Controls.Add(Me.TextBox1)
        Me.StyleGroup3.Controls.Add(Label23)
        Me.StyleGroup3.Controls.Add(Me.Label16)
        Me.StyleGroup3.Controls.Add(Me.Label13)
        Me.StyleGroup3.Controls.Add(Me.TreeViewBold)
        Me.StyleGroup3.Controls.Add(Me.Label14)
        Me.StyleGroup3.Controls.Add(Me.TreeViewFontSize)
        Me.StyleGroup3.Controls.Add(Me.Label1)
        Me.StyleGroup3.Controls.Add(Me.TreeViewMenuTitle)
        Me.StyleGroup3.Controls.Add(Me.CloseOpenCheckBox)
        resources.ApplyResources(Me.StyleGroup3, "StyleGroup3")
        Me.StyleGroup3.Name = "StyleGroup3"
        Me.HelpProvider1.SetShowHelp(Me.StyleGroup3, CType(resources.GetObject("StyleGroup3.ShowHelp"), Boolean))
        Me.StyleGroup3.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "MenuWidth", True))
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.HelpProvider1.SetShowHelp(Me.TextBox1, CType(resources.GetObject("TextBox1.ShowHelp"), Boolean))
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        Me.HelpProvider1.SetShowHelp(Me.Label16, CType(resources.GetObject("Label16.ShowHelp"), Boolean))
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        Me.HelpProvider1.SetShowHelp(Me.Label13, CType(resources.GetObject("Label13.ShowHelp"), Boolean))
        '
        'TreeViewBold
        '
        resources.ApplyResources(Me.TreeViewBold, "TreeViewBold")
        Me.TreeViewBold.Checked = True
        Me.TreeViewBold.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TreeViewBold.Name = "TreeViewBold"
        Me.HelpProvider1.SetShowHelp(Me.TreeViewBold, CType(resources.GetObject("TreeViewBold.ShowHelp"), Boolean))
        Me.TreeViewBold.UseVisualStyleBackColor = True
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        Me.HelpProvider1.SetShowHelp(Me.Label14, CType(resources.GetObject("Label14.ShowHelp"), Boolean))
        '
        'TreeViewFontSize
        '
        Me.TreeViewFontSize.FormattingEnabled = True
        Me.TreeViewFontSize.Items.AddRange(New Object() {resources.GetString("TreeViewFontSize.Items"), resources.GetString("TreeViewFontSize.Items1"), resources.GetString("TreeViewFontSize.Items2"), resources.GetString("TreeViewFontSize.Items3"), resources.GetString("TreeViewFontSize.Items4"), resources.GetString("TreeViewFontSize.Items5")})
        resources.ApplyResources(Me.TreeViewFontSize, "TreeViewFontSize")
        Me.TreeViewFontSize.Name = "TreeViewFontSize"
        Me.HelpProvider1.SetShowHelp(Me.TreeViewFontSize, CType(resources.GetObject("TreeViewFontSize.ShowHelp"), Boolean))
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.HelpProvider1.SetShowHelp(Me.Label1, CType(resources.GetObject("Label1.ShowHelp"), Boolean))
        '
        'TreeViewMenuTitle
        '
        resources.ApplyResources(Me.TreeViewMenuTitle, "TreeViewMenuTitle")
        Me.TreeViewMenuTitle.Name = "TreeViewMenuTitle"
        Me.HelpProvider1.SetShowHelp(Me.TreeViewMenuTitle, CType(resources.GetObject("TreeViewMenuTitle.ShowHelp"), Boolean))
        '
        'CloseOpenCheckBox
        '
        resources.ApplyResources(Me.CloseOpenCheckBox, "CloseOpenCheckBox")
        Me.CloseOpenCheckBox.Name = "CloseOpenCheckBox"
        Me.HelpProvider1.SetShowHelp(Me.CloseOpenCheckBox, CType(resources.GetObject("CloseOpenCheckBox.ShowHelp"), Boolean))
        Me.CloseOpenCheckBox.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.GroupBox2)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.HelpProvider1.SetShowHelp(Me.TabPage4, CType(resources.GetObject("TabPage4.ShowHelp"), Boolean))
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkCategory)
        Me.GroupBox3.Controls.Add(Me.chkTotal)
        Me.GroupBox3.Controls.Add(Me.chkSmallFont)
        Me.GroupBox3.Controls.Add(Me.chkGeneralTotal)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox3, CType(resources.GetObject("GroupBox3.ShowHelp"), Boolean))
        Me.GroupBox3.TabStop = False
        '
        'chkCategory
        '
        resources.ApplyResources(Me.chkCategory, "chkCategory")
        Me.chkCategory.Name = "chkCategory"
        Me.HelpProvider1.SetShowHelp(Me.chkCategory, CType(resources.GetObject("chkCategory.ShowHelp"), Boolean))
        Me.chkCategory.UseVisualStyleBackColor = True
        '
        'chkTotal
        '
        resources.ApplyResources(Me.chkTotal, "chkTotal")
        Me.chkTotal.Checked = True
        Me.chkTotal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTotal.Name = "chkTotal"
        Me.HelpProvider1.SetShowHelp(Me.chkTotal, CType(resources.GetObject("chkTotal.ShowHelp"), Boolean))
        Me.chkTotal.UseVisualStyleBackColor = True
        '
        'chkSmallFont
        '
        resources.ApplyResources(Me.chkSmallFont, "chkSmallFont")
        Me.chkSmallFont.Checked = True
        Me.chkSmallFont.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSmallFont.Name = "chkSmallFont"
        Me.HelpProvider1.SetShowHelp(Me.chkSmallFont, CType(resources.GetObject("chkSmallFont.ShowHelp"), Boolean))
        Me.chkSmallFont.UseVisualStyleBackColor = True
        '
        'chkGeneralTotal
        '
        resources.ApplyResources(Me.chkGeneralTotal, "chkGeneralTotal")
        Me.chkGeneralTotal.Checked = True
        Me.chkGeneralTotal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGeneralTotal.Name = "chkGeneralTotal"
        Me.HelpProvider1.SetShowHelp(Me.chkGeneralTotal, CType(resources.GetObject("chkGeneralTotal.ShowHelp"), Boolean))
        Me.chkGeneralTotal.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkItem)
        Me.GroupBox2.Controls.Add(Me.chkName)
        Me.GroupBox2.Controls.Add(Me.chkMsrp)
        Me.GroupBox2.Controls.Add(Me.chkSales)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox2, CType(resources.GetObject("GroupBox2.ShowHelp"), Boolean))
        Me.GroupBox2.TabStop = False
        '
        'chkItem
        '
        resources.ApplyResources(Me.chkItem, "chkItem")
        Me.chkItem.Checked = True
        Me.chkItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkItem.Name = "chkItem"
        Me.HelpProvider1.SetShowHelp(Me.chkItem, CType(resources.GetObject("chkItem.ShowHelp"), Boolean))
        Me.chkItem.UseVisualStyleBackColor = True
        '
        'chkName
        '
        resources.ApplyResources(Me.chkName, "chkName")
        Me.chkName.Checked = True
        Me.chkName.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkName.Name = "chkName"
        Me.HelpProvider1.SetShowHelp(Me.chkName, CType(resources.GetObject("chkName.ShowHelp"), Boolean))
        Me.chkName.UseVisualStyleBackColor = True
        '
        'chkMsrp
        '
        resources.ApplyResources(Me.chkMsrp, "chkMsrp")
        Me.chkMsrp.Name = "chkMsrp"
        Me.HelpProvider1.SetShowHelp(Me.chkMsrp, CType(resources.GetObject("chkMsrp.ShowHelp"), Boolean))
        Me.chkMsrp.UseVisualStyleBackColor = True
        '
        'chkSales
        '
        resources.ApplyResources(Me.chkSales, "chkSales")
        Me.chkSales.Checked = True
        Me.chkSales.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSales.Name = "chkSales"
        Me.HelpProvider1.SetShowHelp(Me.chkSales, CType(resources.GetObject("chkSales.ShowHelp"), Boolean))
        Me.chkSales.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Name = "TabPage3"
        Me.HelpProvider1.SetShowHelp(Me.TabPage3, CType(resources.GetObject("TabPage3.ShowHelp"), Boolean))
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.DoNothigRadioButton)
        Me.GroupBox5.Controls.Add(Me.PrviewRadioButton)
        Me.GroupBox5.Controls.Add(Me.UploadNewRadioButton)
        Me.GroupBox5.Controls.Add(Me.UploadAllRadioButton)
        Me.GroupBox5.Controls.Add(Me.CloseProgramRadioButton)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox5, CType(resources.GetObject("GroupBox5.ShowHelp"), Boolean))
        Me.GroupBox5.TabStop = False
        '
        'DoNothigRadioButton
        '
        resources.ApplyResources(Me.DoNothigRadioButton, "DoNothigRadioButton")
        Me.DoNothigRadioButton.Checked = True
        Me.DoNothigRadioButton.Name = "DoNothigRadioButton"
        Me.HelpProvider1.SetShowHelp(Me.DoNothigRadioButton, CType(resources.GetObject("DoNothigRadioButton.ShowHelp"), Boolean))
        Me.DoNothigRadioButton.TabStop = True
        Me.DoNothigRadioButton.UseVisualStyleBackColor = True
        '
        'PrviewRadioButton
        '
        resources.ApplyResources(Me.PrviewRadioButton, "PrviewRadioButton")
        Me.PrviewRadioButton.Name = "PrviewRadioButton"
        Me.HelpProvider1.SetShowHelp(Me.PrviewRadioButton, CType(resources.GetObject("PrviewRadioButton.ShowHelp"), Boolean))
        Me.PrviewRadioButton.UseVisualStyleBackColor = True
        '
        'UploadNewRadioButton
        '
        resources.ApplyResources(Me.UploadNewRadioButton, "UploadNewRadioButton")
        Me.UploadNewRadioButton.Name = "UploadNewRadioButton"
        Me.HelpProvider1.SetShowHelp(Me.UploadNewRadioButton, CType(resources.GetObject("UploadNewRadioButton.ShowHelp"), Boolean))
        Me.UploadNewRadioButton.UseVisualStyleBackColor = True
        '
        'UploadAllRadioButton
        '
        resources.ApplyResources(Me.UploadAllRadioButton, "UploadAllRadioButton")
        Me.UploadAllRadioButton.Name = "UploadAllRadioButton"
        Me.HelpProvider1.SetShowHelp(Me.UploadAllRadioButton, CType(resources.GetObject("UploadAllRadioButton.ShowHelp"), Boolean))
        Me.UploadAllRadioButton.UseVisualStyleBackColor = True
        '
        'CloseProgramRadioButton
        '
        resources.ApplyResources(Me.CloseProgramRadioButton, "CloseProgramRadioButton")
        Me.CloseProgramRadioButton.Name = "CloseProgramRadioButton"
        Me.HelpProvider1.SetShowHelp(Me.CloseProgramRadioButton, CType(resources.GetObject("CloseProgramRadioButton.ShowHelp"), Boolean))
        Me.CloseProgramRadioButton.UseVisualStyleBackColor = True
        '
        'OverallProgressBar
        '
        resources.ApplyResources(Me.OverallProgressBar, "OverallProgressBar")
        Me.OverallProgressBar.Name = "OverallProgressBar"
        Me.HelpProvider1.SetShowHelp(Me.OverallProgressBar, CType(resources.GetObject("OverallProgressBar.ShowHelp"), Boolean))
        Me.OverallProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'LabelNames
        '
        Me.LabelNames.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.LabelNames, "LabelNames")
        Me.LabelNames.Name = "LabelNames"
        Me.HelpProvider1.SetShowHelp(Me.LabelNames, CType(resources.GetObject("LabelNames.ShowHelp"), Boolean))
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.HelpProvider1.SetShowHelp(Me.ButtonCancel, CType(resources.GetObject("ButtonCancel.ShowHelp"), Boolean))
        '
        'ButtonStart
        '
        Me.ButtonStart.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonStart, "ButtonStart")
        Me.ButtonStart.Name = "ButtonStart"
        Me.HelpProvider1.SetShowHelp(Me.ButtonStart, CType(resources.GetObject("ButtonStart.ShowHelp"), Boolean))
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1, Me.Status})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.HelpProvider1.SetShowHelp(Me.StatusStrip1, CType(resources.GetObject("StatusStrip1.ShowHelp"), Boolean))
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        resources.ApplyResources(Me.ToolStripProgressBar1, "ToolStripProgressBar1")
        '
        'Status
        '
        Me.Status.Name = "Status"
        resources.ApplyResources(Me.Status, "Status")
        '
        'ButtonPreview
        '
        Me.ButtonPreview.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonPreview, "ButtonPreview")
        Me.ButtonPreview.Name = "ButtonPreview"
        Me.HelpProvider1.SetShowHelp(Me.ButtonPreview, CType(resources.GetObject("ButtonPreview.ShowHelp"), Boolean))
        '
        'PercentLabel
        '
        Me.PercentLabel.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.PercentLabel, "PercentLabel")
        Me.PercentLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PercentLabel.Name = "PercentLabel"
        Me.HelpProvider1.SetShowHelp(Me.PercentLabel, CType(resources.GetObject("PercentLabel.ShowHelp"), Boolean))
        '
        'lblElapsedTime
        '
        resources.ApplyResources(Me.lblElapsedTime, "lblElapsedTime")
        Me.lblElapsedTime.Name = "lblElapsedTime"
        Me.HelpProvider1.SetShowHelp(Me.lblElapsedTime, CType(resources.GetObject("lblElapsedTime.ShowHelp"), Boolean))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.HelpProvider1.SetShowHelp(Me.Label2, CType(resources.GetObject("Label2.ShowHelp"), Boolean))
        '
        'ExPagesBindingNavigator
        '
        Me.ExPagesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ExPagesBindingNavigator.BindingSource = Me.ExPagesBindingSource
        Me.ExPagesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ExPagesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ExPagesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ExPagesBindingNavigatorSaveItem})
        resources.ApplyResources(Me.ExPagesBindingNavigator, "ExPagesBindingNavigator")
        Me.ExPagesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ExPagesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ExPagesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ExPagesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ExPagesBindingNavigator.Name = "ExPagesBindingNavigator"
        Me.ExPagesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.HelpProvider1.SetShowHelp(Me.ExPagesBindingNavigator, CType(resources.GetObject("ExPagesBindingNavigator.ShowHelp"), Boolean))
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
        'ExPagesBindingNavigatorSaveItem
        '
        Me.ExPagesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ExPagesBindingNavigatorSaveItem, "ExPagesBindingNavigatorSaveItem")
        Me.ExPagesBindingNavigatorSaveItem.Name = "ExPagesBindingNavigatorSaveItem"
        '
        'GeneralTableAdapter
        '
        Me.GeneralTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AddOnTableAdapter = Me.AddOnTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CategoryTableAdapter = Me.CategoryTableAdapter
        Me.TableAdapterManager.CatExtTableAdapter = Nothing
        Me.TableAdapterManager.ChatsTableAdapter = Me.ChatsTableAdapter
        Me.TableAdapterManager.DiscountsTableAdapter = Me.DiscountsTableAdapter
        Me.TableAdapterManager.ExImagesTableAdapter = Me.ExImagesTableAdapter
        Me.TableAdapterManager.ExPagesTableAdapter = Me.ExPagesTableAdapter
        Me.TableAdapterManager.FormFieldsTableAdapter = Me.FormFieldsTableAdapter
        Me.TableAdapterManager.GeneralTableAdapter = Me.GeneralTableAdapter
        Me.TableAdapterManager.ImagesTableAdapter = Me.ImagesTableAdapter
        Me.TableAdapterManager.LocationsTableAdapter = Me.LocationsTableAdapter
        Me.TableAdapterManager.OptionsTableAdapter = Me.OptionsTableAdapter
        Me.TableAdapterManager.OrdersTableAdapter = Nothing
        Me.TableAdapterManager.ProductsTableAdapter = Me.ProductsTableAdapter
        Me.TableAdapterManager.RelatedTableAdapter = Nothing
        Me.TableAdapterManager.ShippingTableAdapter = Me.ShippingTableAdapter
        Me.TableAdapterManager.SocialNetworkTableAdapter = Me.SocialNetworkTableAdapter
        Me.TableAdapterManager.UpdateOrder = VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'AddOnTableAdapter
        '
        Me.AddOnTableAdapter.ClearBeforeFill = True
        '
        'CategoryTableAdapter
        '
        Me.CategoryTableAdapter.ClearBeforeFill = True
        '
        'ChatsTableAdapter
        '
        Me.ChatsTableAdapter.ClearBeforeFill = True
        '
        'DiscountsTableAdapter
        '
        Me.DiscountsTableAdapter.ClearBeforeFill = True
        '
        'ExImagesTableAdapter
        '
        Me.ExImagesTableAdapter.ClearBeforeFill = True
        '
        'ExPagesTableAdapter
        '
        Me.ExPagesTableAdapter.ClearBeforeFill = True
        '
        'FormFieldsTableAdapter
        '
        Me.FormFieldsTableAdapter.ClearBeforeFill = True
        '
        'ImagesTableAdapter
        '
        Me.ImagesTableAdapter.ClearBeforeFill = True
        '
        'LocationsTableAdapter
        '
        Me.LocationsTableAdapter.ClearBeforeFill = True
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'ShippingTableAdapter
        '
        Me.ShippingTableAdapter.ClearBeforeFill = True
        '
        'CategoryBindingSource
        '
        Me.CategoryBindingSource.DataMember = "Category"
        Me.CategoryBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'ShippingBindingSource
        '
        Me.ShippingBindingSource.DataMember = "Shipping"
        Me.ShippingBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'LocationsBindingSource
        '
        Me.LocationsBindingSource.DataMember = "Locations"
        Me.LocationsBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'DiscountsBindingSource
        '
        Me.DiscountsBindingSource.DataMember = "Discounts"
        Me.DiscountsBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'OptionsBindingSource
        '
        Me.OptionsBindingSource.DataMember = "Options"
        Me.OptionsBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'OptionsTableAdapter
        '
        Me.OptionsTableAdapter.ClearBeforeFill = True
        '
        'QueryRelatedBindingSource
        '
        Me.QueryRelatedBindingSource.DataMember = "QueryRelated"
        Me.QueryRelatedBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'QueryRelatedTableAdapter
        '
        Me.QueryRelatedTableAdapter.ClearBeforeFill = True
        '
        'QueryProCatExtBindingSource
        '
        Me.QueryProCatExtBindingSource.DataMember = "QueryProCatExt"
        Me.QueryProCatExtBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'QueryProCatExtTableAdapter
        '
        Me.QueryProCatExtTableAdapter.ClearBeforeFill = True
        '
        'FormFieldsBindingSource
        '
        Me.FormFieldsBindingSource.DataMember = "FormFields"
        Me.FormFieldsBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'ExImagesBindingSource
        '
        Me.ExImagesBindingSource.DataMember = "ExImages"
        Me.ExImagesBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'ImagesBindingSource
        '
        Me.ImagesBindingSource.DataMember = "Images"
        Me.ImagesBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'ChatsBindingSource
        '
        Me.ChatsBindingSource.DataMember = "Chats"
        Me.ChatsBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'SocialNetworkBindingSource
        '
        Me.SocialNetworkBindingSource.DataMember = "SocialNetwork"
        Me.SocialNetworkBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'SocialNetworkTableAdapter
        '
        Me.SocialNetworkTableAdapter.ClearBeforeFill = True
        '
        'Create
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PercentLabel)
        Me.Controls.Add(Me.LabelNames)
        Me.Controls.Add(Me.ExPagesBindingNavigator)
        Me.Controls.Add(Me.lblElapsedTime)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ButtonPreview)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonStart)
        Me.Controls.Add(Me.OverallProgressBar)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Create"
        Me.HelpProvider1.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.AddOnBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExPagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StyleGroup4.ResumeLayout(False)
        Me.StyleGroup4.PerformLayout()
        CType(Me.GeneralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StyleGroup2.ResumeLayout(False)
        Me.StyleGroup2.PerformLayout()
        Me.StyleGroup5.ResumeLayout(False)
        Me.StyleGroup5.PerformLayout()
        Me.StyleGroup1.ResumeLayout(False)
        Me.StyleGroup1.PerformLayout()
        Me.StyleGroup3.ResumeLayout(False)
        Me.StyleGroup3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.ExPagesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExPagesBindingNavigator.ResumeLayout(False)
        Me.ExPagesBindingNavigator.PerformLayout()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShippingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QueryRelatedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QueryProCatExtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormFieldsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExImagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChatsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SocialNetworkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
