<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SitePages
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SitePages))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim PositionLabel As System.Windows.Forms.Label
        Dim DisableLinkLabel As System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Dim TypeLabel As System.Windows.Forms.Label
        Dim URLLabel As System.Windows.Forms.Label
        Dim HTMLLabel As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Dim PageTextLabel As System.Windows.Forms.Label
        Dim HyperlinkLabel As System.Windows.Forms.Label
        Dim LinkTypeLabel As System.Windows.Forms.Label
        Dim TopLinkLabel As System.Windows.Forms.Label
        Dim IconLabel As System.Windows.Forms.Label
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip()
        Me.UpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DownToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.RefreshToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripSplitButton()
        Me.AddNewPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewPageToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DeleteToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.ButtonEdit = New System.Windows.Forms.Button()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.txtURL = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me._lblLabels_13 = New System.Windows.Forms.Label()
        Me._lblLabels_3 = New System.Windows.Forms.Label()
        Me.lblTolalT = New System.Windows.Forms.Label()
        Me.lblTolalN = New System.Windows.Forms.Label()
        Me.ExPagesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.ExPagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DemoStore6DataSet = New DemoStore6DataSet()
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
        Me.ExPagesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.PositionTextBox = New System.Windows.Forms.TextBox()
        Me.DisableLinkCheckBox = New System.Windows.Forms.CheckBox()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.TypeTextBox = New System.Windows.Forms.TextBox()
        Me.URLTextBox = New System.Windows.Forms.TextBox()
        Me.HTMLCheckBox = New System.Windows.Forms.CheckBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.PageTextTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxType = New System.Windows.Forms.ComboBox()
        Me.NewSplitButton = New wyDay.Controls.SplitButton()
        Me.NewButtonMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PageToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HyperlinkToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewLabel = New System.Windows.Forms.Label()
        Me.TextBoxNew = New System.Windows.Forms.TextBox()
        Me.txtRedo = New System.Windows.Forms.TextBox()
        Me.txtUndo = New System.Windows.Forms.TextBox()
        Me.HyperlinkCheckBox = New System.Windows.Forms.CheckBox()
        Me.LinkTypeTextBox = New System.Windows.Forms.TextBox()
        Me.TopLinkCheckBox = New System.Windows.Forms.CheckBox()
        Me.ExPagesDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IconDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DisableLinkDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.URLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExPagesTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ExPagesTableAdapter()
        Me.TableAdapterManager = New VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.SubjectTextBox = New System.Windows.Forms.TextBox()
        Me.ConfURLTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.IconPictureBox = New System.Windows.Forms.PictureBox()
        PositionLabel = New System.Windows.Forms.Label()
        DisableLinkLabel = New System.Windows.Forms.Label()
        NameLabel = New System.Windows.Forms.Label()
        TypeLabel = New System.Windows.Forms.Label()
        URLLabel = New System.Windows.Forms.Label()
        HTMLLabel = New System.Windows.Forms.Label()
        IDLabel = New System.Windows.Forms.Label()
        PageTextLabel = New System.Windows.Forms.Label()
        HyperlinkLabel = New System.Windows.Forms.Label()
        LinkTypeLabel = New System.Windows.Forms.Label()
        TopLinkLabel = New System.Windows.Forms.Label()
        IconLabel = New System.Windows.Forms.Label()
        Me.Toolbar1.SuspendLayout()
        CType(Me.ExPagesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExPagesBindingNavigator.SuspendLayout()
        CType(Me.ExPagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.NewButtonMenuStrip.SuspendLayout()
        CType(Me.ExPagesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PositionLabel
        '
        resources.ApplyResources(PositionLabel, "PositionLabel")
        PositionLabel.Name = "PositionLabel"
        '
        'DisableLinkLabel
        '
        resources.ApplyResources(DisableLinkLabel, "DisableLinkLabel")
        DisableLinkLabel.Name = "DisableLinkLabel"
        '
        'NameLabel
        '
        resources.ApplyResources(NameLabel, "NameLabel")
        NameLabel.Name = "NameLabel"
        '
        'TypeLabel
        '
        resources.ApplyResources(TypeLabel, "TypeLabel")
        TypeLabel.Name = "TypeLabel"
        '
        'URLLabel
        '
        resources.ApplyResources(URLLabel, "URLLabel")
        URLLabel.Name = "URLLabel"
        '
        'HTMLLabel
        '
        resources.ApplyResources(HTMLLabel, "HTMLLabel")
        HTMLLabel.Name = "HTMLLabel"
        '
        'IDLabel
        '
        resources.ApplyResources(IDLabel, "IDLabel")
        IDLabel.Name = "IDLabel"
        '
        'PageTextLabel
        '
        resources.ApplyResources(PageTextLabel, "PageTextLabel")
        PageTextLabel.Name = "PageTextLabel"
        '
        'HyperlinkLabel
        '
        resources.ApplyResources(HyperlinkLabel, "HyperlinkLabel")
        HyperlinkLabel.Name = "HyperlinkLabel"
        '
        'LinkTypeLabel
        '
        resources.ApplyResources(LinkTypeLabel, "LinkTypeLabel")
        LinkTypeLabel.Name = "LinkTypeLabel"
        '
        'TopLinkLabel
        '
        resources.ApplyResources(TopLinkLabel, "TopLinkLabel")
        TopLinkLabel.Name = "TopLinkLabel"
        '
        'IconLabel
        '
        resources.ApplyResources(IconLabel, "IconLabel")
        IconLabel.Name = "IconLabel"
        '
        'Toolbar1
        '
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpToolStripButton, Me.DownToolStripButton, Me.ToolStripSeparator1, Me.PrintToolStripButton, Me.RefreshToolStripButton, Me.ToolStripSeparator3, Me.SaveToolStripButton, Me.NewToolStripButton, Me.EditToolStripButton, Me.DeleteToolStripButton})
        resources.ApplyResources(Me.Toolbar1, "Toolbar1")
        Me.Toolbar1.Name = "Toolbar1"
        '
        'UpToolStripButton
        '
        resources.ApplyResources(Me.UpToolStripButton, "UpToolStripButton")
        Me.UpToolStripButton.Name = "UpToolStripButton"
        '
        'DownToolStripButton
        '
        resources.ApplyResources(Me.DownToolStripButton, "DownToolStripButton")
        Me.DownToolStripButton.Name = "DownToolStripButton"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'PrintToolStripButton
        '
        resources.ApplyResources(Me.PrintToolStripButton, "PrintToolStripButton")
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        '
        'RefreshToolStripButton
        '
        Me.RefreshToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.RefreshToolStripButton, "RefreshToolStripButton")
        Me.RefreshToolStripButton.Name = "RefreshToolStripButton"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.SaveToolStripButton, "SaveToolStripButton")
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewPageToolStripMenuItem, Me.AddNewPageToolStripMenuItem1})
        resources.ApplyResources(Me.NewToolStripButton, "NewToolStripButton")
        Me.NewToolStripButton.Name = "NewToolStripButton"
        '
        'AddNewPageToolStripMenuItem
        '
        resources.ApplyResources(Me.AddNewPageToolStripMenuItem, "AddNewPageToolStripMenuItem")
        Me.AddNewPageToolStripMenuItem.Name = "AddNewPageToolStripMenuItem"
        '
        'AddNewPageToolStripMenuItem1
        '
        resources.ApplyResources(Me.AddNewPageToolStripMenuItem1, "AddNewPageToolStripMenuItem1")
        Me.AddNewPageToolStripMenuItem1.Name = "AddNewPageToolStripMenuItem1"
        '
        'EditToolStripButton
        '
        resources.ApplyResources(Me.EditToolStripButton, "EditToolStripButton")
        Me.EditToolStripButton.Name = "EditToolStripButton"
        '
        'DeleteToolStripButton
        '
        resources.ApplyResources(Me.DeleteToolStripButton, "DeleteToolStripButton")
        Me.DeleteToolStripButton.Name = "DeleteToolStripButton"
        '
        'ButtonCancel
        '
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Name = "ButtonCancel"
        '
        'ButtonSave
        '
        resources.ApplyResources(Me.ButtonSave, "ButtonSave")
        Me.ButtonSave.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonSave.Name = "ButtonSave"
        '
        'ButtonPrint
        '
        resources.ApplyResources(Me.ButtonPrint, "ButtonPrint")
        Me.ButtonPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonPrint.Name = "ButtonPrint"
        '
        'ButtonEdit
        '
        resources.ApplyResources(Me.ButtonEdit, "ButtonEdit")
        Me.ButtonEdit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonEdit.Name = "ButtonEdit"
        '
        'ButtonDelete
        '
        resources.ApplyResources(Me.ButtonDelete, "ButtonDelete")
        Me.ButtonDelete.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonDelete.Name = "ButtonDelete"
        '
        'txtURL
        '
        Me.txtURL.AcceptsReturn = True
        resources.ApplyResources(Me.txtURL, "txtURL")
        Me.txtURL.BackColor = System.Drawing.SystemColors.Window
        Me.txtURL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtURL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtURL.Name = "txtURL"
        '
        'txtName
        '
        Me.txtName.AcceptsReturn = True
        resources.ApplyResources(Me.txtName, "txtName")
        Me.txtName.BackColor = System.Drawing.SystemColors.Window
        Me.txtName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtName.Name = "txtName"
        '
        '_lblLabels_13
        '
        Me._lblLabels_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblLabels_13.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblLabels_13, "_lblLabels_13")
        Me._lblLabels_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabels_13.Name = "_lblLabels_13"
        '
        '_lblLabels_3
        '
        Me._lblLabels_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblLabels_3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._lblLabels_3, "_lblLabels_3")
        Me._lblLabels_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabels_3.Name = "_lblLabels_3"
        '
        'lblTolalT
        '
        resources.ApplyResources(Me.lblTolalT, "lblTolalT")
        Me.lblTolalT.BackColor = System.Drawing.SystemColors.Control
        Me.lblTolalT.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTolalT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTolalT.Name = "lblTolalT"
        '
        'lblTolalN
        '
        resources.ApplyResources(Me.lblTolalN, "lblTolalN")
        Me.lblTolalN.BackColor = System.Drawing.SystemColors.Control
        Me.lblTolalN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTolalN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTolalN.Name = "lblTolalN"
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
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'ExPagesBindingSource
        '
        Me.ExPagesBindingSource.DataMember = "ExPages"
        Me.ExPagesBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'DemoStore6DataSet
        '
        Me.DemoStore6DataSet.DataSetName = "DemoStore6DataSet"
        Me.DemoStore6DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'PositionTextBox
        '
        resources.ApplyResources(Me.PositionTextBox, "PositionTextBox")
        Me.PositionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExPagesBindingSource, "Position", True))
        Me.PositionTextBox.Name = "PositionTextBox"
        '
        'DisableLinkCheckBox
        '
        resources.ApplyResources(Me.DisableLinkCheckBox, "DisableLinkCheckBox")
        Me.DisableLinkCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ExPagesBindingSource, "DisableLink", True))
        Me.DisableLinkCheckBox.Name = "DisableLinkCheckBox"
        Me.DisableLinkCheckBox.UseVisualStyleBackColor = True
        '
        'NameTextBox
        '
        resources.ApplyResources(Me.NameTextBox, "NameTextBox")
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExPagesBindingSource, "Name", True))
        Me.NameTextBox.Name = "NameTextBox"
        '
        'TypeTextBox
        '
        resources.ApplyResources(Me.TypeTextBox, "TypeTextBox")
        Me.TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExPagesBindingSource, "Type", True))
        Me.TypeTextBox.Name = "TypeTextBox"
        '
        'URLTextBox
        '
        resources.ApplyResources(Me.URLTextBox, "URLTextBox")
        Me.URLTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExPagesBindingSource, "URL", True))
        Me.URLTextBox.Name = "URLTextBox"
        '
        'HTMLCheckBox
        '
        resources.ApplyResources(Me.HTMLCheckBox, "HTMLCheckBox")
        Me.HTMLCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ExPagesBindingSource, "HTML", True))
        Me.HTMLCheckBox.Name = "HTMLCheckBox"
        Me.HTMLCheckBox.UseVisualStyleBackColor = True
        '
        'IDTextBox
        '
        resources.ApplyResources(Me.IDTextBox, "IDTextBox")
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExPagesBindingSource, "ID", True))
        Me.IDTextBox.Name = "IDTextBox"
        '
        'PageTextTextBox
        '
        resources.ApplyResources(Me.PageTextTextBox, "PageTextTextBox")
        Me.PageTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExPagesBindingSource, "PageText", True))
        Me.PageTextTextBox.Name = "PageTextTextBox"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.ComboBoxType)
        Me.GroupBox1.Controls.Add(Me.txtURL)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.lblTolalN)
        Me.GroupBox1.Controls.Add(Me._lblLabels_13)
        Me.GroupBox1.Controls.Add(Me.lblTolalT)
        Me.GroupBox1.Controls.Add(Me._lblLabels_3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'ComboBoxType
        '
        resources.ApplyResources(Me.ComboBoxType, "ComboBoxType")
        Me.ComboBoxType.FormattingEnabled = True
        Me.ComboBoxType.Items.AddRange(New Object() {resources.GetString("ComboBoxType.Items"), resources.GetString("ComboBoxType.Items1"), resources.GetString("ComboBoxType.Items2")})
        Me.ComboBoxType.Name = "ComboBoxType"
        '
        'NewSplitButton
        '
        Me.NewSplitButton.AllowDrop = True
        resources.ApplyResources(Me.NewSplitButton, "NewSplitButton")
        Me.NewSplitButton.ContextMenuStrip = Me.NewButtonMenuStrip
        Me.NewSplitButton.Name = "NewSplitButton"
        Me.NewSplitButton.SplitMenuStrip = Me.NewButtonMenuStrip
        Me.NewSplitButton.UseVisualStyleBackColor = True
        '
        'NewButtonMenuStrip
        '
        Me.NewButtonMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PageToolStripMenuItem1, Me.HyperlinkToolStripMenuItem1})
        Me.NewButtonMenuStrip.Name = "NewButtonMenuStrip"
        resources.ApplyResources(Me.NewButtonMenuStrip, "NewButtonMenuStrip")
        '
        'PageToolStripMenuItem1
        '
        resources.ApplyResources(Me.PageToolStripMenuItem1, "PageToolStripMenuItem1")
        Me.PageToolStripMenuItem1.Name = "PageToolStripMenuItem1"
        '
        'HyperlinkToolStripMenuItem1
        '
        resources.ApplyResources(Me.HyperlinkToolStripMenuItem1, "HyperlinkToolStripMenuItem1")
        Me.HyperlinkToolStripMenuItem1.Name = "HyperlinkToolStripMenuItem1"
        '
        'NewLabel
        '
        resources.ApplyResources(Me.NewLabel, "NewLabel")
        Me.NewLabel.Name = "NewLabel"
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
        'HyperlinkCheckBox
        '
        resources.ApplyResources(Me.HyperlinkCheckBox, "HyperlinkCheckBox")
        Me.HyperlinkCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ExPagesBindingSource, "Hyperlink", True))
        Me.HyperlinkCheckBox.Name = "HyperlinkCheckBox"
        Me.HyperlinkCheckBox.UseVisualStyleBackColor = True
        '
        'LinkTypeTextBox
        '
        resources.ApplyResources(Me.LinkTypeTextBox, "LinkTypeTextBox")
        Me.LinkTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExPagesBindingSource, "LinkType", True))
        Me.LinkTypeTextBox.Name = "LinkTypeTextBox"
        '
        'TopLinkCheckBox
        '
        resources.ApplyResources(Me.TopLinkCheckBox, "TopLinkCheckBox")
        Me.TopLinkCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ExPagesBindingSource, "TopLink", True))
        Me.TopLinkCheckBox.Name = "TopLinkCheckBox"
        Me.TopLinkCheckBox.UseVisualStyleBackColor = True
        '
        'ExPagesDataGridView
        '
        Me.ExPagesDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Cornsilk
        Me.ExPagesDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.ExPagesDataGridView, "ExPagesDataGridView")
        Me.ExPagesDataGridView.AutoGenerateColumns = False
        Me.ExPagesDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.ExPagesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ExPagesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.IconDataGridViewImageColumn, Me.DisableLinkDataGridViewCheckBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.URLDataGridViewTextBoxColumn})
        Me.ExPagesDataGridView.DataSource = Me.ExPagesBindingSource
        Me.ExPagesDataGridView.MultiSelect = False
        Me.ExPagesDataGridView.Name = "ExPagesDataGridView"
        Me.ExPagesDataGridView.RowHeadersVisible = False
        Me.ExPagesDataGridView.RowTemplate.Height = 18
        Me.ExPagesDataGridView.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ExPagesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn, "IDDataGridViewTextBoxColumn")
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'IconDataGridViewImageColumn
        '
        Me.IconDataGridViewImageColumn.DataPropertyName = "Icon"
        resources.ApplyResources(Me.IconDataGridViewImageColumn, "IconDataGridViewImageColumn")
        Me.IconDataGridViewImageColumn.Image = My.Resources.Resources.InsertPictureWhite
        Me.IconDataGridViewImageColumn.Name = "IconDataGridViewImageColumn"
        Me.IconDataGridViewImageColumn.ReadOnly = True
        Me.IconDataGridViewImageColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DisableLinkDataGridViewCheckBoxColumn
        '
        Me.DisableLinkDataGridViewCheckBoxColumn.DataPropertyName = "DisableLink"
        resources.ApplyResources(Me.DisableLinkDataGridViewCheckBoxColumn, "DisableLinkDataGridViewCheckBoxColumn")
        Me.DisableLinkDataGridViewCheckBoxColumn.Name = "DisableLinkDataGridViewCheckBoxColumn"
        Me.DisableLinkDataGridViewCheckBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        resources.ApplyResources(Me.NameDataGridViewTextBoxColumn, "NameDataGridViewTextBoxColumn")
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'URLDataGridViewTextBoxColumn
        '
        Me.URLDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.URLDataGridViewTextBoxColumn.DataPropertyName = "URL"
        resources.ApplyResources(Me.URLDataGridViewTextBoxColumn, "URLDataGridViewTextBoxColumn")
        Me.URLDataGridViewTextBoxColumn.Name = "URLDataGridViewTextBoxColumn"
        Me.URLDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ExPagesTableAdapter
        '
        Me.ExPagesTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ExPagesTableAdapter = Me.ExPagesTableAdapter
        Me.TableAdapterManager.FormFieldsTableAdapter = Nothing
        Me.TableAdapterManager.GeneralTableAdapter = Nothing
        Me.TableAdapterManager.ImagesTableAdapter = Nothing
        Me.TableAdapterManager.LocationsTableAdapter = Nothing
        Me.TableAdapterManager.OptionsTableAdapter = Nothing
        Me.TableAdapterManager.OrdersTableAdapter = Nothing
        Me.TableAdapterManager.ProductsTableAdapter = Nothing
        Me.TableAdapterManager.RelatedTableAdapter = Nothing
        Me.TableAdapterManager.ShippingTableAdapter = Nothing
        Me.TableAdapterManager.SocialNetworkTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'EmailTextBox
        '
        resources.ApplyResources(Me.EmailTextBox, "EmailTextBox")
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExPagesBindingSource, "Email", True))
        Me.EmailTextBox.Name = "EmailTextBox"
        '
        'SubjectTextBox
        '
        resources.ApplyResources(Me.SubjectTextBox, "SubjectTextBox")
        Me.SubjectTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExPagesBindingSource, "Subject", True))
        Me.SubjectTextBox.Name = "SubjectTextBox"
        '
        'ConfURLTextBox
        '
        resources.ApplyResources(Me.ConfURLTextBox, "ConfURLTextBox")
        Me.ConfURLTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExPagesBindingSource, "ConfURL", True))
        Me.ConfURLTextBox.Name = "ConfURLTextBox"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "Icon"
        resources.ApplyResources(Me.DataGridViewImageColumn1, "DataGridViewImageColumn1")
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.InsertPictureWhite
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'IconPictureBox
        '
        resources.ApplyResources(Me.IconPictureBox, "IconPictureBox")
        Me.IconPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ExPagesBindingSource, "Icon", True))
        Me.IconPictureBox.Name = "IconPictureBox"
        Me.IconPictureBox.TabStop = False
        '
        'SitePages
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ExPagesDataGridView)
        Me.Controls.Add(Me.NewSplitButton)
        Me.Controls.Add(IconLabel)
        Me.Controls.Add(Me.ConfURLTextBox)
        Me.Controls.Add(Me.SubjectTextBox)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(Me.IconPictureBox)
        Me.Controls.Add(TopLinkLabel)
        Me.Controls.Add(Me.TopLinkCheckBox)
        Me.Controls.Add(LinkTypeLabel)
        Me.Controls.Add(Me.LinkTypeTextBox)
        Me.Controls.Add(HyperlinkLabel)
        Me.Controls.Add(Me.HyperlinkCheckBox)
        Me.Controls.Add(Me.ButtonEdit)
        Me.Controls.Add(Me.txtRedo)
        Me.Controls.Add(Me.txtUndo)
        Me.Controls.Add(Me.ExPagesBindingNavigator)
        Me.Controls.Add(Me.NewLabel)
        Me.Controls.Add(Me.TextBoxNew)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(PositionLabel)
        Me.Controls.Add(Me.PositionTextBox)
        Me.Controls.Add(DisableLinkLabel)
        Me.Controls.Add(Me.DisableLinkCheckBox)
        Me.Controls.Add(NameLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(TypeLabel)
        Me.Controls.Add(Me.TypeTextBox)
        Me.Controls.Add(URLLabel)
        Me.Controls.Add(Me.URLTextBox)
        Me.Controls.Add(HTMLLabel)
        Me.Controls.Add(Me.HTMLCheckBox)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(PageTextLabel)
        Me.Controls.Add(Me.PageTextTextBox)
        Me.Controls.Add(Me.ButtonDelete)
        Me.Controls.Add(Me.ButtonPrint)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.Toolbar1)
        Me.Name = "SitePages"
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        CType(Me.ExPagesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExPagesBindingNavigator.ResumeLayout(False)
        Me.ExPagesBindingNavigator.PerformLayout()
        CType(Me.ExPagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.NewButtonMenuStrip.ResumeLayout(False)
        CType(Me.ExPagesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
  Public WithEvents Toolbar1 As System.Windows.Forms.ToolStrip
  Friend WithEvents ButtonCancel As System.Windows.Forms.Button
  Friend WithEvents ButtonSave As System.Windows.Forms.Button
  Friend WithEvents ButtonPrint As System.Windows.Forms.Button
  Friend WithEvents ButtonEdit As System.Windows.Forms.Button
  Friend WithEvents ButtonDelete As System.Windows.Forms.Button
  Public WithEvents txtURL As System.Windows.Forms.TextBox
  Public WithEvents txtName As System.Windows.Forms.TextBox
  Public WithEvents _lblLabels_13 As System.Windows.Forms.Label
  Public WithEvents _lblLabels_3 As System.Windows.Forms.Label
  Public WithEvents lblTolalT As System.Windows.Forms.Label
  Public WithEvents lblTolalN As System.Windows.Forms.Label
  Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents DemoStore6DataSet As DemoStore6DataSet
  Friend WithEvents ExPagesBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents ExPagesTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.ExPagesTableAdapter
    Friend WithEvents TableAdapterManager As VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
    Friend WithEvents ExPagesBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ExPagesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Public WithEvents DeleteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PositionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DisableLinkCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents URLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HTMLCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PageTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NewLabel As System.Windows.Forms.Label
    Friend WithEvents TextBoxNew As System.Windows.Forms.TextBox
    Friend WithEvents txtRedo As System.Windows.Forms.TextBox
    Friend WithEvents txtUndo As System.Windows.Forms.TextBox
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents AddNewPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewPageToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HyperlinkCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LinkTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TopLinkCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IconPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBoxType As System.Windows.Forms.ComboBox
    Friend WithEvents ExPagesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RefreshToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DownToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubjectTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ConfURLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IconDataGridViewImageColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DisableLinkDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents URLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NewSplitButton As wyDay.Controls.SplitButton
    Friend WithEvents NewButtonMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PageToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HyperlinkToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
