<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Category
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
        Me.components = New System.ComponentModel.Container
        Dim CategoryLabel As System.Windows.Forms.Label
        Dim DiscountGroupLabel As System.Windows.Forms.Label
        Dim CouponGroupLabel As System.Windows.Forms.Label
        Dim ImageLabel As System.Windows.Forms.Label
        Dim LImageLabel As System.Windows.Forms.Label
        Dim ChPriceLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Category))
        Me.CategoryBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.CategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DemoStore6DataSet = New VALVOFEN.DemoStore6DataSet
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
        Me.CategoryBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.CatCtrlTextBox = New System.Windows.Forms.TextBox
        Me.CategoryTextBox = New System.Windows.Forms.TextBox
        Me.ChPriceTextBox = New System.Windows.Forms.TextBox
        Me.ImageTextBox = New System.Windows.Forms.TextBox
        Me.LImageTextBox = New System.Windows.Forms.TextBox
        Me.ButtonDescription = New System.Windows.Forms.Button
        Me.txtRedo = New System.Windows.Forms.TextBox
        Me.txtUndo = New System.Windows.Forms.TextBox
        Me.CouponGroupTextBox = New System.Windows.Forms.ComboBox
        Me.DiscountGroupTextBox = New System.Windows.Forms.ComboBox
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.DescMainTextBox = New System.Windows.Forms.TextBox
        Me.DisplayModeTextBox = New System.Windows.Forms.ComboBox
        Me.ChTypeTextBox = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.BorderColorTextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ButtonGetBorderColors = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.BgColorTextBox = New System.Windows.Forms.TextBox
        Me.FlashBgColorLabel = New System.Windows.Forms.Label
        Me.ButtonGetColors = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CatPathTextBox = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TextBoxNew = New System.Windows.Forms.TextBox
        Me.HTMLCheckBox = New System.Windows.Forms.CheckBox
        Me.PositionTextBox = New System.Windows.Forms.TextBox
        Me.TreeIDTextBox = New System.Windows.Forms.TextBox
        Me.ButtonNew = New System.Windows.Forms.Button
        Me.ButtonNext = New System.Windows.Forms.Button
        Me.ButtonPrevious = New System.Windows.Forms.Button
        Me.ButtonDelete = New System.Windows.Forms.Button
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.CategoryTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.CategoryTableAdapter
        Me.TableAdapterManager = New VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonGetImageB = New System.Windows.Forms.Button
        Me.ButtonGetImageS = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LayoutTextBox = New System.Windows.Forms.ComboBox
        Me.LayoutLabel = New System.Windows.Forms.Label
        CategoryLabel = New System.Windows.Forms.Label
        DiscountGroupLabel = New System.Windows.Forms.Label
        CouponGroupLabel = New System.Windows.Forms.Label
        ImageLabel = New System.Windows.Forms.Label
        LImageLabel = New System.Windows.Forms.Label
        ChPriceLabel = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        CType(Me.CategoryBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CategoryBindingNavigator.SuspendLayout()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'CategoryLabel
        '
        CategoryLabel.AccessibleDescription = Nothing
        CategoryLabel.AccessibleName = Nothing
        resources.ApplyResources(CategoryLabel, "CategoryLabel")
        CategoryLabel.Font = Nothing
        CategoryLabel.Name = "CategoryLabel"
        '
        'DiscountGroupLabel
        '
        DiscountGroupLabel.AccessibleDescription = Nothing
        DiscountGroupLabel.AccessibleName = Nothing
        resources.ApplyResources(DiscountGroupLabel, "DiscountGroupLabel")
        DiscountGroupLabel.Font = Nothing
        DiscountGroupLabel.Name = "DiscountGroupLabel"
        '
        'CouponGroupLabel
        '
        CouponGroupLabel.AccessibleDescription = Nothing
        CouponGroupLabel.AccessibleName = Nothing
        resources.ApplyResources(CouponGroupLabel, "CouponGroupLabel")
        CouponGroupLabel.Font = Nothing
        CouponGroupLabel.Name = "CouponGroupLabel"
        '
        'ImageLabel
        '
        ImageLabel.AccessibleDescription = Nothing
        ImageLabel.AccessibleName = Nothing
        resources.ApplyResources(ImageLabel, "ImageLabel")
        ImageLabel.Font = Nothing
        ImageLabel.Name = "ImageLabel"
        '
        'LImageLabel
        '
        LImageLabel.AccessibleDescription = Nothing
        LImageLabel.AccessibleName = Nothing
        resources.ApplyResources(LImageLabel, "LImageLabel")
        LImageLabel.Font = Nothing
        LImageLabel.Name = "LImageLabel"
        '
        'ChPriceLabel
        '
        ChPriceLabel.AccessibleDescription = Nothing
        ChPriceLabel.AccessibleName = Nothing
        resources.ApplyResources(ChPriceLabel, "ChPriceLabel")
        ChPriceLabel.Font = Nothing
        ChPriceLabel.Name = "ChPriceLabel"
        '
        'Label3
        '
        Label3.AccessibleDescription = Nothing
        Label3.AccessibleName = Nothing
        resources.ApplyResources(Label3, "Label3")
        Label3.Font = Nothing
        Label3.Name = "Label3"
        '
        'CategoryBindingNavigator
        '
        Me.CategoryBindingNavigator.AccessibleDescription = Nothing
        Me.CategoryBindingNavigator.AccessibleName = Nothing
        Me.CategoryBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        resources.ApplyResources(Me.CategoryBindingNavigator, "CategoryBindingNavigator")
        Me.CategoryBindingNavigator.BackgroundImage = Nothing
        Me.CategoryBindingNavigator.BindingSource = Me.CategoryBindingSource
        Me.CategoryBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CategoryBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CategoryBindingNavigator.Font = Nothing
        Me.CategoryBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CategoryBindingNavigatorSaveItem})
        Me.CategoryBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CategoryBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CategoryBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CategoryBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CategoryBindingNavigator.Name = "CategoryBindingNavigator"
        Me.CategoryBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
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
        'CategoryBindingSource
        '
        Me.CategoryBindingSource.DataMember = "Category"
        Me.CategoryBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'DemoStore6DataSet
        '
        Me.DemoStore6DataSet.DataSetName = "DemoStore6DataSet"
        Me.DemoStore6DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'CategoryBindingNavigatorSaveItem
        '
        Me.CategoryBindingNavigatorSaveItem.AccessibleDescription = Nothing
        Me.CategoryBindingNavigatorSaveItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CategoryBindingNavigatorSaveItem, "CategoryBindingNavigatorSaveItem")
        Me.CategoryBindingNavigatorSaveItem.BackgroundImage = Nothing
        Me.CategoryBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CategoryBindingNavigatorSaveItem.Name = "CategoryBindingNavigatorSaveItem"
        '
        'CatCtrlTextBox
        '
        Me.CatCtrlTextBox.AccessibleDescription = Nothing
        Me.CatCtrlTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.CatCtrlTextBox, "CatCtrlTextBox")
        Me.CatCtrlTextBox.BackgroundImage = Nothing
        Me.CatCtrlTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryBindingSource, "CatCtrl", True))
        Me.CatCtrlTextBox.Font = Nothing
        Me.CatCtrlTextBox.Name = "CatCtrlTextBox"
        '
        'CategoryTextBox
        '
        Me.CategoryTextBox.AccessibleDescription = Nothing
        Me.CategoryTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.CategoryTextBox, "CategoryTextBox")
        Me.CategoryTextBox.BackgroundImage = Nothing
        Me.CategoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryBindingSource, "Category", True))
        Me.CategoryTextBox.Font = Nothing
        Me.CategoryTextBox.Name = "CategoryTextBox"
        '
        'ChPriceTextBox
        '
        Me.ChPriceTextBox.AccessibleDescription = Nothing
        Me.ChPriceTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.ChPriceTextBox, "ChPriceTextBox")
        Me.ChPriceTextBox.BackgroundImage = Nothing
        Me.ChPriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryBindingSource, "ChPrice", True))
        Me.ChPriceTextBox.Font = Nothing
        Me.ChPriceTextBox.Name = "ChPriceTextBox"
        '
        'ImageTextBox
        '
        Me.ImageTextBox.AccessibleDescription = Nothing
        Me.ImageTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.ImageTextBox, "ImageTextBox")
        Me.ImageTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.ImageTextBox.BackgroundImage = Nothing
        Me.ImageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryBindingSource, "Image", True))
        Me.ImageTextBox.Font = Nothing
        Me.ImageTextBox.Name = "ImageTextBox"
        Me.ImageTextBox.ReadOnly = True
        '
        'LImageTextBox
        '
        Me.LImageTextBox.AccessibleDescription = Nothing
        Me.LImageTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.LImageTextBox, "LImageTextBox")
        Me.LImageTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.LImageTextBox.BackgroundImage = Nothing
        Me.LImageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryBindingSource, "LImage", True))
        Me.LImageTextBox.Font = Nothing
        Me.LImageTextBox.Name = "LImageTextBox"
        Me.LImageTextBox.ReadOnly = True
        '
        'ButtonDescription
        '
        Me.ButtonDescription.AccessibleDescription = Nothing
        Me.ButtonDescription.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDescription, "ButtonDescription")
        Me.ButtonDescription.BackgroundImage = Nothing
        Me.ButtonDescription.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonDescription.Font = Nothing
        Me.ButtonDescription.Name = "ButtonDescription"
        '
        'txtRedo
        '
        Me.txtRedo.AccessibleDescription = Nothing
        Me.txtRedo.AccessibleName = Nothing
        resources.ApplyResources(Me.txtRedo, "txtRedo")
        Me.txtRedo.BackgroundImage = Nothing
        Me.txtRedo.Font = Nothing
        Me.txtRedo.Name = "txtRedo"
        Me.txtRedo.ReadOnly = True
        '
        'txtUndo
        '
        Me.txtUndo.AccessibleDescription = Nothing
        Me.txtUndo.AccessibleName = Nothing
        resources.ApplyResources(Me.txtUndo, "txtUndo")
        Me.txtUndo.BackgroundImage = Nothing
        Me.txtUndo.Font = Nothing
        Me.txtUndo.Name = "txtUndo"
        Me.txtUndo.ReadOnly = True
        '
        'CouponGroupTextBox
        '
        Me.CouponGroupTextBox.AccessibleDescription = Nothing
        Me.CouponGroupTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.CouponGroupTextBox, "CouponGroupTextBox")
        Me.CouponGroupTextBox.BackgroundImage = Nothing
        Me.CouponGroupTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryBindingSource, "CouponGroup", True))
        Me.CouponGroupTextBox.Font = Nothing
        Me.CouponGroupTextBox.FormattingEnabled = True
        Me.CouponGroupTextBox.Name = "CouponGroupTextBox"
        '
        'DiscountGroupTextBox
        '
        Me.DiscountGroupTextBox.AccessibleDescription = Nothing
        Me.DiscountGroupTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.DiscountGroupTextBox, "DiscountGroupTextBox")
        Me.DiscountGroupTextBox.BackgroundImage = Nothing
        Me.DiscountGroupTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryBindingSource, "DiscountGroup", True))
        Me.DiscountGroupTextBox.Font = Nothing
        Me.DiscountGroupTextBox.FormattingEnabled = True
        Me.DiscountGroupTextBox.Name = "DiscountGroupTextBox"
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.AccessibleDescription = Nothing
        Me.DescriptionTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.DescriptionTextBox, "DescriptionTextBox")
        Me.DescriptionTextBox.BackgroundImage = Nothing
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryBindingSource, "Description", True))
        Me.DescriptionTextBox.Font = Nothing
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        '
        'DescMainTextBox
        '
        Me.DescMainTextBox.AccessibleDescription = Nothing
        Me.DescMainTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.DescMainTextBox, "DescMainTextBox")
        Me.DescMainTextBox.BackgroundImage = Nothing
        Me.DescMainTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryBindingSource, "DescMain", True))
        Me.DescMainTextBox.Font = Nothing
        Me.DescMainTextBox.Name = "DescMainTextBox"
        '
        'DisplayModeTextBox
        '
        Me.DisplayModeTextBox.AccessibleDescription = Nothing
        Me.DisplayModeTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.DisplayModeTextBox, "DisplayModeTextBox")
        Me.DisplayModeTextBox.BackgroundImage = Nothing
        Me.DisplayModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryBindingSource, "DisplayMode", True))
        Me.DisplayModeTextBox.Font = Nothing
        Me.DisplayModeTextBox.FormattingEnabled = True
        Me.DisplayModeTextBox.Items.AddRange(New Object() {resources.GetString("DisplayModeTextBox.Items"), resources.GetString("DisplayModeTextBox.Items1"), resources.GetString("DisplayModeTextBox.Items2"), resources.GetString("DisplayModeTextBox.Items3"), resources.GetString("DisplayModeTextBox.Items4"), resources.GetString("DisplayModeTextBox.Items5")})
        Me.DisplayModeTextBox.Name = "DisplayModeTextBox"
        '
        'ChTypeTextBox
        '
        Me.ChTypeTextBox.AccessibleDescription = Nothing
        Me.ChTypeTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.ChTypeTextBox, "ChTypeTextBox")
        Me.ChTypeTextBox.BackgroundImage = Nothing
        Me.ChTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryBindingSource, "ChType", True))
        Me.ChTypeTextBox.Font = Nothing
        Me.ChTypeTextBox.FormattingEnabled = True
        Me.ChTypeTextBox.Items.AddRange(New Object() {resources.GetString("ChTypeTextBox.Items"), resources.GetString("ChTypeTextBox.Items1")})
        Me.ChTypeTextBox.Name = "ChTypeTextBox"
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.ChTypeTextBox)
        Me.GroupBox1.Controls.Add(Me.ChPriceTextBox)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(ChPriceLabel)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = Nothing
        Me.GroupBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.BackgroundImage = Nothing
        Me.GroupBox3.Controls.Add(Me.BorderColorTextBox)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.ButtonGetBorderColors)
        Me.GroupBox3.Controls.Add(Me.BgColorTextBox)
        Me.GroupBox3.Controls.Add(Me.FlashBgColorLabel)
        Me.GroupBox3.Controls.Add(Me.ButtonGetColors)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox3.Controls.Add(Me.DisplayModeTextBox)
        Me.GroupBox3.Font = Nothing
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'BorderColorTextBox
        '
        Me.BorderColorTextBox.AccessibleDescription = Nothing
        Me.BorderColorTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.BorderColorTextBox, "BorderColorTextBox")
        Me.BorderColorTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.BorderColorTextBox.BackgroundImage = Nothing
        Me.BorderColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryBindingSource, "BorderColor", True))
        Me.BorderColorTextBox.Font = Nothing
        Me.BorderColorTextBox.Name = "BorderColorTextBox"
        Me.BorderColorTextBox.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Font = Nothing
        Me.Label2.Name = "Label2"
        '
        'ButtonGetBorderColors
        '
        Me.ButtonGetBorderColors.AccessibleDescription = Nothing
        Me.ButtonGetBorderColors.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonGetBorderColors, "ButtonGetBorderColors")
        Me.ButtonGetBorderColors.BackColor = System.Drawing.Color.White
        Me.ButtonGetBorderColors.BackgroundImage = Nothing
        Me.ButtonGetBorderColors.Font = Nothing
        Me.ButtonGetBorderColors.ImageList = Me.ImageList1
        Me.ButtonGetBorderColors.Name = "ButtonGetBorderColors"
        Me.ButtonGetBorderColors.UseVisualStyleBackColor = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "ChooseColor.bmp")
        '
        'BgColorTextBox
        '
        Me.BgColorTextBox.AccessibleDescription = Nothing
        Me.BgColorTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.BgColorTextBox, "BgColorTextBox")
        Me.BgColorTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.BgColorTextBox.BackgroundImage = Nothing
        Me.BgColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryBindingSource, "BgColor", True))
        Me.BgColorTextBox.Font = Nothing
        Me.BgColorTextBox.Name = "BgColorTextBox"
        Me.BgColorTextBox.ReadOnly = True
        '
        'FlashBgColorLabel
        '
        Me.FlashBgColorLabel.AccessibleDescription = Nothing
        Me.FlashBgColorLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.FlashBgColorLabel, "FlashBgColorLabel")
        Me.FlashBgColorLabel.Font = Nothing
        Me.FlashBgColorLabel.Name = "FlashBgColorLabel"
        '
        'ButtonGetColors
        '
        Me.ButtonGetColors.AccessibleDescription = Nothing
        Me.ButtonGetColors.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonGetColors, "ButtonGetColors")
        Me.ButtonGetColors.BackColor = System.Drawing.Color.White
        Me.ButtonGetColors.BackgroundImage = Nothing
        Me.ButtonGetColors.Font = Nothing
        Me.ButtonGetColors.ImageList = Me.ImageList1
        Me.ButtonGetColors.Name = "ButtonGetColors"
        Me.ButtonGetColors.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.AccessibleDescription = Nothing
        Me.NumericUpDown1.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CategoryBindingSource, "BorderSize", True))
        Me.NumericUpDown1.Font = Nothing
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'GroupBox4
        '
        Me.GroupBox4.AccessibleDescription = Nothing
        Me.GroupBox4.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.BackgroundImage = Nothing
        Me.GroupBox4.Controls.Add(Me.CatPathTextBox)
        Me.GroupBox4.Controls.Add(Me.PictureBox1)
        Me.GroupBox4.Controls.Add(Me.TextBoxNew)
        Me.GroupBox4.Controls.Add(Me.HTMLCheckBox)
        Me.GroupBox4.Controls.Add(Me.PositionTextBox)
        Me.GroupBox4.Controls.Add(Me.TreeIDTextBox)
        Me.GroupBox4.Controls.Add(Me.DescriptionTextBox)
        Me.GroupBox4.Controls.Add(Me.DescMainTextBox)
        Me.GroupBox4.Controls.Add(Me.CatCtrlTextBox)
        Me.GroupBox4.Font = Nothing
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'CatPathTextBox
        '
        Me.CatPathTextBox.AccessibleDescription = Nothing
        Me.CatPathTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.CatPathTextBox, "CatPathTextBox")
        Me.CatPathTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.CatPathTextBox.BackgroundImage = Nothing
        Me.CatPathTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CatPathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryBindingSource, "CatPath", True))
        Me.CatPathTextBox.Font = Nothing
        Me.CatPathTextBox.Name = "CatPathTextBox"
        Me.CatPathTextBox.ReadOnly = True
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = Nothing
        Me.PictureBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImage = Nothing
        Me.PictureBox1.Font = Nothing
        Me.PictureBox1.ImageLocation = Nothing
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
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
        'HTMLCheckBox
        '
        Me.HTMLCheckBox.AccessibleDescription = Nothing
        Me.HTMLCheckBox.AccessibleName = Nothing
        resources.ApplyResources(Me.HTMLCheckBox, "HTMLCheckBox")
        Me.HTMLCheckBox.BackgroundImage = Nothing
        Me.HTMLCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.CategoryBindingSource, "HTML", True))
        Me.HTMLCheckBox.Font = Nothing
        Me.HTMLCheckBox.Name = "HTMLCheckBox"
        Me.HTMLCheckBox.UseVisualStyleBackColor = True
        '
        'PositionTextBox
        '
        Me.PositionTextBox.AccessibleDescription = Nothing
        Me.PositionTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.PositionTextBox, "PositionTextBox")
        Me.PositionTextBox.BackgroundImage = Nothing
        Me.PositionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryBindingSource, "Position", True))
        Me.PositionTextBox.Font = Nothing
        Me.PositionTextBox.Name = "PositionTextBox"
        '
        'TreeIDTextBox
        '
        Me.TreeIDTextBox.AccessibleDescription = Nothing
        Me.TreeIDTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.TreeIDTextBox, "TreeIDTextBox")
        Me.TreeIDTextBox.BackgroundImage = Nothing
        Me.TreeIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryBindingSource, "TreeID", True))
        Me.TreeIDTextBox.Font = Nothing
        Me.TreeIDTextBox.Name = "TreeIDTextBox"
        '
        'ButtonNew
        '
        Me.ButtonNew.AccessibleDescription = Nothing
        Me.ButtonNew.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonNew, "ButtonNew")
        Me.ButtonNew.BackgroundImage = Nothing
        Me.ButtonNew.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonNew.Font = Nothing
        Me.ButtonNew.Name = "ButtonNew"
        '
        'ButtonNext
        '
        Me.ButtonNext.AccessibleDescription = Nothing
        Me.ButtonNext.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonNext, "ButtonNext")
        Me.ButtonNext.BackgroundImage = Nothing
        Me.ButtonNext.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonNext.Font = Nothing
        Me.ButtonNext.Name = "ButtonNext"
        '
        'ButtonPrevious
        '
        Me.ButtonPrevious.AccessibleDescription = Nothing
        Me.ButtonPrevious.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonPrevious, "ButtonPrevious")
        Me.ButtonPrevious.BackgroundImage = Nothing
        Me.ButtonPrevious.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonPrevious.Font = Nothing
        Me.ButtonPrevious.Name = "ButtonPrevious"
        '
        'ButtonDelete
        '
        Me.ButtonDelete.AccessibleDescription = Nothing
        Me.ButtonDelete.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDelete, "ButtonDelete")
        Me.ButtonDelete.BackgroundImage = Nothing
        Me.ButtonDelete.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonDelete.Font = Nothing
        Me.ButtonDelete.Name = "ButtonDelete"
        '
        'ButtonSave
        '
        Me.ButtonSave.AccessibleDescription = Nothing
        Me.ButtonSave.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonSave, "ButtonSave")
        Me.ButtonSave.BackgroundImage = Nothing
        Me.ButtonSave.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonSave.Font = Nothing
        Me.ButtonSave.Name = "ButtonSave"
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
        Me.TableAdapterManager.SocialNetworkTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ButtonCancel
        '
        Me.ButtonCancel.AccessibleDescription = Nothing
        Me.ButtonCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.BackgroundImage = Nothing
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Font = Nothing
        Me.ButtonCancel.Name = "ButtonCancel"
        '
        'ButtonGetImageB
        '
        Me.ButtonGetImageB.AccessibleDescription = Nothing
        Me.ButtonGetImageB.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonGetImageB, "ButtonGetImageB")
        Me.ButtonGetImageB.BackColor = System.Drawing.Color.White
        Me.ButtonGetImageB.BackgroundImage = Nothing
        Me.ButtonGetImageB.Font = Nothing
        Me.ButtonGetImageB.Name = "ButtonGetImageB"
        Me.ButtonGetImageB.UseVisualStyleBackColor = False
        '
        'ButtonGetImageS
        '
        Me.ButtonGetImageS.AccessibleDescription = Nothing
        Me.ButtonGetImageS.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonGetImageS, "ButtonGetImageS")
        Me.ButtonGetImageS.BackColor = System.Drawing.Color.White
        Me.ButtonGetImageS.BackgroundImage = Nothing
        Me.ButtonGetImageS.Font = Nothing
        Me.ButtonGetImageS.Name = "ButtonGetImageS"
        Me.ButtonGetImageS.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.AccessibleDescription = Nothing
        Me.Button3.AccessibleName = Nothing
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.BackgroundImage = Nothing
        Me.Button3.Font = Nothing
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.AccessibleDescription = Nothing
        Me.Button2.AccessibleName = Nothing
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.BackgroundImage = Nothing
        Me.Button2.Font = Nothing
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = Nothing
        Me.GroupBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.BackgroundImage = Nothing
        Me.GroupBox2.Controls.Add(Me.LayoutTextBox)
        Me.GroupBox2.Controls.Add(Me.LayoutLabel)
        Me.GroupBox2.Font = Nothing
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'LayoutTextBox
        '
        Me.LayoutTextBox.AccessibleDescription = Nothing
        Me.LayoutTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.LayoutTextBox, "LayoutTextBox")
        Me.LayoutTextBox.BackgroundImage = Nothing
        Me.LayoutTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryBindingSource, "Layout", True))
        Me.LayoutTextBox.Font = Nothing
        Me.LayoutTextBox.FormattingEnabled = True
        Me.LayoutTextBox.Items.AddRange(New Object() {resources.GetString("LayoutTextBox.Items"), resources.GetString("LayoutTextBox.Items1"), resources.GetString("LayoutTextBox.Items2"), resources.GetString("LayoutTextBox.Items3")})
        Me.LayoutTextBox.Name = "LayoutTextBox"
        '
        'LayoutLabel
        '
        Me.LayoutLabel.AccessibleDescription = Nothing
        Me.LayoutLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.LayoutLabel, "LayoutLabel")
        Me.LayoutLabel.Font = Nothing
        Me.LayoutLabel.Name = "LayoutLabel"
        '
        'Category
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.LImageTextBox)
        Me.Controls.Add(Me.ImageTextBox)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonNew)
        Me.Controls.Add(Me.ButtonNext)
        Me.Controls.Add(Me.ButtonPrevious)
        Me.Controls.Add(Me.ButtonDelete)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CouponGroupTextBox)
        Me.Controls.Add(Me.DiscountGroupTextBox)
        Me.Controls.Add(Me.txtRedo)
        Me.Controls.Add(Me.txtUndo)
        Me.Controls.Add(Me.ButtonGetImageB)
        Me.Controls.Add(Me.ButtonGetImageS)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ButtonDescription)
        Me.Controls.Add(CategoryLabel)
        Me.Controls.Add(Me.CategoryTextBox)
        Me.Controls.Add(DiscountGroupLabel)
        Me.Controls.Add(CouponGroupLabel)
        Me.Controls.Add(ImageLabel)
        Me.Controls.Add(LImageLabel)
        Me.Controls.Add(Me.CategoryBindingNavigator)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Category"
        CType(Me.CategoryBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CategoryBindingNavigator.ResumeLayout(False)
        Me.CategoryBindingNavigator.PerformLayout()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DemoStore6DataSet As VALVOFEN.DemoStore6DataSet
    Friend WithEvents CategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CategoryTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.CategoryTableAdapter
    Friend WithEvents TableAdapterManager As VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
    Friend WithEvents CategoryBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents CategoryBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CatCtrlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CategoryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChPriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LImageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonDescription As System.Windows.Forms.Button
    Friend WithEvents ButtonGetImageB As System.Windows.Forms.Button
    Friend WithEvents ButtonGetImageS As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents txtRedo As System.Windows.Forms.TextBox
    Friend WithEvents txtUndo As System.Windows.Forms.TextBox
    Friend WithEvents CouponGroupTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents DiscountGroupTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescMainTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DisplayModeTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents ChTypeTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TreeIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PositionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HTMLCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonNew As System.Windows.Forms.Button
    Friend WithEvents ButtonNext As System.Windows.Forms.Button
    Friend WithEvents ButtonPrevious As System.Windows.Forms.Button
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents TextBoxNew As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents BgColorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FlashBgColorLabel As System.Windows.Forms.Label
    Friend WithEvents ButtonGetColors As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BorderColorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonGetBorderColors As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LayoutLabel As System.Windows.Forms.Label
    Friend WithEvents LayoutTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents CatPathTextBox As System.Windows.Forms.TextBox
End Class
