<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.MainOptionsList = New System.Windows.Forms.ListBox
        Me.OptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DemoStore6DataSet = New VALVOFEN.DemoStore6DataSet
        Me.CurrentMainID = New System.Windows.Forms.ComboBox
        Me.ButtonEdit = New System.Windows.Forms.Button
        Me.PositionTextBox = New System.Windows.Forms.TextBox
        Me.PriceTextBox1 = New System.Windows.Forms.TextBox
        Me.IDTextBox = New System.Windows.Forms.TextBox
        Me.KeyTextBox = New System.Windows.Forms.TextBox
        Me.OptNameTextBox = New System.Windows.Forms.TextBox
        Me.optColumns = New System.Windows.Forms.RadioButton
        Me.optRows = New System.Windows.Forms.RadioButton
        Me.KeyNameTextBox = New System.Windows.Forms.TextBox
        Me.chkTitle = New System.Windows.Forms.CheckBox
        Me.ButtonDown = New System.Windows.Forms.Button
        Me.ButtonUp = New System.Windows.Forms.Button
        Me.ProductIDTextBox = New System.Windows.Forms.TextBox
        Me.ButtonDelete = New System.Windows.Forms.Button
        Me.ButtonAdd = New System.Windows.Forms.Button
        Me.MainOption = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.SubOptionsList = New System.Windows.Forms.ListBox
        Me.CurrentSubID = New System.Windows.Forms.ComboBox
        Me.ButtonEditS = New System.Windows.Forms.Button
        Me.PriceTextBox = New System.Windows.Forms.TextBox
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.ButtonHelp = New System.Windows.Forms.Button
        Me.ButtonDownS = New System.Windows.Forms.Button
        Me.ButtonUpS = New System.Windows.Forms.Button
        Me.ButtonDeleteS = New System.Windows.Forms.Button
        Me.ButtonAddS = New System.Windows.Forms.Button
        Me.SubOption = New System.Windows.Forms.TextBox
        Me.OptionsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.OptionsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.OptionsTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.OptionsTableAdapter
        Me.TableAdapterManager = New VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.GroupBox1.SuspendLayout()
        CType(Me.OptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.OptionsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.MainOptionsList)
        Me.GroupBox1.Controls.Add(Me.CurrentMainID)
        Me.GroupBox1.Controls.Add(Me.ButtonEdit)
        Me.GroupBox1.Controls.Add(Me.PositionTextBox)
        Me.GroupBox1.Controls.Add(Me.PriceTextBox1)
        Me.GroupBox1.Controls.Add(Me.IDTextBox)
        Me.GroupBox1.Controls.Add(Me.KeyTextBox)
        Me.GroupBox1.Controls.Add(Me.OptNameTextBox)
        Me.GroupBox1.Controls.Add(Me.optColumns)
        Me.GroupBox1.Controls.Add(Me.optRows)
        Me.GroupBox1.Controls.Add(Me.KeyNameTextBox)
        Me.GroupBox1.Controls.Add(Me.chkTitle)
        Me.GroupBox1.Controls.Add(Me.ButtonDown)
        Me.GroupBox1.Controls.Add(Me.ButtonUp)
        Me.GroupBox1.Controls.Add(Me.ProductIDTextBox)
        Me.GroupBox1.Controls.Add(Me.ButtonDelete)
        Me.GroupBox1.Controls.Add(Me.ButtonAdd)
        Me.GroupBox1.Controls.Add(Me.MainOption)
        Me.GroupBox1.Name = "GroupBox1"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox1, CType(resources.GetObject("GroupBox1.ShowHelp"), Boolean))
        Me.GroupBox1.TabStop = False
        '
        'MainOptionsList
        '
        resources.ApplyResources(Me.MainOptionsList, "MainOptionsList")
        Me.MainOptionsList.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OptionsBindingSource, "ProductID", True))
        Me.MainOptionsList.FormattingEnabled = True
        Me.MainOptionsList.Name = "MainOptionsList"
        Me.HelpProvider1.SetShowHelp(Me.MainOptionsList, CType(resources.GetObject("MainOptionsList.ShowHelp"), Boolean))
        '
        'OptionsBindingSource
        '
        Me.OptionsBindingSource.DataMember = "Options"
        Me.OptionsBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'DemoStore6DataSet
        '
        Me.DemoStore6DataSet.DataSetName = "DemoStore6DataSet"
        Me.DemoStore6DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CurrentMainID
        '
        Me.CurrentMainID.FormattingEnabled = True
        resources.ApplyResources(Me.CurrentMainID, "CurrentMainID")
        Me.CurrentMainID.Name = "CurrentMainID"
        Me.HelpProvider1.SetShowHelp(Me.CurrentMainID, CType(resources.GetObject("CurrentMainID.ShowHelp"), Boolean))
        '
        'ButtonEdit
        '
        resources.ApplyResources(Me.ButtonEdit, "ButtonEdit")
        Me.ButtonEdit.Name = "ButtonEdit"
        Me.HelpProvider1.SetShowHelp(Me.ButtonEdit, CType(resources.GetObject("ButtonEdit.ShowHelp"), Boolean))
        Me.ButtonEdit.UseVisualStyleBackColor = True
        '
        'PositionTextBox
        '
        Me.PositionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "Position", True))
        resources.ApplyResources(Me.PositionTextBox, "PositionTextBox")
        Me.PositionTextBox.Name = "PositionTextBox"
        Me.HelpProvider1.SetShowHelp(Me.PositionTextBox, CType(resources.GetObject("PositionTextBox.ShowHelp"), Boolean))
        '
        'PriceTextBox1
        '
        Me.PriceTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "Price", True))
        resources.ApplyResources(Me.PriceTextBox1, "PriceTextBox1")
        Me.PriceTextBox1.Name = "PriceTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.PriceTextBox1, CType(resources.GetObject("PriceTextBox1.ShowHelp"), Boolean))
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "ID", True))
        resources.ApplyResources(Me.IDTextBox, "IDTextBox")
        Me.IDTextBox.Name = "IDTextBox"
        Me.HelpProvider1.SetShowHelp(Me.IDTextBox, CType(resources.GetObject("IDTextBox.ShowHelp"), Boolean))
        '
        'KeyTextBox
        '
        resources.ApplyResources(Me.KeyTextBox, "KeyTextBox")
        Me.KeyTextBox.Name = "KeyTextBox"
        Me.HelpProvider1.SetShowHelp(Me.KeyTextBox, CType(resources.GetObject("KeyTextBox.ShowHelp"), Boolean))
        '
        'OptNameTextBox
        '
        Me.OptNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "OptName", True))
        resources.ApplyResources(Me.OptNameTextBox, "OptNameTextBox")
        Me.OptNameTextBox.Name = "OptNameTextBox"
        Me.HelpProvider1.SetShowHelp(Me.OptNameTextBox, CType(resources.GetObject("OptNameTextBox.ShowHelp"), Boolean))
        '
        'optColumns
        '
        resources.ApplyResources(Me.optColumns, "optColumns")
        Me.optColumns.Name = "optColumns"
        Me.HelpProvider1.SetShowHelp(Me.optColumns, CType(resources.GetObject("optColumns.ShowHelp"), Boolean))
        Me.optColumns.UseVisualStyleBackColor = True
        '
        'optRows
        '
        resources.ApplyResources(Me.optRows, "optRows")
        Me.optRows.Checked = True
        Me.optRows.Name = "optRows"
        Me.HelpProvider1.SetShowHelp(Me.optRows, CType(resources.GetObject("optRows.ShowHelp"), Boolean))
        Me.optRows.TabStop = True
        Me.optRows.UseVisualStyleBackColor = True
        '
        'KeyNameTextBox
        '
        Me.KeyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "KeyName", True))
        resources.ApplyResources(Me.KeyNameTextBox, "KeyNameTextBox")
        Me.KeyNameTextBox.Name = "KeyNameTextBox"
        Me.HelpProvider1.SetShowHelp(Me.KeyNameTextBox, CType(resources.GetObject("KeyNameTextBox.ShowHelp"), Boolean))
        '
        'chkTitle
        '
        resources.ApplyResources(Me.chkTitle, "chkTitle")
        Me.chkTitle.Name = "chkTitle"
        Me.HelpProvider1.SetShowHelp(Me.chkTitle, CType(resources.GetObject("chkTitle.ShowHelp"), Boolean))
        Me.chkTitle.UseVisualStyleBackColor = True
        '
        'ButtonDown
        '
        resources.ApplyResources(Me.ButtonDown, "ButtonDown")
        Me.ButtonDown.Name = "ButtonDown"
        Me.HelpProvider1.SetShowHelp(Me.ButtonDown, CType(resources.GetObject("ButtonDown.ShowHelp"), Boolean))
        Me.ButtonDown.UseVisualStyleBackColor = True
        '
        'ButtonUp
        '
        resources.ApplyResources(Me.ButtonUp, "ButtonUp")
        Me.ButtonUp.Name = "ButtonUp"
        Me.HelpProvider1.SetShowHelp(Me.ButtonUp, CType(resources.GetObject("ButtonUp.ShowHelp"), Boolean))
        Me.ButtonUp.UseVisualStyleBackColor = True
        '
        'ProductIDTextBox
        '
        Me.ProductIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "ProductID", True))
        resources.ApplyResources(Me.ProductIDTextBox, "ProductIDTextBox")
        Me.ProductIDTextBox.Name = "ProductIDTextBox"
        Me.HelpProvider1.SetShowHelp(Me.ProductIDTextBox, CType(resources.GetObject("ProductIDTextBox.ShowHelp"), Boolean))
        '
        'ButtonDelete
        '
        resources.ApplyResources(Me.ButtonDelete, "ButtonDelete")
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.HelpProvider1.SetShowHelp(Me.ButtonDelete, CType(resources.GetObject("ButtonDelete.ShowHelp"), Boolean))
        Me.ButtonDelete.UseVisualStyleBackColor = True
        '
        'ButtonAdd
        '
        resources.ApplyResources(Me.ButtonAdd, "ButtonAdd")
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.HelpProvider1.SetShowHelp(Me.ButtonAdd, CType(resources.GetObject("ButtonAdd.ShowHelp"), Boolean))
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'MainOption
        '
        resources.ApplyResources(Me.MainOption, "MainOption")
        Me.MainOption.Name = "MainOption"
        Me.HelpProvider1.SetShowHelp(Me.MainOption, CType(resources.GetObject("MainOption.ShowHelp"), Boolean))
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.SubOptionsList)
        Me.GroupBox2.Controls.Add(Me.CurrentSubID)
        Me.GroupBox2.Controls.Add(Me.ButtonEditS)
        Me.GroupBox2.Controls.Add(Me.PriceTextBox)
        Me.GroupBox2.Controls.Add(Me.ButtonClose)
        Me.GroupBox2.Controls.Add(Me.ButtonHelp)
        Me.GroupBox2.Controls.Add(Me.ButtonDownS)
        Me.GroupBox2.Controls.Add(Me.ButtonUpS)
        Me.GroupBox2.Controls.Add(Me.ButtonDeleteS)
        Me.GroupBox2.Controls.Add(Me.ButtonAddS)
        Me.GroupBox2.Controls.Add(Me.SubOption)
        Me.GroupBox2.Name = "GroupBox2"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox2, CType(resources.GetObject("GroupBox2.ShowHelp"), Boolean))
        Me.GroupBox2.TabStop = False
        '
        'SubOptionsList
        '
        resources.ApplyResources(Me.SubOptionsList, "SubOptionsList")
        Me.SubOptionsList.FormattingEnabled = True
        Me.SubOptionsList.Name = "SubOptionsList"
        Me.HelpProvider1.SetShowHelp(Me.SubOptionsList, CType(resources.GetObject("SubOptionsList.ShowHelp"), Boolean))
        '
        'CurrentSubID
        '
        Me.CurrentSubID.FormattingEnabled = True
        resources.ApplyResources(Me.CurrentSubID, "CurrentSubID")
        Me.CurrentSubID.Name = "CurrentSubID"
        Me.HelpProvider1.SetShowHelp(Me.CurrentSubID, CType(resources.GetObject("CurrentSubID.ShowHelp"), Boolean))
        '
        'ButtonEditS
        '
        resources.ApplyResources(Me.ButtonEditS, "ButtonEditS")
        Me.ButtonEditS.Name = "ButtonEditS"
        Me.HelpProvider1.SetShowHelp(Me.ButtonEditS, CType(resources.GetObject("ButtonEditS.ShowHelp"), Boolean))
        Me.ButtonEditS.UseVisualStyleBackColor = True
        '
        'PriceTextBox
        '
        resources.ApplyResources(Me.PriceTextBox, "PriceTextBox")
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.HelpProvider1.SetShowHelp(Me.PriceTextBox, CType(resources.GetObject("PriceTextBox.ShowHelp"), Boolean))
        '
        'ButtonClose
        '
        resources.ApplyResources(Me.ButtonClose, "ButtonClose")
        Me.ButtonClose.Name = "ButtonClose"
        Me.HelpProvider1.SetShowHelp(Me.ButtonClose, CType(resources.GetObject("ButtonClose.ShowHelp"), Boolean))
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'ButtonHelp
        '
        resources.ApplyResources(Me.ButtonHelp, "ButtonHelp")
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.HelpProvider1.SetShowHelp(Me.ButtonHelp, CType(resources.GetObject("ButtonHelp.ShowHelp"), Boolean))
        Me.ButtonHelp.UseVisualStyleBackColor = True
        '
        'ButtonDownS
        '
        resources.ApplyResources(Me.ButtonDownS, "ButtonDownS")
        Me.ButtonDownS.Name = "ButtonDownS"
        Me.HelpProvider1.SetShowHelp(Me.ButtonDownS, CType(resources.GetObject("ButtonDownS.ShowHelp"), Boolean))
        Me.ButtonDownS.UseVisualStyleBackColor = True
        '
        'ButtonUpS
        '
        resources.ApplyResources(Me.ButtonUpS, "ButtonUpS")
        Me.ButtonUpS.Name = "ButtonUpS"
        Me.HelpProvider1.SetShowHelp(Me.ButtonUpS, CType(resources.GetObject("ButtonUpS.ShowHelp"), Boolean))
        Me.ButtonUpS.UseVisualStyleBackColor = True
        '
        'ButtonDeleteS
        '
        resources.ApplyResources(Me.ButtonDeleteS, "ButtonDeleteS")
        Me.ButtonDeleteS.Name = "ButtonDeleteS"
        Me.HelpProvider1.SetShowHelp(Me.ButtonDeleteS, CType(resources.GetObject("ButtonDeleteS.ShowHelp"), Boolean))
        Me.ButtonDeleteS.UseVisualStyleBackColor = True
        '
        'ButtonAddS
        '
        resources.ApplyResources(Me.ButtonAddS, "ButtonAddS")
        Me.ButtonAddS.Name = "ButtonAddS"
        Me.HelpProvider1.SetShowHelp(Me.ButtonAddS, CType(resources.GetObject("ButtonAddS.ShowHelp"), Boolean))
        Me.ButtonAddS.UseVisualStyleBackColor = True
        '
        'SubOption
        '
        resources.ApplyResources(Me.SubOption, "SubOption")
        Me.SubOption.Name = "SubOption"
        Me.HelpProvider1.SetShowHelp(Me.SubOption, CType(resources.GetObject("SubOption.ShowHelp"), Boolean))
        '
        'OptionsBindingNavigator
        '
        Me.OptionsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.OptionsBindingNavigator.BindingSource = Me.OptionsBindingSource
        Me.OptionsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.OptionsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.OptionsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.OptionsBindingNavigatorSaveItem})
        resources.ApplyResources(Me.OptionsBindingNavigator, "OptionsBindingNavigator")
        Me.OptionsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.OptionsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.OptionsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.OptionsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.OptionsBindingNavigator.Name = "OptionsBindingNavigator"
        Me.OptionsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.HelpProvider1.SetShowHelp(Me.OptionsBindingNavigator, CType(resources.GetObject("OptionsBindingNavigator.ShowHelp"), Boolean))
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
        'OptionsBindingNavigatorSaveItem
        '
        Me.OptionsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.OptionsBindingNavigatorSaveItem, "OptionsBindingNavigatorSaveItem")
        Me.OptionsBindingNavigatorSaveItem.Name = "OptionsBindingNavigatorSaveItem"
        '
        'OptionsTableAdapter
        '
        Me.OptionsTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.OptionsTableAdapter = Me.OptionsTableAdapter
        Me.TableAdapterManager.OrdersTableAdapter = Nothing
        Me.TableAdapterManager.ProductsTableAdapter = Nothing
        Me.TableAdapterManager.RelatedTableAdapter = Nothing
        Me.TableAdapterManager.ShippingTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Options
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.OptionsBindingNavigator)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Options"
        Me.HelpProvider1.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.OptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.OptionsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsBindingNavigator.ResumeLayout(False)
        Me.OptionsBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MainOptionsList As System.Windows.Forms.ListBox
    Friend WithEvents ButtonDown As System.Windows.Forms.Button
    Friend WithEvents ButtonUp As System.Windows.Forms.Button
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents MainOption As System.Windows.Forms.TextBox
    Friend WithEvents SubOptionsList As System.Windows.Forms.ListBox
    Friend WithEvents ButtonHelp As System.Windows.Forms.Button
    Friend WithEvents ButtonDownS As System.Windows.Forms.Button
    Friend WithEvents ButtonUpS As System.Windows.Forms.Button
    Friend WithEvents ButtonDeleteS As System.Windows.Forms.Button
    Friend WithEvents ButtonAddS As System.Windows.Forms.Button
    Friend WithEvents SubOption As System.Windows.Forms.TextBox
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents chkTitle As System.Windows.Forms.CheckBox
    Friend WithEvents optColumns As System.Windows.Forms.RadioButton
    Friend WithEvents optRows As System.Windows.Forms.RadioButton
    Friend WithEvents DemoStore6DataSet As VALVOFEN.DemoStore6DataSet
    Friend WithEvents OptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OptionsTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.OptionsTableAdapter
    Friend WithEvents TableAdapterManager As VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
    Friend WithEvents OptionsBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents OptionsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PositionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OptNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KeyNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProductIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonEdit As System.Windows.Forms.Button
    Friend WithEvents ButtonEditS As System.Windows.Forms.Button
    Friend WithEvents CurrentMainID As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentSubID As System.Windows.Forms.ComboBox
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

End Class
