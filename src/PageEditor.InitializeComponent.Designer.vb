Partial Class PageEditor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PageEditor))
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonApply = New System.Windows.Forms.Button()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.DisableLinkCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.AxHTMLed1 = New AxrmpHTML.AxHTMLed()
        Me.URLTextBox = New System.Windows.Forms.TextBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.TextBoxNew = New System.Windows.Forms.TextBox()
        Me.txtRedo = New System.Windows.Forms.TextBox()
        Me.txtUndo = New System.Windows.Forms.TextBox()
        Me.Products2GroupBox = New System.Windows.Forms.GroupBox()
        Me.chkCategory = New System.Windows.Forms.CheckBox()
        Me.chkTotal = New System.Windows.Forms.CheckBox()
        Me.chkSmallFont = New System.Windows.Forms.CheckBox()
        Me.chkGeneralTotal = New System.Windows.Forms.CheckBox()
        Me.Products1GroupBox = New System.Windows.Forms.GroupBox()
        Me.chkSales = New System.Windows.Forms.CheckBox()
        Me.chkItem = New System.Windows.Forms.CheckBox()
        Me.chkName = New System.Windows.Forms.CheckBox()
        Me.chkMsrp = New System.Windows.Forms.CheckBox()
        Me.MessagingTab = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.MSNPanel = New System.Windows.Forms.Panel()
        Me.Msn4ChatCheckBox = New System.Windows.Forms.CheckBox()
        Me.ChatsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DemoStore6DataSet = New VALVOFEN.DemoStore6DataSet()
        Me.Msn3ChatCheckBox = New System.Windows.Forms.CheckBox()
        Me.Msn2ChatCheckBox = New System.Windows.Forms.CheckBox()
        Me.Msn1ChatCheckBox = New System.Windows.Forms.CheckBox()
        Me.MSNPictureBox = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MsnEnableCheckBox = New System.Windows.Forms.CheckBox()
        Me.MsnIDTextBox = New System.Windows.Forms.TextBox()
        Me.MSNLabel = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.AOLPanel = New System.Windows.Forms.Panel()
        Me.Aol4ChatCheckBox = New System.Windows.Forms.CheckBox()
        Me.Aol3ChatCheckBox = New System.Windows.Forms.CheckBox()
        Me.Aol2ChatCheckBox = New System.Windows.Forms.CheckBox()
        Me.Aol1ChatCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.AolEnableCheckBox = New System.Windows.Forms.CheckBox()
        Me.AolIDTextBox = New System.Windows.Forms.TextBox()
        Me.AOLLabel = New System.Windows.Forms.Label()
        Me.AOLPictureBox = New System.Windows.Forms.PictureBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GOOPictureBox = New System.Windows.Forms.PictureBox()
        Me.GOOPanel = New System.Windows.Forms.Panel()
        Me.Goo2ChatCheckBox = New System.Windows.Forms.CheckBox()
        Me.Goo1ChatCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GooEnableCheckBox = New System.Windows.Forms.CheckBox()
        Me.GooIDTextBox = New System.Windows.Forms.TextBox()
        Me.GOOLabel = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.SKYPictureBox = New System.Windows.Forms.PictureBox()
        Me.SKYPanel = New System.Windows.Forms.Panel()
        Me.Sky4ChatCheckBox = New System.Windows.Forms.CheckBox()
        Me.Sky3ChatCheckBox = New System.Windows.Forms.CheckBox()
        Me.Sky2ChatCheckBox = New System.Windows.Forms.CheckBox()
        Me.Sky1ChatCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.SkyEnableCheckBox = New System.Windows.Forms.CheckBox()
        Me.SkyIDTextBox = New System.Windows.Forms.TextBox()
        Me.SKYLabel = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.YAHPictureBox = New System.Windows.Forms.PictureBox()
        Me.YAHPanel = New System.Windows.Forms.Panel()
        Me.Yah4ChatCheckBox = New System.Windows.Forms.CheckBox()
        Me.Yah3ChatCheckBox = New System.Windows.Forms.CheckBox()
        Me.Yah2ChatCheckBox = New System.Windows.Forms.CheckBox()
        Me.Yah1ChatCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.YahEnableCheckBox = New System.Windows.Forms.CheckBox()
        Me.YahIDTextBox = New System.Windows.Forms.TextBox()
        Me.YAHLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FlashName = New System.Windows.Forms.ComboBox()
        Me.AddOnBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.NewFormButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.TextAreaButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.CheckBoxButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.OptionButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.GroupBoxButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.DropDownButton = New System.Windows.Forms.ToolStripButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ScriptComboBox = New System.Windows.Forms.ComboBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SubjectTextBox = New System.Windows.Forms.TextBox()
        Me.PagePanel = New System.Windows.Forms.Panel()
        Me.ExtraButton = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImagesTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ImagesTableAdapter()
        Me.TableAdapterManager = New VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager()
        Me.AddOnTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.AddOnTableAdapter()
        Me.ChatsTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ChatsTableAdapter()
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
        Me.FlashEnableSizeCheckBox = New System.Windows.Forms.CheckBox()
        Me.FlashWidthTextBox = New System.Windows.Forms.TextBox()
        Me.FlashHeightTextBox = New System.Windows.Forms.TextBox()
        Me.FlashEnableBgColorCheckBox = New System.Windows.Forms.CheckBox()
        Me.FlashBgColorTextBox = New System.Windows.Forms.TextBox()
        Me.AddOnTab = New System.Windows.Forms.TabControl()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.FlashBgColorLabel = New System.Windows.Forms.Label()
        Me.FlashHeightLabel = New System.Windows.Forms.Label()
        Me.FlashWidthLabel = New System.Windows.Forms.Label()
        Me.PxLabelH = New System.Windows.Forms.Label()
        Me.PxLabelW = New System.Windows.Forms.Label()
        Me.ButtonGetColors = New System.Windows.Forms.Button()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GetPageButton = New System.Windows.Forms.Button()
        Me.ConfirmationTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.SmtpFormTextBox = New System.Windows.Forms.TextBox()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.UserNameTextBox = New System.Windows.Forms.TextBox()
        Me.FormTemplate = New System.Windows.Forms.ComboBox()
        Me.AddFormButton = New System.Windows.Forms.Button()
        Me.HelpButton1 = New System.Windows.Forms.Button()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Layout = New System.Windows.Forms.ComboBox()
        Me.LayoutLabel = New System.Windows.Forms.Label()
        NameLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AxHTMLed1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Products2GroupBox.SuspendLayout()
        Me.Products1GroupBox.SuspendLayout()
        Me.MessagingTab.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.MSNPanel.SuspendLayout()
        CType(Me.ChatsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSNPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.AOLPanel.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.AOLPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.GOOPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GOOPanel.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.SKYPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SKYPanel.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.YAHPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.YAHPanel.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.AddOnBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.Toolbar1.SuspendLayout()
        Me.PagePanel.SuspendLayout()
        CType(Me.ImagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ImagesBindingNavigator.SuspendLayout()
        Me.AddOnTab.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        resources.ApplyResources(NameLabel, "NameLabel")
        NameLabel.Name = "NameLabel"
        '
        'ButtonOK
        '
        resources.ApplyResources(Me.ButtonOK, "ButtonOK")
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonOK.Name = "ButtonOK"
        '
        'ButtonCancel
        '
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Name = "ButtonCancel"
        '
        'ButtonApply
        '
        resources.ApplyResources(Me.ButtonApply, "ButtonApply")
        Me.ButtonApply.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonApply.Name = "ButtonApply"
        '
        'NameTextBox
        '
        resources.ApplyResources(Me.NameTextBox, "NameTextBox")
        Me.NameTextBox.Name = "NameTextBox"
        '
        'DisableLinkCheckBox
        '
        resources.ApplyResources(Me.DisableLinkCheckBox, "DisableLinkCheckBox")
        Me.DisableLinkCheckBox.Name = "DisableLinkCheckBox"
        Me.DisableLinkCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.AxHTMLed1)
        Me.GroupBox1.Controls.Add(Me.URLTextBox)
        Me.GroupBox1.Controls.Add(Me.IDTextBox)
        Me.GroupBox1.Controls.Add(Me.TextBoxNew)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'AxHTMLed1
        '
        resources.ApplyResources(Me.AxHTMLed1, "AxHTMLed1")
        Me.AxHTMLed1.Name = "AxHTMLed1"
        Me.AxHTMLed1.OcxState = CType(resources.GetObject("AxHTMLed1.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'URLTextBox
        '
        resources.ApplyResources(Me.URLTextBox, "URLTextBox")
        Me.URLTextBox.Name = "URLTextBox"
        '
        'IDTextBox
        '
        resources.ApplyResources(Me.IDTextBox, "IDTextBox")
        Me.IDTextBox.Name = "IDTextBox"
        '
        'TextBoxNew
        '
        resources.ApplyResources(Me.TextBoxNew, "TextBoxNew")
        Me.TextBoxNew.Name = "TextBoxNew"
        '
        'txtRedo
        '
        resources.ApplyResources(Me.txtRedo, "txtRedo")
        Me.txtRedo.Name = "txtRedo"
        Me.txtRedo.ReadOnly = True
        '
        'txtUndo
        '
        resources.ApplyResources(Me.txtUndo, "txtUndo")
        Me.txtUndo.Name = "txtUndo"
        Me.txtUndo.ReadOnly = True
        '
        'Products2GroupBox
        '
        resources.ApplyResources(Me.Products2GroupBox, "Products2GroupBox")
        Me.Products2GroupBox.Controls.Add(Me.chkCategory)
        Me.Products2GroupBox.Controls.Add(Me.chkTotal)
        Me.Products2GroupBox.Controls.Add(Me.chkSmallFont)
        Me.Products2GroupBox.Controls.Add(Me.chkGeneralTotal)
        Me.Products2GroupBox.Name = "Products2GroupBox"
        Me.Products2GroupBox.TabStop = False
        '
        'chkCategory
        '
        resources.ApplyResources(Me.chkCategory, "chkCategory")
        Me.chkCategory.Name = "chkCategory"
        Me.chkCategory.UseVisualStyleBackColor = True
        '
        'chkTotal
        '
        resources.ApplyResources(Me.chkTotal, "chkTotal")
        Me.chkTotal.Checked = True
        Me.chkTotal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTotal.Name = "chkTotal"
        Me.chkTotal.UseVisualStyleBackColor = True
        '
        'chkSmallFont
        '
        resources.ApplyResources(Me.chkSmallFont, "chkSmallFont")
        Me.chkSmallFont.Checked = True
        Me.chkSmallFont.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSmallFont.Name = "chkSmallFont"
        Me.chkSmallFont.UseVisualStyleBackColor = True
        '
        'chkGeneralTotal
        '
        resources.ApplyResources(Me.chkGeneralTotal, "chkGeneralTotal")
        Me.chkGeneralTotal.Checked = True
        Me.chkGeneralTotal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGeneralTotal.Name = "chkGeneralTotal"
        Me.chkGeneralTotal.UseVisualStyleBackColor = True
        '
        'Products1GroupBox
        '
        resources.ApplyResources(Me.Products1GroupBox, "Products1GroupBox")
        Me.Products1GroupBox.Controls.Add(Me.chkSales)
        Me.Products1GroupBox.Controls.Add(Me.chkItem)
        Me.Products1GroupBox.Controls.Add(Me.chkName)
        Me.Products1GroupBox.Controls.Add(Me.chkMsrp)
        Me.Products1GroupBox.Name = "Products1GroupBox"
        Me.Products1GroupBox.TabStop = False
        '
        'chkSales
        '
        resources.ApplyResources(Me.chkSales, "chkSales")
        Me.chkSales.Checked = True
        Me.chkSales.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSales.Name = "chkSales"
        Me.chkSales.UseVisualStyleBackColor = True
        '
        'chkItem
        '
        resources.ApplyResources(Me.chkItem, "chkItem")
        Me.chkItem.Checked = True
        Me.chkItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkItem.Name = "chkItem"
        Me.chkItem.UseVisualStyleBackColor = True
        '
        'chkName
        '
        resources.ApplyResources(Me.chkName, "chkName")
        Me.chkName.Checked = True
        Me.chkName.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkName.Name = "chkName"
        Me.chkName.UseVisualStyleBackColor = True
        '
        'chkMsrp
        '
        resources.ApplyResources(Me.chkMsrp, "chkMsrp")
        Me.chkMsrp.Name = "chkMsrp"
        Me.chkMsrp.UseVisualStyleBackColor = True
        '
        'MessagingTab
        '
        resources.ApplyResources(Me.MessagingTab, "MessagingTab")
        Me.MessagingTab.Controls.Add(Me.TabPage3)
        Me.MessagingTab.Controls.Add(Me.TabPage4)
        Me.MessagingTab.Controls.Add(Me.TabPage5)
        Me.MessagingTab.Controls.Add(Me.TabPage6)
        Me.MessagingTab.Controls.Add(Me.TabPage7)
        Me.MessagingTab.Multiline = True
        Me.MessagingTab.Name = "MessagingTab"
        Me.MessagingTab.SelectedIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.MSNPanel)
        Me.TabPage3.Controls.Add(Me.MSNPictureBox)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'MSNPanel
        '
        Me.MSNPanel.Controls.Add(Me.Msn4ChatCheckBox)
        Me.MSNPanel.Controls.Add(Me.Msn3ChatCheckBox)
        Me.MSNPanel.Controls.Add(Me.Msn2ChatCheckBox)
        Me.MSNPanel.Controls.Add(Me.Msn1ChatCheckBox)
        resources.ApplyResources(Me.MSNPanel, "MSNPanel")
        Me.MSNPanel.Name = "MSNPanel"
        '
        'Msn4ChatCheckBox
        '
        resources.ApplyResources(Me.Msn4ChatCheckBox, "Msn4ChatCheckBox")
        Me.Msn4ChatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "Msn4Chat", True))
        Me.Msn4ChatCheckBox.Name = "Msn4ChatCheckBox"
        Me.Msn4ChatCheckBox.UseVisualStyleBackColor = True
        '
        'ChatsBindingSource
        '
        Me.ChatsBindingSource.DataMember = "Chats"
        Me.ChatsBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'DemoStore6DataSet
        '
        Me.DemoStore6DataSet.DataSetName = "DemoStore6DataSet"
        Me.DemoStore6DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Msn3ChatCheckBox
        '
        resources.ApplyResources(Me.Msn3ChatCheckBox, "Msn3ChatCheckBox")
        Me.Msn3ChatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "Msn3Chat", True))
        Me.Msn3ChatCheckBox.Name = "Msn3ChatCheckBox"
        Me.Msn3ChatCheckBox.UseVisualStyleBackColor = True
        '
        'Msn2ChatCheckBox
        '
        resources.ApplyResources(Me.Msn2ChatCheckBox, "Msn2ChatCheckBox")
        Me.Msn2ChatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "Msn2Chat", True))
        Me.Msn2ChatCheckBox.Name = "Msn2ChatCheckBox"
        Me.Msn2ChatCheckBox.UseVisualStyleBackColor = True
        '
        'Msn1ChatCheckBox
        '
        resources.ApplyResources(Me.Msn1ChatCheckBox, "Msn1ChatCheckBox")
        Me.Msn1ChatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "Msn1Chat", True))
        Me.Msn1ChatCheckBox.Name = "Msn1ChatCheckBox"
        Me.Msn1ChatCheckBox.UseVisualStyleBackColor = True
        '
        'MSNPictureBox
        '
        resources.ApplyResources(Me.MSNPictureBox, "MSNPictureBox")
        Me.MSNPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MSNPictureBox.Name = "MSNPictureBox"
        Me.MSNPictureBox.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.MsnEnableCheckBox)
        Me.GroupBox2.Controls.Add(Me.MsnIDTextBox)
        Me.GroupBox2.Controls.Add(Me.MSNLabel)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'MsnEnableCheckBox
        '
        resources.ApplyResources(Me.MsnEnableCheckBox, "MsnEnableCheckBox")
        Me.MsnEnableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "MsnEnable", True))
        Me.MsnEnableCheckBox.Name = "MsnEnableCheckBox"
        Me.MsnEnableCheckBox.UseVisualStyleBackColor = True
        '
        'MsnIDTextBox
        '
        Me.MsnIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChatsBindingSource, "MsnID", True))
        resources.ApplyResources(Me.MsnIDTextBox, "MsnIDTextBox")
        Me.MsnIDTextBox.Name = "MsnIDTextBox"
        '
        'MSNLabel
        '
        resources.ApplyResources(Me.MSNLabel, "MSNLabel")
        Me.MSNLabel.Name = "MSNLabel"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.AOLPanel)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.AOLPictureBox)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'AOLPanel
        '
        Me.AOLPanel.Controls.Add(Me.Aol4ChatCheckBox)
        Me.AOLPanel.Controls.Add(Me.Aol3ChatCheckBox)
        Me.AOLPanel.Controls.Add(Me.Aol2ChatCheckBox)
        Me.AOLPanel.Controls.Add(Me.Aol1ChatCheckBox)
        resources.ApplyResources(Me.AOLPanel, "AOLPanel")
        Me.AOLPanel.Name = "AOLPanel"
        '
        'Aol4ChatCheckBox
        '
        resources.ApplyResources(Me.Aol4ChatCheckBox, "Aol4ChatCheckBox")
        Me.Aol4ChatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "Aol4Chat", True))
        Me.Aol4ChatCheckBox.Name = "Aol4ChatCheckBox"
        Me.Aol4ChatCheckBox.UseVisualStyleBackColor = True
        '
        'Aol3ChatCheckBox
        '
        resources.ApplyResources(Me.Aol3ChatCheckBox, "Aol3ChatCheckBox")
        Me.Aol3ChatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "Aol3Chat", True))
        Me.Aol3ChatCheckBox.Name = "Aol3ChatCheckBox"
        Me.Aol3ChatCheckBox.UseVisualStyleBackColor = True
        '
        'Aol2ChatCheckBox
        '
        resources.ApplyResources(Me.Aol2ChatCheckBox, "Aol2ChatCheckBox")
        Me.Aol2ChatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "Aol2Chat", True))
        Me.Aol2ChatCheckBox.Name = "Aol2ChatCheckBox"
        Me.Aol2ChatCheckBox.UseVisualStyleBackColor = True
        '
        'Aol1ChatCheckBox
        '
        resources.ApplyResources(Me.Aol1ChatCheckBox, "Aol1ChatCheckBox")
        Me.Aol1ChatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "Aol1Chat", True))
        Me.Aol1ChatCheckBox.Name = "Aol1ChatCheckBox"
        Me.Aol1ChatCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.AolEnableCheckBox)
        Me.GroupBox3.Controls.Add(Me.AolIDTextBox)
        Me.GroupBox3.Controls.Add(Me.AOLLabel)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'AolEnableCheckBox
        '
        resources.ApplyResources(Me.AolEnableCheckBox, "AolEnableCheckBox")
        Me.AolEnableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "AolEnable", True))
        Me.AolEnableCheckBox.Name = "AolEnableCheckBox"
        Me.AolEnableCheckBox.UseVisualStyleBackColor = True
        '
        'AolIDTextBox
        '
        Me.AolIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChatsBindingSource, "AolID", True))
        resources.ApplyResources(Me.AolIDTextBox, "AolIDTextBox")
        Me.AolIDTextBox.Name = "AolIDTextBox"
        '
        'AOLLabel
        '
        resources.ApplyResources(Me.AOLLabel, "AOLLabel")
        Me.AOLLabel.Name = "AOLLabel"
        '
        'AOLPictureBox
        '
        resources.ApplyResources(Me.AOLPictureBox, "AOLPictureBox")
        Me.AOLPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AOLPictureBox.Name = "AOLPictureBox"
        Me.AOLPictureBox.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.GOOPictureBox)
        Me.TabPage5.Controls.Add(Me.GOOPanel)
        Me.TabPage5.Controls.Add(Me.GroupBox4)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GOOPictureBox
        '
        resources.ApplyResources(Me.GOOPictureBox, "GOOPictureBox")
        Me.GOOPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GOOPictureBox.Name = "GOOPictureBox"
        Me.GOOPictureBox.TabStop = False
        '
        'GOOPanel
        '
        Me.GOOPanel.Controls.Add(Me.Goo2ChatCheckBox)
        Me.GOOPanel.Controls.Add(Me.Goo1ChatCheckBox)
        resources.ApplyResources(Me.GOOPanel, "GOOPanel")
        Me.GOOPanel.Name = "GOOPanel"
        '
        'Goo2ChatCheckBox
        '
        resources.ApplyResources(Me.Goo2ChatCheckBox, "Goo2ChatCheckBox")
        Me.Goo2ChatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "Goo2Chat", True))
        Me.Goo2ChatCheckBox.Name = "Goo2ChatCheckBox"
        Me.Goo2ChatCheckBox.UseVisualStyleBackColor = True
        '
        'Goo1ChatCheckBox
        '
        resources.ApplyResources(Me.Goo1ChatCheckBox, "Goo1ChatCheckBox")
        Me.Goo1ChatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "Goo1Chat", True))
        Me.Goo1ChatCheckBox.Name = "Goo1ChatCheckBox"
        Me.Goo1ChatCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GooEnableCheckBox)
        Me.GroupBox4.Controls.Add(Me.GooIDTextBox)
        Me.GroupBox4.Controls.Add(Me.GOOLabel)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'GooEnableCheckBox
        '
        resources.ApplyResources(Me.GooEnableCheckBox, "GooEnableCheckBox")
        Me.GooEnableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "GooEnable", True))
        Me.GooEnableCheckBox.Name = "GooEnableCheckBox"
        Me.GooEnableCheckBox.UseVisualStyleBackColor = True
        '
        'GooIDTextBox
        '
        Me.GooIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChatsBindingSource, "GooID", True))
        resources.ApplyResources(Me.GooIDTextBox, "GooIDTextBox")
        Me.GooIDTextBox.Name = "GooIDTextBox"
        '
        'GOOLabel
        '
        resources.ApplyResources(Me.GOOLabel, "GOOLabel")
        Me.GOOLabel.Name = "GOOLabel"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6.Controls.Add(Me.SKYPictureBox)
        Me.TabPage6.Controls.Add(Me.SKYPanel)
        Me.TabPage6.Controls.Add(Me.GroupBox5)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'SKYPictureBox
        '
        resources.ApplyResources(Me.SKYPictureBox, "SKYPictureBox")
        Me.SKYPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SKYPictureBox.Name = "SKYPictureBox"
        Me.SKYPictureBox.TabStop = False
        '
        'SKYPanel
        '
        Me.SKYPanel.Controls.Add(Me.Sky4ChatCheckBox)
        Me.SKYPanel.Controls.Add(Me.Sky3ChatCheckBox)
        Me.SKYPanel.Controls.Add(Me.Sky2ChatCheckBox)
        Me.SKYPanel.Controls.Add(Me.Sky1ChatCheckBox)
        resources.ApplyResources(Me.SKYPanel, "SKYPanel")
        Me.SKYPanel.Name = "SKYPanel"
        '
        'Sky4ChatCheckBox
        '
        resources.ApplyResources(Me.Sky4ChatCheckBox, "Sky4ChatCheckBox")
        Me.Sky4ChatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "Sky4Chat", True))
        Me.Sky4ChatCheckBox.Name = "Sky4ChatCheckBox"
        Me.Sky4ChatCheckBox.UseVisualStyleBackColor = True
        '
        'Sky3ChatCheckBox
        '
        resources.ApplyResources(Me.Sky3ChatCheckBox, "Sky3ChatCheckBox")
        Me.Sky3ChatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "Sky3Chat", True))
        Me.Sky3ChatCheckBox.Name = "Sky3ChatCheckBox"
        Me.Sky3ChatCheckBox.UseVisualStyleBackColor = True
        '
        'Sky2ChatCheckBox
        '
        resources.ApplyResources(Me.Sky2ChatCheckBox, "Sky2ChatCheckBox")
        Me.Sky2ChatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "Sky2Chat", True))
        Me.Sky2ChatCheckBox.Name = "Sky2ChatCheckBox"
        Me.Sky2ChatCheckBox.UseVisualStyleBackColor = True
        '
        'Sky1ChatCheckBox
        '
        resources.ApplyResources(Me.Sky1ChatCheckBox, "Sky1ChatCheckBox")
        Me.Sky1ChatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "Sky1Chat", True))
        Me.Sky1ChatCheckBox.Name = "Sky1ChatCheckBox"
        Me.Sky1ChatCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.SkyEnableCheckBox)
        Me.GroupBox5.Controls.Add(Me.SkyIDTextBox)
        Me.GroupBox5.Controls.Add(Me.SKYLabel)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'SkyEnableCheckBox
        '
        resources.ApplyResources(Me.SkyEnableCheckBox, "SkyEnableCheckBox")
        Me.SkyEnableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "SkyEnable", True))
        Me.SkyEnableCheckBox.Name = "SkyEnableCheckBox"
        Me.SkyEnableCheckBox.UseVisualStyleBackColor = True
        '
        'SkyIDTextBox
        '
        Me.SkyIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChatsBindingSource, "SkyID", True))
        resources.ApplyResources(Me.SkyIDTextBox, "SkyIDTextBox")
        Me.SkyIDTextBox.Name = "SkyIDTextBox"
        '
        'SKYLabel
        '
        resources.ApplyResources(Me.SKYLabel, "SKYLabel")
        Me.SKYLabel.Name = "SKYLabel"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7.Controls.Add(Me.YAHPictureBox)
        Me.TabPage7.Controls.Add(Me.YAHPanel)
        Me.TabPage7.Controls.Add(Me.GroupBox6)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'YAHPictureBox
        '
        resources.ApplyResources(Me.YAHPictureBox, "YAHPictureBox")
        Me.YAHPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.YAHPictureBox.Name = "YAHPictureBox"
        Me.YAHPictureBox.TabStop = False
        '
        'YAHPanel
        '
        Me.YAHPanel.Controls.Add(Me.Yah4ChatCheckBox)
        Me.YAHPanel.Controls.Add(Me.Yah3ChatCheckBox)
        Me.YAHPanel.Controls.Add(Me.Yah2ChatCheckBox)
        Me.YAHPanel.Controls.Add(Me.Yah1ChatCheckBox)
        resources.ApplyResources(Me.YAHPanel, "YAHPanel")
        Me.YAHPanel.Name = "YAHPanel"
        '
        'Yah4ChatCheckBox
        '
        resources.ApplyResources(Me.Yah4ChatCheckBox, "Yah4ChatCheckBox")
        Me.Yah4ChatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "Yah4Chat", True))
        Me.Yah4ChatCheckBox.Name = "Yah4ChatCheckBox"
        Me.Yah4ChatCheckBox.UseVisualStyleBackColor = True
        '
        'Yah3ChatCheckBox
        '
        resources.ApplyResources(Me.Yah3ChatCheckBox, "Yah3ChatCheckBox")
        Me.Yah3ChatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "Yah3Chat", True))
        Me.Yah3ChatCheckBox.Name = "Yah3ChatCheckBox"
        Me.Yah3ChatCheckBox.UseVisualStyleBackColor = True
        '
        'Yah2ChatCheckBox
        '
        resources.ApplyResources(Me.Yah2ChatCheckBox, "Yah2ChatCheckBox")
        Me.Yah2ChatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "Yah2Chat", True))
        Me.Yah2ChatCheckBox.Name = "Yah2ChatCheckBox"
        Me.Yah2ChatCheckBox.UseVisualStyleBackColor = True
        '
        'Yah1ChatCheckBox
        '
        resources.ApplyResources(Me.Yah1ChatCheckBox, "Yah1ChatCheckBox")
        Me.Yah1ChatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "Yah1Chat", True))
        Me.Yah1ChatCheckBox.Name = "Yah1ChatCheckBox"
        Me.Yah1ChatCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.YahEnableCheckBox)
        Me.GroupBox6.Controls.Add(Me.YahIDTextBox)
        Me.GroupBox6.Controls.Add(Me.YAHLabel)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'YahEnableCheckBox
        '
        resources.ApplyResources(Me.YahEnableCheckBox, "YahEnableCheckBox")
        Me.YahEnableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ChatsBindingSource, "YahEnable", True))
        Me.YahEnableCheckBox.Name = "YahEnableCheckBox"
        Me.YahEnableCheckBox.UseVisualStyleBackColor = True
        '
        'YahIDTextBox
        '
        Me.YahIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChatsBindingSource, "YahID", True))
        resources.ApplyResources(Me.YahIDTextBox, "YahIDTextBox")
        Me.YahIDTextBox.Name = "YahIDTextBox"
        '
        'YAHLabel
        '
        resources.ApplyResources(Me.YAHLabel, "YAHLabel")
        Me.YAHLabel.Name = "YAHLabel"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'FlashName
        '
        Me.FlashName.AutoCompleteCustomSource.AddRange(New String() {resources.GetString("FlashName.AutoCompleteCustomSource"), resources.GetString("FlashName.AutoCompleteCustomSource1"), resources.GetString("FlashName.AutoCompleteCustomSource2")})
        Me.FlashName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddOnBindingSource, "FlashName", True))
        Me.FlashName.FormattingEnabled = True
        Me.FlashName.Items.AddRange(New Object() {resources.GetString("FlashName.Items"), resources.GetString("FlashName.Items1"), resources.GetString("FlashName.Items2"), resources.GetString("FlashName.Items3"), resources.GetString("FlashName.Items4"), resources.GetString("FlashName.Items5")})
        resources.ApplyResources(Me.FlashName, "FlashName")
        Me.FlashName.Name = "FlashName"
        '
        'AddOnBindingSource
        '
        Me.AddOnBindingSource.DataMember = "AddOn"
        Me.AddOnBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Toolbar1)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'Toolbar1
        '
        Me.Toolbar1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Toolbar1, "Toolbar1")
        Me.Toolbar1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel6, Me.NewFormButton, Me.ToolStripLabel2, Me.TextAreaButton, Me.ToolStripLabel3, Me.CheckBoxButton, Me.ToolStripLabel4, Me.OptionButton, Me.ToolStripLabel1, Me.GroupBoxButton, Me.ToolStripLabel5, Me.DropDownButton})
        Me.Toolbar1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        resources.ApplyResources(Me.ToolStripLabel6, "ToolStripLabel6")
        '
        'NewFormButton
        '
        Me.NewFormButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.NewFormButton, "NewFormButton")
        Me.NewFormButton.Name = "NewFormButton"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        resources.ApplyResources(Me.ToolStripLabel2, "ToolStripLabel2")
        '
        'TextAreaButton
        '
        Me.TextAreaButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.TextAreaButton, "TextAreaButton")
        Me.TextAreaButton.Name = "TextAreaButton"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        resources.ApplyResources(Me.ToolStripLabel3, "ToolStripLabel3")
        '
        'CheckBoxButton
        '
        Me.CheckBoxButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.CheckBoxButton, "CheckBoxButton")
        Me.CheckBoxButton.Name = "CheckBoxButton"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        resources.ApplyResources(Me.ToolStripLabel4, "ToolStripLabel4")
        '
        'OptionButton
        '
        Me.OptionButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.OptionButton, "OptionButton")
        Me.OptionButton.Name = "OptionButton"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        '
        'GroupBoxButton
        '
        Me.GroupBoxButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.GroupBoxButton, "GroupBoxButton")
        Me.GroupBoxButton.Name = "GroupBoxButton"
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        resources.ApplyResources(Me.ToolStripLabel5, "ToolStripLabel5")
        '
        'DropDownButton
        '
        Me.DropDownButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.DropDownButton, "DropDownButton")
        Me.DropDownButton.Name = "DropDownButton"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'ScriptComboBox
        '
        Me.ScriptComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddOnBindingSource, "ScriptType", True))
        Me.ScriptComboBox.FormattingEnabled = True
        Me.ScriptComboBox.Items.AddRange(New Object() {resources.GetString("ScriptComboBox.Items"), resources.GetString("ScriptComboBox.Items1")})
        resources.ApplyResources(Me.ScriptComboBox, "ScriptComboBox")
        Me.ScriptComboBox.Name = "ScriptComboBox"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        resources.ApplyResources(Me.EmailTextBox, "EmailTextBox")
        Me.EmailTextBox.Name = "EmailTextBox"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'SubjectTextBox
        '
        resources.ApplyResources(Me.SubjectTextBox, "SubjectTextBox")
        Me.SubjectTextBox.Name = "SubjectTextBox"
        '
        'PagePanel
        '
        resources.ApplyResources(Me.PagePanel, "PagePanel")
        Me.PagePanel.Controls.Add(Me.GroupBox1)
        Me.PagePanel.Controls.Add(Me.ExtraButton)
        Me.PagePanel.Name = "PagePanel"
        '
        'ExtraButton
        '
        resources.ApplyResources(Me.ExtraButton, "ExtraButton")
        Me.ExtraButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ExtraButton.ImageList = Me.ImageList1
        Me.ExtraButton.Name = "ExtraButton"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Fuchsia
        Me.ImageList1.Images.SetKeyName(0, "CloseDown.bmp")
        Me.ImageList1.Images.SetKeyName(1, "OpenUp.bmp")
        Me.ImageList1.Images.SetKeyName(2, "Color.bmp")
        Me.ImageList1.Images.SetKeyName(3, "ChooseColor.bmp")
        Me.ImageList1.Images.SetKeyName(4, "Help.bmp")
        Me.ImageList1.Images.SetKeyName(5, "EditInformation.bmp")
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
        Me.TableAdapterManager.AddOnTableAdapter = Me.AddOnTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CategoryTableAdapter = Nothing
        Me.TableAdapterManager.CatExtTableAdapter = Nothing
        Me.TableAdapterManager.ChatsTableAdapter = Me.ChatsTableAdapter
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
        Me.TableAdapterManager.SocialNetworkTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'AddOnTableAdapter
        '
        Me.AddOnTableAdapter.ClearBeforeFill = True
        '
        'ChatsTableAdapter
        '
        Me.ChatsTableAdapter.ClearBeforeFill = True
        '
        'ImagesBindingNavigator
        '
        Me.ImagesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ImagesBindingNavigator.BindingSource = Me.ImagesBindingSource
        Me.ImagesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ImagesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ImagesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ImagesBindingNavigatorSaveItem})
        resources.ApplyResources(Me.ImagesBindingNavigator, "ImagesBindingNavigator")
        Me.ImagesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ImagesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ImagesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ImagesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ImagesBindingNavigator.Name = "ImagesBindingNavigator"
        Me.ImagesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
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
        'ImagesBindingNavigatorSaveItem
        '
        Me.ImagesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ImagesBindingNavigatorSaveItem, "ImagesBindingNavigatorSaveItem")
        Me.ImagesBindingNavigatorSaveItem.Name = "ImagesBindingNavigatorSaveItem"
        '
        'FlashEnableSizeCheckBox
        '
        resources.ApplyResources(Me.FlashEnableSizeCheckBox, "FlashEnableSizeCheckBox")
        Me.FlashEnableSizeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.AddOnBindingSource, "FlashEnableSize", True))
        Me.FlashEnableSizeCheckBox.Name = "FlashEnableSizeCheckBox"
        Me.FlashEnableSizeCheckBox.UseVisualStyleBackColor = True
        '
        'FlashWidthTextBox
        '
        Me.FlashWidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddOnBindingSource, "FlashWidth", True))
        resources.ApplyResources(Me.FlashWidthTextBox, "FlashWidthTextBox")
        Me.FlashWidthTextBox.Name = "FlashWidthTextBox"
        '
        'FlashHeightTextBox
        '
        Me.FlashHeightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddOnBindingSource, "FlashHeight", True))
        resources.ApplyResources(Me.FlashHeightTextBox, "FlashHeightTextBox")
        Me.FlashHeightTextBox.Name = "FlashHeightTextBox"
        '
        'FlashEnableBgColorCheckBox
        '
        resources.ApplyResources(Me.FlashEnableBgColorCheckBox, "FlashEnableBgColorCheckBox")
        Me.FlashEnableBgColorCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.AddOnBindingSource, "FlashEnableBgColor", True))
        Me.FlashEnableBgColorCheckBox.Name = "FlashEnableBgColorCheckBox"
        Me.FlashEnableBgColorCheckBox.UseVisualStyleBackColor = True
        '
        'FlashBgColorTextBox
        '
        Me.FlashBgColorTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.FlashBgColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddOnBindingSource, "FlashBgColor", True))
        resources.ApplyResources(Me.FlashBgColorTextBox, "FlashBgColorTextBox")
        Me.FlashBgColorTextBox.Name = "FlashBgColorTextBox"
        Me.FlashBgColorTextBox.ReadOnly = True
        '
        'AddOnTab
        '
        resources.ApplyResources(Me.AddOnTab, "AddOnTab")
        Me.AddOnTab.Controls.Add(Me.TabPage8)
        Me.AddOnTab.Controls.Add(Me.TabPage9)
        Me.AddOnTab.Controls.Add(Me.TabPage10)
        Me.AddOnTab.Name = "AddOnTab"
        Me.AddOnTab.SelectedIndex = 0
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox9)
        Me.TabPage8.Controls.Add(Me.GroupBox7)
        Me.TabPage8.Controls.Add(Me.Label4)
        Me.TabPage8.Controls.Add(Me.FlashName)
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.PictureBox1)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.FlashBgColorTextBox)
        Me.GroupBox7.Controls.Add(Me.FlashBgColorLabel)
        Me.GroupBox7.Controls.Add(Me.FlashHeightLabel)
        Me.GroupBox7.Controls.Add(Me.FlashWidthLabel)
        Me.GroupBox7.Controls.Add(Me.FlashHeightTextBox)
        Me.GroupBox7.Controls.Add(Me.PxLabelH)
        Me.GroupBox7.Controls.Add(Me.FlashWidthTextBox)
        Me.GroupBox7.Controls.Add(Me.PxLabelW)
        Me.GroupBox7.Controls.Add(Me.ButtonGetColors)
        Me.GroupBox7.Controls.Add(Me.FlashEnableSizeCheckBox)
        Me.GroupBox7.Controls.Add(Me.FlashEnableBgColorCheckBox)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'FlashBgColorLabel
        '
        resources.ApplyResources(Me.FlashBgColorLabel, "FlashBgColorLabel")
        Me.FlashBgColorLabel.Name = "FlashBgColorLabel"
        '
        'FlashHeightLabel
        '
        resources.ApplyResources(Me.FlashHeightLabel, "FlashHeightLabel")
        Me.FlashHeightLabel.Name = "FlashHeightLabel"
        '
        'FlashWidthLabel
        '
        resources.ApplyResources(Me.FlashWidthLabel, "FlashWidthLabel")
        Me.FlashWidthLabel.Name = "FlashWidthLabel"
        '
        'PxLabelH
        '
        resources.ApplyResources(Me.PxLabelH, "PxLabelH")
        Me.PxLabelH.Name = "PxLabelH"
        '
        'PxLabelW
        '
        resources.ApplyResources(Me.PxLabelW, "PxLabelW")
        Me.PxLabelW.Name = "PxLabelW"
        '
        'ButtonGetColors
        '
        Me.ButtonGetColors.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.ButtonGetColors, "ButtonGetColors")
        Me.ButtonGetColors.ImageList = Me.ImageList1
        Me.ButtonGetColors.Name = "ButtonGetColors"
        Me.ButtonGetColors.UseVisualStyleBackColor = False
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.TabControl1)
        Me.TabPage9.Controls.Add(Me.FormTemplate)
        Me.TabPage9.Controls.Add(Me.AddFormButton)
        Me.TabPage9.Controls.Add(Me.ScriptComboBox)
        Me.TabPage9.Controls.Add(Me.GroupBox8)
        Me.TabPage9.Controls.Add(Me.Label3)
        Me.TabPage9.Controls.Add(Me.HelpButton1)
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GetPageButton)
        Me.TabPage1.Controls.Add(Me.ConfirmationTextBox)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.EmailTextBox)
        Me.TabPage1.Controls.Add(Me.SubjectTextBox)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label2)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GetPageButton
        '
        Me.GetPageButton.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.GetPageButton, "GetPageButton")
        Me.GetPageButton.ImageList = Me.ImageList1
        Me.GetPageButton.Name = "GetPageButton"
        Me.GetPageButton.UseVisualStyleBackColor = False
        '
        'ConfirmationTextBox
        '
        Me.ConfirmationTextBox.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.ConfirmationTextBox, "ConfirmationTextBox")
        Me.ConfirmationTextBox.Name = "ConfirmationTextBox"
        Me.ConfirmationTextBox.ReadOnly = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SmtpFormTextBox)
        Me.TabPage2.Controls.Add(Me.PasswordTextBox)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.UserNameTextBox)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'SmtpFormTextBox
        '
        Me.SmtpFormTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddOnBindingSource, "ServerName", True))
        resources.ApplyResources(Me.SmtpFormTextBox, "SmtpFormTextBox")
        Me.SmtpFormTextBox.Name = "SmtpFormTextBox"
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddOnBindingSource, "Password", True))
        resources.ApplyResources(Me.PasswordTextBox, "PasswordTextBox")
        Me.PasswordTextBox.Name = "PasswordTextBox"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'UserNameTextBox
        '
        Me.UserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddOnBindingSource, "Username", True))
        resources.ApplyResources(Me.UserNameTextBox, "UserNameTextBox")
        Me.UserNameTextBox.Name = "UserNameTextBox"
        '
        'FormTemplate
        '
        Me.FormTemplate.FormattingEnabled = True
        Me.FormTemplate.Items.AddRange(New Object() {resources.GetString("FormTemplate.Items"), resources.GetString("FormTemplate.Items1"), resources.GetString("FormTemplate.Items2"), resources.GetString("FormTemplate.Items3"), resources.GetString("FormTemplate.Items4")})
        resources.ApplyResources(Me.FormTemplate, "FormTemplate")
        Me.FormTemplate.Name = "FormTemplate"
        '
        'AddFormButton
        '
        resources.ApplyResources(Me.AddFormButton, "AddFormButton")
        Me.AddFormButton.Name = "AddFormButton"
        Me.AddFormButton.UseVisualStyleBackColor = True
        '
        'HelpButton1
        '
        Me.HelpButton1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.HelpButton1, "HelpButton1")
        Me.HelpButton1.ImageList = Me.ImageList1
        Me.HelpButton1.Name = "HelpButton1"
        Me.HelpButton1.UseVisualStyleBackColor = False
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.MessagingTab)
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Layout
        '
        resources.ApplyResources(Me.Layout, "Layout")
        Me.Layout.FormattingEnabled = True
        Me.Layout.Items.AddRange(New Object() {resources.GetString("Layout.Items"), resources.GetString("Layout.Items1"), resources.GetString("Layout.Items2"), resources.GetString("Layout.Items3")})
        Me.Layout.Name = "Layout"
        '
        'LayoutLabel
        '
        resources.ApplyResources(Me.LayoutLabel, "LayoutLabel")
        Me.LayoutLabel.Name = "LayoutLabel"
        '
        'PageEditor
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LayoutLabel)
        Me.Controls.Add(Me.Layout)
        Me.Controls.Add(Me.AddOnTab)
        Me.Controls.Add(Me.ImagesBindingNavigator)
        Me.Controls.Add(NameLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.txtRedo)
        Me.Controls.Add(Me.txtUndo)
        Me.Controls.Add(Me.DisableLinkCheckBox)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonApply)
        Me.Controls.Add(Me.PagePanel)
        Me.Controls.Add(Me.Products1GroupBox)
        Me.Controls.Add(Me.Products2GroupBox)
        Me.Name = "PageEditor"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AxHTMLed1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Products2GroupBox.ResumeLayout(False)
        Me.Products2GroupBox.PerformLayout()
        Me.Products1GroupBox.ResumeLayout(False)
        Me.Products1GroupBox.PerformLayout()
        Me.MessagingTab.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.MSNPanel.ResumeLayout(False)
        Me.MSNPanel.PerformLayout()
        CType(Me.ChatsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSNPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.AOLPanel.ResumeLayout(False)
        Me.AOLPanel.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.AOLPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.GOOPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GOOPanel.ResumeLayout(False)
        Me.GOOPanel.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.SKYPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SKYPanel.ResumeLayout(False)
        Me.SKYPanel.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.YAHPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.YAHPanel.ResumeLayout(False)
        Me.YAHPanel.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.AddOnBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        Me.PagePanel.ResumeLayout(False)
        CType(Me.ImagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ImagesBindingNavigator.ResumeLayout(False)
        Me.ImagesBindingNavigator.PerformLayout()
        Me.AddOnTab.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
