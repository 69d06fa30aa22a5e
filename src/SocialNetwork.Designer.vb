<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SocialNetwork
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
        Dim FB_LayoutStyleLabel As System.Windows.Forms.Label
        Dim FB_VerbDisplayLabel As System.Windows.Forms.Label
        Dim FB_ColorSchemeLabel As System.Windows.Forms.Label
        Dim TW_textLabel As System.Windows.Forms.Label
        Dim TW_countLabel As System.Windows.Forms.Label
        Dim TW_viaLabel As System.Windows.Forms.Label
        Dim TW_relatedLabel As System.Windows.Forms.Label
        Dim FB_WidthLabel As System.Windows.Forms.Label
        Dim FB_FontLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SocialNetwork))
        Me.DemoStore6DataSet = New VALVOFEN.DemoStore6DataSet()
        Me.SocialNetworkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SocialNetworkTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.SocialNetworkTableAdapter()
        Me.TableAdapterManager = New VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager()
        Me.SocialNetworkBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.SocialNetworkBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.FB_EnableCheckBox = New System.Windows.Forms.CheckBox()
        Me.Save = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FB_WidthTextBox = New System.Windows.Forms.TextBox()
        Me.FB_ColorSchemeTextBox = New System.Windows.Forms.ComboBox()
        Me.FB_VerbDisplayTextBox = New System.Windows.Forms.ComboBox()
        Me.FB_LayoutStyleTextBox = New System.Windows.Forms.ComboBox()
        Me.FB_FontTextBox = New System.Windows.Forms.ComboBox()
        Me.FB_ShowFacesCheckBox = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TW_countTextBox = New System.Windows.Forms.ComboBox()
        Me.TW_textTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TW_relatedTextBox = New System.Windows.Forms.TextBox()
        Me.TW_viaTextBox = New System.Windows.Forms.TextBox()
        Me.TW_EnableCheckBox = New System.Windows.Forms.CheckBox()
        FB_LayoutStyleLabel = New System.Windows.Forms.Label()
        FB_VerbDisplayLabel = New System.Windows.Forms.Label()
        FB_ColorSchemeLabel = New System.Windows.Forms.Label()
        TW_textLabel = New System.Windows.Forms.Label()
        TW_countLabel = New System.Windows.Forms.Label()
        TW_viaLabel = New System.Windows.Forms.Label()
        TW_relatedLabel = New System.Windows.Forms.Label()
        FB_WidthLabel = New System.Windows.Forms.Label()
        FB_FontLabel = New System.Windows.Forms.Label()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SocialNetworkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SocialNetworkBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SocialNetworkBindingNavigator.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FB_LayoutStyleLabel
        '
        FB_LayoutStyleLabel.AccessibleDescription = Nothing
        FB_LayoutStyleLabel.AccessibleName = Nothing
        resources.ApplyResources(FB_LayoutStyleLabel, "FB_LayoutStyleLabel")
        FB_LayoutStyleLabel.Font = Nothing
        FB_LayoutStyleLabel.Name = "FB_LayoutStyleLabel"
        '
        'FB_VerbDisplayLabel
        '
        FB_VerbDisplayLabel.AccessibleDescription = Nothing
        FB_VerbDisplayLabel.AccessibleName = Nothing
        resources.ApplyResources(FB_VerbDisplayLabel, "FB_VerbDisplayLabel")
        FB_VerbDisplayLabel.Font = Nothing
        FB_VerbDisplayLabel.Name = "FB_VerbDisplayLabel"
        '
        'FB_ColorSchemeLabel
        '
        FB_ColorSchemeLabel.AccessibleDescription = Nothing
        FB_ColorSchemeLabel.AccessibleName = Nothing
        resources.ApplyResources(FB_ColorSchemeLabel, "FB_ColorSchemeLabel")
        FB_ColorSchemeLabel.Font = Nothing
        FB_ColorSchemeLabel.Name = "FB_ColorSchemeLabel"
        '
        'TW_textLabel
        '
        TW_textLabel.AccessibleDescription = Nothing
        TW_textLabel.AccessibleName = Nothing
        resources.ApplyResources(TW_textLabel, "TW_textLabel")
        TW_textLabel.Font = Nothing
        TW_textLabel.Name = "TW_textLabel"
        '
        'TW_countLabel
        '
        TW_countLabel.AccessibleDescription = Nothing
        TW_countLabel.AccessibleName = Nothing
        resources.ApplyResources(TW_countLabel, "TW_countLabel")
        TW_countLabel.Font = Nothing
        TW_countLabel.Name = "TW_countLabel"
        '
        'TW_viaLabel
        '
        TW_viaLabel.AccessibleDescription = Nothing
        TW_viaLabel.AccessibleName = Nothing
        resources.ApplyResources(TW_viaLabel, "TW_viaLabel")
        TW_viaLabel.Font = Nothing
        TW_viaLabel.Name = "TW_viaLabel"
        '
        'TW_relatedLabel
        '
        TW_relatedLabel.AccessibleDescription = Nothing
        TW_relatedLabel.AccessibleName = Nothing
        resources.ApplyResources(TW_relatedLabel, "TW_relatedLabel")
        TW_relatedLabel.Font = Nothing
        TW_relatedLabel.Name = "TW_relatedLabel"
        '
        'FB_WidthLabel
        '
        FB_WidthLabel.AccessibleDescription = Nothing
        FB_WidthLabel.AccessibleName = Nothing
        resources.ApplyResources(FB_WidthLabel, "FB_WidthLabel")
        FB_WidthLabel.Font = Nothing
        FB_WidthLabel.Name = "FB_WidthLabel"
        '
        'FB_FontLabel
        '
        FB_FontLabel.AccessibleDescription = Nothing
        FB_FontLabel.AccessibleName = Nothing
        resources.ApplyResources(FB_FontLabel, "FB_FontLabel")
        FB_FontLabel.Font = Nothing
        FB_FontLabel.Name = "FB_FontLabel"
        '
        'DemoStore6DataSet
        '
        Me.DemoStore6DataSet.DataSetName = "DemoStore6DataSet"
        Me.DemoStore6DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.ProductsTableAdapter = Nothing
        Me.TableAdapterManager.RelatedTableAdapter = Nothing
        Me.TableAdapterManager.ShippingTableAdapter = Nothing
        Me.TableAdapterManager.SocialNetworkTableAdapter = Me.SocialNetworkTableAdapter
        Me.TableAdapterManager.UpdateOrder = VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SocialNetworkBindingNavigator
        '
        Me.SocialNetworkBindingNavigator.AccessibleDescription = Nothing
        Me.SocialNetworkBindingNavigator.AccessibleName = Nothing
        Me.SocialNetworkBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        resources.ApplyResources(Me.SocialNetworkBindingNavigator, "SocialNetworkBindingNavigator")
        Me.SocialNetworkBindingNavigator.BackgroundImage = Nothing
        Me.SocialNetworkBindingNavigator.BindingSource = Me.SocialNetworkBindingSource
        Me.SocialNetworkBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SocialNetworkBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.SocialNetworkBindingNavigator.Font = Nothing
        Me.SocialNetworkBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.SocialNetworkBindingNavigatorSaveItem})
        Me.SocialNetworkBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SocialNetworkBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SocialNetworkBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SocialNetworkBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SocialNetworkBindingNavigator.Name = "SocialNetworkBindingNavigator"
        Me.SocialNetworkBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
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
        'SocialNetworkBindingNavigatorSaveItem
        '
        Me.SocialNetworkBindingNavigatorSaveItem.AccessibleDescription = Nothing
        Me.SocialNetworkBindingNavigatorSaveItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SocialNetworkBindingNavigatorSaveItem, "SocialNetworkBindingNavigatorSaveItem")
        Me.SocialNetworkBindingNavigatorSaveItem.BackgroundImage = Nothing
        Me.SocialNetworkBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SocialNetworkBindingNavigatorSaveItem.Name = "SocialNetworkBindingNavigatorSaveItem"
        '
        'FB_EnableCheckBox
        '
        Me.FB_EnableCheckBox.AccessibleDescription = Nothing
        Me.FB_EnableCheckBox.AccessibleName = Nothing
        resources.ApplyResources(Me.FB_EnableCheckBox, "FB_EnableCheckBox")
        Me.FB_EnableCheckBox.BackgroundImage = Nothing
        Me.FB_EnableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SocialNetworkBindingSource, "FB_Enable", True))
        Me.FB_EnableCheckBox.Font = Nothing
        Me.FB_EnableCheckBox.Name = "FB_EnableCheckBox"
        Me.FB_EnableCheckBox.UseVisualStyleBackColor = True
        '
        'Save
        '
        Me.Save.AccessibleDescription = Nothing
        Me.Save.AccessibleName = Nothing
        resources.ApplyResources(Me.Save, "Save")
        Me.Save.BackgroundImage = Nothing
        Me.Save.Font = Nothing
        Me.Save.Name = "Save"
        Me.Save.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.AccessibleDescription = Nothing
        Me.ButtonCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.BackgroundImage = Nothing
        Me.ButtonCancel.Font = Nothing
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = Nothing
        Me.TabControl1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.BackgroundImage = Nothing
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = Nothing
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = Nothing
        Me.TabPage1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.BackgroundImage = Nothing
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.FB_EnableCheckBox)
        Me.TabPage1.Font = Nothing
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = Nothing
        Me.GroupBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.BackgroundImage = Nothing
        Me.GroupBox2.Controls.Add(Me.FB_WidthTextBox)
        Me.GroupBox2.Controls.Add(Me.FB_ColorSchemeTextBox)
        Me.GroupBox2.Controls.Add(Me.FB_VerbDisplayTextBox)
        Me.GroupBox2.Controls.Add(Me.FB_LayoutStyleTextBox)
        Me.GroupBox2.Controls.Add(Me.FB_FontTextBox)
        Me.GroupBox2.Controls.Add(FB_FontLabel)
        Me.GroupBox2.Controls.Add(FB_ColorSchemeLabel)
        Me.GroupBox2.Controls.Add(Me.FB_ShowFacesCheckBox)
        Me.GroupBox2.Controls.Add(FB_VerbDisplayLabel)
        Me.GroupBox2.Controls.Add(FB_WidthLabel)
        Me.GroupBox2.Controls.Add(FB_LayoutStyleLabel)
        Me.GroupBox2.Font = Nothing
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'FB_WidthTextBox
        '
        Me.FB_WidthTextBox.AccessibleDescription = Nothing
        Me.FB_WidthTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.FB_WidthTextBox, "FB_WidthTextBox")
        Me.FB_WidthTextBox.BackgroundImage = Nothing
        Me.FB_WidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SocialNetworkBindingSource, "FB_Width", True))
        Me.FB_WidthTextBox.Font = Nothing
        Me.FB_WidthTextBox.Name = "FB_WidthTextBox"
        '
        'FB_ColorSchemeTextBox
        '
        Me.FB_ColorSchemeTextBox.AccessibleDescription = Nothing
        Me.FB_ColorSchemeTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.FB_ColorSchemeTextBox, "FB_ColorSchemeTextBox")
        Me.FB_ColorSchemeTextBox.BackgroundImage = Nothing
        Me.FB_ColorSchemeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SocialNetworkBindingSource, "FB_ColorScheme", True))
        Me.FB_ColorSchemeTextBox.Font = Nothing
        Me.FB_ColorSchemeTextBox.FormattingEnabled = True
        Me.FB_ColorSchemeTextBox.Items.AddRange(New Object() {resources.GetString("FB_ColorSchemeTextBox.Items"), resources.GetString("FB_ColorSchemeTextBox.Items1")})
        Me.FB_ColorSchemeTextBox.Name = "FB_ColorSchemeTextBox"
        '
        'FB_VerbDisplayTextBox
        '
        Me.FB_VerbDisplayTextBox.AccessibleDescription = Nothing
        Me.FB_VerbDisplayTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.FB_VerbDisplayTextBox, "FB_VerbDisplayTextBox")
        Me.FB_VerbDisplayTextBox.BackgroundImage = Nothing
        Me.FB_VerbDisplayTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SocialNetworkBindingSource, "FB_VerbDisplay", True))
        Me.FB_VerbDisplayTextBox.Font = Nothing
        Me.FB_VerbDisplayTextBox.FormattingEnabled = True
        Me.FB_VerbDisplayTextBox.Items.AddRange(New Object() {resources.GetString("FB_VerbDisplayTextBox.Items"), resources.GetString("FB_VerbDisplayTextBox.Items1")})
        Me.FB_VerbDisplayTextBox.Name = "FB_VerbDisplayTextBox"
        '
        'FB_LayoutStyleTextBox
        '
        Me.FB_LayoutStyleTextBox.AccessibleDescription = Nothing
        Me.FB_LayoutStyleTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.FB_LayoutStyleTextBox, "FB_LayoutStyleTextBox")
        Me.FB_LayoutStyleTextBox.BackgroundImage = Nothing
        Me.FB_LayoutStyleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SocialNetworkBindingSource, "FB_LayoutStyle", True))
        Me.FB_LayoutStyleTextBox.Font = Nothing
        Me.FB_LayoutStyleTextBox.FormattingEnabled = True
        Me.FB_LayoutStyleTextBox.Items.AddRange(New Object() {resources.GetString("FB_LayoutStyleTextBox.Items"), resources.GetString("FB_LayoutStyleTextBox.Items1"), resources.GetString("FB_LayoutStyleTextBox.Items2")})
        Me.FB_LayoutStyleTextBox.Name = "FB_LayoutStyleTextBox"
        '
        'FB_FontTextBox
        '
        Me.FB_FontTextBox.AccessibleDescription = Nothing
        Me.FB_FontTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.FB_FontTextBox, "FB_FontTextBox")
        Me.FB_FontTextBox.BackgroundImage = Nothing
        Me.FB_FontTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SocialNetworkBindingSource, "FB_Font", True))
        Me.FB_FontTextBox.Font = Nothing
        Me.FB_FontTextBox.FormattingEnabled = True
        Me.FB_FontTextBox.Items.AddRange(New Object() {resources.GetString("FB_FontTextBox.Items"), resources.GetString("FB_FontTextBox.Items1"), resources.GetString("FB_FontTextBox.Items2"), resources.GetString("FB_FontTextBox.Items3"), resources.GetString("FB_FontTextBox.Items4"), resources.GetString("FB_FontTextBox.Items5")})
        Me.FB_FontTextBox.Name = "FB_FontTextBox"
        '
        'FB_ShowFacesCheckBox
        '
        Me.FB_ShowFacesCheckBox.AccessibleDescription = Nothing
        Me.FB_ShowFacesCheckBox.AccessibleName = Nothing
        resources.ApplyResources(Me.FB_ShowFacesCheckBox, "FB_ShowFacesCheckBox")
        Me.FB_ShowFacesCheckBox.BackgroundImage = Nothing
        Me.FB_ShowFacesCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SocialNetworkBindingSource, "FB_ShowFaces", True))
        Me.FB_ShowFacesCheckBox.Font = Nothing
        Me.FB_ShowFacesCheckBox.Name = "FB_ShowFacesCheckBox"
        Me.FB_ShowFacesCheckBox.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = Nothing
        Me.TabPage2.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.BackgroundImage = Nothing
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.TW_EnableCheckBox)
        Me.TabPage2.Font = Nothing
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = Nothing
        Me.Panel1.AccessibleName = Nothing
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BackgroundImage = Nothing
        Me.Panel1.Controls.Add(Me.TW_countTextBox)
        Me.Panel1.Controls.Add(TW_countLabel)
        Me.Panel1.Controls.Add(TW_textLabel)
        Me.Panel1.Controls.Add(Me.TW_textTextBox)
        Me.Panel1.Font = Nothing
        Me.Panel1.Name = "Panel1"
        '
        'TW_countTextBox
        '
        Me.TW_countTextBox.AccessibleDescription = Nothing
        Me.TW_countTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.TW_countTextBox, "TW_countTextBox")
        Me.TW_countTextBox.BackgroundImage = Nothing
        Me.TW_countTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SocialNetworkBindingSource, "TW_count", True))
        Me.TW_countTextBox.Font = Nothing
        Me.TW_countTextBox.FormattingEnabled = True
        Me.TW_countTextBox.Items.AddRange(New Object() {resources.GetString("TW_countTextBox.Items"), resources.GetString("TW_countTextBox.Items1"), resources.GetString("TW_countTextBox.Items2")})
        Me.TW_countTextBox.Name = "TW_countTextBox"
        '
        'TW_textTextBox
        '
        Me.TW_textTextBox.AccessibleDescription = Nothing
        Me.TW_textTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.TW_textTextBox, "TW_textTextBox")
        Me.TW_textTextBox.BackgroundImage = Nothing
        Me.TW_textTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SocialNetworkBindingSource, "TW_text", True))
        Me.TW_textTextBox.Font = Nothing
        Me.TW_textTextBox.Name = "TW_textTextBox"
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.TW_relatedTextBox)
        Me.GroupBox1.Controls.Add(TW_relatedLabel)
        Me.GroupBox1.Controls.Add(Me.TW_viaTextBox)
        Me.GroupBox1.Controls.Add(TW_viaLabel)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'TW_relatedTextBox
        '
        Me.TW_relatedTextBox.AccessibleDescription = Nothing
        Me.TW_relatedTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.TW_relatedTextBox, "TW_relatedTextBox")
        Me.TW_relatedTextBox.BackgroundImage = Nothing
        Me.TW_relatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SocialNetworkBindingSource, "TW_related", True))
        Me.TW_relatedTextBox.Font = Nothing
        Me.TW_relatedTextBox.Name = "TW_relatedTextBox"
        '
        'TW_viaTextBox
        '
        Me.TW_viaTextBox.AccessibleDescription = Nothing
        Me.TW_viaTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.TW_viaTextBox, "TW_viaTextBox")
        Me.TW_viaTextBox.BackgroundImage = Nothing
        Me.TW_viaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SocialNetworkBindingSource, "TW_via", True))
        Me.TW_viaTextBox.Font = Nothing
        Me.TW_viaTextBox.Name = "TW_viaTextBox"
        '
        'TW_EnableCheckBox
        '
        Me.TW_EnableCheckBox.AccessibleDescription = Nothing
        Me.TW_EnableCheckBox.AccessibleName = Nothing
        resources.ApplyResources(Me.TW_EnableCheckBox, "TW_EnableCheckBox")
        Me.TW_EnableCheckBox.BackgroundImage = Nothing
        Me.TW_EnableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SocialNetworkBindingSource, "TW_Enable", True))
        Me.TW_EnableCheckBox.Font = Nothing
        Me.TW_EnableCheckBox.Name = "TW_EnableCheckBox"
        Me.TW_EnableCheckBox.UseVisualStyleBackColor = True
        '
        'SocialNetwork
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.SocialNetworkBindingNavigator)
        Me.Font = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SocialNetwork"
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SocialNetworkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SocialNetworkBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SocialNetworkBindingNavigator.ResumeLayout(False)
        Me.SocialNetworkBindingNavigator.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DemoStore6DataSet As VALVOFEN.DemoStore6DataSet
    Friend WithEvents SocialNetworkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SocialNetworkTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.SocialNetworkTableAdapter
    Friend WithEvents TableAdapterManager As VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
    Friend WithEvents SocialNetworkBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents SocialNetworkBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents FB_EnableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TW_EnableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TW_textTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TW_viaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TW_relatedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FB_ShowFacesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FB_WidthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FB_FontTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents FB_ColorSchemeTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents FB_VerbDisplayTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents FB_LayoutStyleTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents TW_countTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
