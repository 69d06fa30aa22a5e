<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CategoryExtra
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CategoryExtra))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DemoStore6DataSet = New VALVOFEN.DemoStore6DataSet()
        Me.CatExtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CatExtTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.CatExtTableAdapter()
        Me.TableAdapterManager = New VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager()
        Me.CategoryTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.CategoryTableAdapter()
        Me.CatExtBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.CatExtBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CatExtDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CatPathDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CategoryIDTextBox = New System.Windows.Forms.TextBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.ProductIDTextBox = New System.Windows.Forms.TextBox()
        Me.CatPathTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.CategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CatExtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CatExtBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CatExtBindingNavigator.SuspendLayout()
        CType(Me.CatExtDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DemoStore6DataSet
        '
        Me.DemoStore6DataSet.DataSetName = "DemoStore6DataSet"
        Me.DemoStore6DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CatExtBindingSource
        '
        Me.CatExtBindingSource.DataMember = "CatExt"
        Me.CatExtBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'CatExtTableAdapter
        '
        Me.CatExtTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AddOnTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CategoryTableAdapter = Me.CategoryTableAdapter
        Me.TableAdapterManager.CatExtTableAdapter = Me.CatExtTableAdapter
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
        Me.TableAdapterManager.UpdateOrder = VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CategoryTableAdapter
        '
        Me.CategoryTableAdapter.ClearBeforeFill = True
        '
        'CatExtBindingNavigator
        '
        Me.CatExtBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CatExtBindingNavigator.BindingSource = Me.CatExtBindingSource
        Me.CatExtBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CatExtBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CatExtBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CatExtBindingNavigatorSaveItem})
        resources.ApplyResources(Me.CatExtBindingNavigator, "CatExtBindingNavigator")
        Me.CatExtBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CatExtBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CatExtBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CatExtBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CatExtBindingNavigator.Name = "CatExtBindingNavigator"
        Me.CatExtBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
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
        'CatExtBindingNavigatorSaveItem
        '
        Me.CatExtBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.CatExtBindingNavigatorSaveItem, "CatExtBindingNavigatorSaveItem")
        Me.CatExtBindingNavigatorSaveItem.Name = "CatExtBindingNavigatorSaveItem"
        '
        'CatExtDataGridView
        '
        Me.CatExtDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Cornsilk
        Me.CatExtDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.CatExtDataGridView.AutoGenerateColumns = False
        Me.CatExtDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.CatExtDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CatExtDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.CatPathDataGridViewTextBoxColumn})
        Me.CatExtDataGridView.DataSource = Me.CatExtBindingSource
        resources.ApplyResources(Me.CatExtDataGridView, "CatExtDataGridView")
        Me.CatExtDataGridView.MultiSelect = False
        Me.CatExtDataGridView.Name = "CatExtDataGridView"
        Me.CatExtDataGridView.ReadOnly = True
        Me.CatExtDataGridView.RowHeadersVisible = False
        Me.CatExtDataGridView.RowTemplate.Height = 18
        Me.CatExtDataGridView.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CatExtDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn, "IDDataGridViewTextBoxColumn")
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CatPathDataGridViewTextBoxColumn
        '
        Me.CatPathDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CatPathDataGridViewTextBoxColumn.DataPropertyName = "CatPath"
        resources.ApplyResources(Me.CatPathDataGridViewTextBoxColumn, "CatPathDataGridViewTextBoxColumn")
        Me.CatPathDataGridViewTextBoxColumn.Name = "CatPathDataGridViewTextBoxColumn"
        Me.CatPathDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ExitButton
        '
        resources.ApplyResources(Me.ExitButton, "ExitButton")
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ExitButton.Name = "ExitButton"
        '
        'AddButton
        '
        resources.ApplyResources(Me.AddButton, "AddButton")
        Me.AddButton.Name = "AddButton"
        '
        'DeleteButton
        '
        resources.ApplyResources(Me.DeleteButton, "DeleteButton")
        Me.DeleteButton.Name = "DeleteButton"
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.CatExtDataGridView)
        Me.TabPage1.Controls.Add(Me.CategoryIDTextBox)
        Me.TabPage1.Controls.Add(Me.IDTextBox)
        Me.TabPage1.Controls.Add(Me.ProductIDTextBox)
        Me.TabPage1.Controls.Add(Me.CatPathTextBox)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'CategoryIDTextBox
        '
        Me.CategoryIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CatExtBindingSource, "CategoryID", True))
        resources.ApplyResources(Me.CategoryIDTextBox, "CategoryIDTextBox")
        Me.CategoryIDTextBox.Name = "CategoryIDTextBox"
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CatExtBindingSource, "ID", True))
        resources.ApplyResources(Me.IDTextBox, "IDTextBox")
        Me.IDTextBox.Name = "IDTextBox"
        '
        'ProductIDTextBox
        '
        Me.ProductIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CatExtBindingSource, "ProductID", True))
        resources.ApplyResources(Me.ProductIDTextBox, "ProductIDTextBox")
        Me.ProductIDTextBox.Name = "ProductIDTextBox"
        '
        'CatPathTextBox
        '
        Me.CatPathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CatExtBindingSource, "CatPath", True))
        resources.ApplyResources(Me.CatPathTextBox, "CatPathTextBox")
        Me.CatPathTextBox.Name = "CatPathTextBox"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TreeView1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'TreeView1
        '
        Me.TreeView1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TreeView1.AllowDrop = True
        Me.TreeView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TreeView1, "TreeView1")
        Me.TreeView1.ImageList = Me.ImageList1
        Me.TreeView1.LabelEdit = True
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.PathSeparator = "->"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.White
        Me.ImageList1.Images.SetKeyName(0, "Tree_Close.bmp")
        Me.ImageList1.Images.SetKeyName(1, "Tree_Selected.bmp")
        Me.ImageList1.Images.SetKeyName(2, "Tree_Open.bmp")
        Me.ImageList1.Images.SetKeyName(3, "Tree_Doc.bmp")
        Me.ImageList1.Images.SetKeyName(4, "Main.bmp")
        '
        'CategoryBindingSource
        '
        Me.CategoryBindingSource.DataMember = "Category"
        Me.CategoryBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'CategoryExtra
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.CatExtBindingNavigator)
        Me.Name = "CategoryExtra"
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CatExtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CatExtBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CatExtBindingNavigator.ResumeLayout(False)
        Me.CatExtBindingNavigator.PerformLayout()
        CType(Me.CatExtDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DemoStore6DataSet As VALVOFEN.DemoStore6DataSet
    Friend WithEvents CatExtBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CatExtTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.CatExtTableAdapter
    Friend WithEvents TableAdapterManager As VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
    Friend WithEvents CatExtBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents CatExtBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CatExtDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CatPathDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents CategoryTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.CategoryTableAdapter
    Friend WithEvents CategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents CategoryIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProductIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CatPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
