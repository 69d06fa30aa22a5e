<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Locations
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Locations))
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Me.DemoStore6DataSet = New VALVOFEN.DemoStore6DataSet
    Me.LocationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.LocationsTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.LocationsTableAdapter
    Me.TableAdapterManager = New VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
    Me.LocationsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
    Me.LocationsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
    Me.ButtonDelete = New System.Windows.Forms.Button
    Me.ButtonPrint = New System.Windows.Forms.Button
    Me.ButtonSave = New System.Windows.Forms.Button
    Me.ButtonCancel = New System.Windows.Forms.Button
    Me.DownButton = New System.Windows.Forms.Button
    Me.UpButton = New System.Windows.Forms.Button
    Me.AddButton = New System.Windows.Forms.Button
    Me.IDTextBox = New System.Windows.Forms.TextBox
    Me.LocationTextBox = New System.Windows.Forms.TextBox
    Me.Met_1TextBox = New System.Windows.Forms.TextBox
    Me.Met_2TextBox = New System.Windows.Forms.TextBox
    Me.Met_3TextBox = New System.Windows.Forms.TextBox
    Me.Met_4TextBox = New System.Windows.Forms.TextBox
    Me.Met_5TextBox = New System.Windows.Forms.TextBox
    Me.Tax_1TextBox = New System.Windows.Forms.TextBox
    Me.Tax_2TextBox = New System.Windows.Forms.TextBox
    Me.Tax_3TextBox = New System.Windows.Forms.TextBox
    Me.PositionTextBox = New System.Windows.Forms.TextBox
    Me.TextBoxNew = New System.Windows.Forms.TextBox
    Me.LocationsDataGridView = New System.Windows.Forms.DataGridView
    Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.LocationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.Met1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.Met2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.Met3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.Met4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.Met5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.Tax1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.Tax2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.Tax3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LocationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LocationsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.LocationsBindingNavigator.SuspendLayout()
    CType(Me.LocationsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'DemoStore6DataSet
    '
    Me.DemoStore6DataSet.DataSetName = "DemoStore6DataSet"
    Me.DemoStore6DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'LocationsBindingSource
    '
    Me.LocationsBindingSource.DataMember = "Locations"
    Me.LocationsBindingSource.DataSource = Me.DemoStore6DataSet
    '
    'LocationsTableAdapter
    '
    Me.LocationsTableAdapter.ClearBeforeFill = True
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
    Me.TableAdapterManager.LocationsTableAdapter = Me.LocationsTableAdapter
    Me.TableAdapterManager.OptionsTableAdapter = Nothing
    Me.TableAdapterManager.OrdersTableAdapter = Nothing
    Me.TableAdapterManager.ProductsTableAdapter = Nothing
    Me.TableAdapterManager.RelatedTableAdapter = Nothing
    Me.TableAdapterManager.ShippingTableAdapter = Nothing
    Me.TableAdapterManager.UpdateOrder = VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
    'ButtonDelete
    '
    resources.ApplyResources(Me.ButtonDelete, "ButtonDelete")
    Me.ButtonDelete.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.ButtonDelete.Name = "ButtonDelete"
    '
    'ButtonPrint
    '
    resources.ApplyResources(Me.ButtonPrint, "ButtonPrint")
    Me.ButtonPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.ButtonPrint.Name = "ButtonPrint"
    '
    'ButtonSave
    '
    resources.ApplyResources(Me.ButtonSave, "ButtonSave")
    Me.ButtonSave.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.ButtonSave.Name = "ButtonSave"
    '
    'ButtonCancel
    '
    resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
    Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.ButtonCancel.Name = "ButtonCancel"
    '
    'DownButton
    '
    resources.ApplyResources(Me.DownButton, "DownButton")
    Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.DownButton.Name = "DownButton"
    '
    'UpButton
    '
    resources.ApplyResources(Me.UpButton, "UpButton")
    Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.UpButton.Name = "UpButton"
    '
    'AddButton
    '
    resources.ApplyResources(Me.AddButton, "AddButton")
    Me.AddButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.AddButton.Name = "AddButton"
    '
    'IDTextBox
    '
    Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationsBindingSource, "ID", True))
    resources.ApplyResources(Me.IDTextBox, "IDTextBox")
    Me.IDTextBox.Name = "IDTextBox"
    '
    'LocationTextBox
    '
    Me.LocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationsBindingSource, "Location", True))
    resources.ApplyResources(Me.LocationTextBox, "LocationTextBox")
    Me.LocationTextBox.Name = "LocationTextBox"
    '
    'Met_1TextBox
    '
    Me.Met_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationsBindingSource, "Met 1", True))
    resources.ApplyResources(Me.Met_1TextBox, "Met_1TextBox")
    Me.Met_1TextBox.Name = "Met_1TextBox"
    '
    'Met_2TextBox
    '
    Me.Met_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationsBindingSource, "Met 2", True))
    resources.ApplyResources(Me.Met_2TextBox, "Met_2TextBox")
    Me.Met_2TextBox.Name = "Met_2TextBox"
    '
    'Met_3TextBox
    '
    Me.Met_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationsBindingSource, "Met 3", True))
    resources.ApplyResources(Me.Met_3TextBox, "Met_3TextBox")
    Me.Met_3TextBox.Name = "Met_3TextBox"
    '
    'Met_4TextBox
    '
    Me.Met_4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationsBindingSource, "Met 4", True))
    resources.ApplyResources(Me.Met_4TextBox, "Met_4TextBox")
    Me.Met_4TextBox.Name = "Met_4TextBox"
    '
    'Met_5TextBox
    '
    Me.Met_5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationsBindingSource, "Met 5", True))
    resources.ApplyResources(Me.Met_5TextBox, "Met_5TextBox")
    Me.Met_5TextBox.Name = "Met_5TextBox"
    '
    'Tax_1TextBox
    '
    Me.Tax_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationsBindingSource, "Tax 1", True))
    resources.ApplyResources(Me.Tax_1TextBox, "Tax_1TextBox")
    Me.Tax_1TextBox.Name = "Tax_1TextBox"
    '
    'Tax_2TextBox
    '
    Me.Tax_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationsBindingSource, "Tax 2", True))
    resources.ApplyResources(Me.Tax_2TextBox, "Tax_2TextBox")
    Me.Tax_2TextBox.Name = "Tax_2TextBox"
    '
    'Tax_3TextBox
    '
    Me.Tax_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationsBindingSource, "Tax 3", True))
    resources.ApplyResources(Me.Tax_3TextBox, "Tax_3TextBox")
    Me.Tax_3TextBox.Name = "Tax_3TextBox"
    '
    'PositionTextBox
    '
    Me.PositionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationsBindingSource, "Position", True))
    resources.ApplyResources(Me.PositionTextBox, "PositionTextBox")
    Me.PositionTextBox.Name = "PositionTextBox"
    '
    'TextBoxNew
    '
    resources.ApplyResources(Me.TextBoxNew, "TextBoxNew")
    Me.TextBoxNew.Name = "TextBoxNew"
    '
    'LocationsDataGridView
    '
    Me.LocationsDataGridView.AllowUserToAddRows = False
    DataGridViewCellStyle3.BackColor = System.Drawing.Color.Cornsilk
    Me.LocationsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
    resources.ApplyResources(Me.LocationsDataGridView, "LocationsDataGridView")
    Me.LocationsDataGridView.AutoGenerateColumns = False
    Me.LocationsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
    Me.LocationsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.LocationsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.LocationDataGridViewTextBoxColumn, Me.Met1DataGridViewTextBoxColumn, Me.Met2DataGridViewTextBoxColumn, Me.Met3DataGridViewTextBoxColumn, Me.Met4DataGridViewTextBoxColumn, Me.Met5DataGridViewTextBoxColumn, Me.Tax1DataGridViewTextBoxColumn, Me.Tax2DataGridViewTextBoxColumn, Me.Tax3DataGridViewTextBoxColumn})
    Me.LocationsDataGridView.DataSource = Me.LocationsBindingSource
    Me.LocationsDataGridView.MultiSelect = False
    Me.LocationsDataGridView.Name = "LocationsDataGridView"
    Me.LocationsDataGridView.RowHeadersVisible = False
    Me.LocationsDataGridView.RowTemplate.Height = 18
    Me.LocationsDataGridView.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.LocationsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    '
    'IDDataGridViewTextBoxColumn
    '
    Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
    resources.ApplyResources(Me.IDDataGridViewTextBoxColumn, "IDDataGridViewTextBoxColumn")
    Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
    '
    'LocationDataGridViewTextBoxColumn
    '
    Me.LocationDataGridViewTextBoxColumn.DataPropertyName = "Location"
    resources.ApplyResources(Me.LocationDataGridViewTextBoxColumn, "LocationDataGridViewTextBoxColumn")
    Me.LocationDataGridViewTextBoxColumn.Name = "LocationDataGridViewTextBoxColumn"
    '
    'Met1DataGridViewTextBoxColumn
    '
    Me.Met1DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.Met1DataGridViewTextBoxColumn.DataPropertyName = "Met 1"
    DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle1.Format = "C2"
    DataGridViewCellStyle1.NullValue = Nothing
    Me.Met1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
    resources.ApplyResources(Me.Met1DataGridViewTextBoxColumn, "Met1DataGridViewTextBoxColumn")
    Me.Met1DataGridViewTextBoxColumn.Name = "Met1DataGridViewTextBoxColumn"
    '
    'Met2DataGridViewTextBoxColumn
    '
    Me.Met2DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.Met2DataGridViewTextBoxColumn.DataPropertyName = "Met 2"
    DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle2.Format = "C2"
    Me.Met2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
    resources.ApplyResources(Me.Met2DataGridViewTextBoxColumn, "Met2DataGridViewTextBoxColumn")
    Me.Met2DataGridViewTextBoxColumn.Name = "Met2DataGridViewTextBoxColumn"
    '
    'Met3DataGridViewTextBoxColumn
    '
    Me.Met3DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.Met3DataGridViewTextBoxColumn.DataPropertyName = "Met 3"
    DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle4.Format = "C2"
    Me.Met3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
    resources.ApplyResources(Me.Met3DataGridViewTextBoxColumn, "Met3DataGridViewTextBoxColumn")
    Me.Met3DataGridViewTextBoxColumn.Name = "Met3DataGridViewTextBoxColumn"
    '
    'Met4DataGridViewTextBoxColumn
    '
    Me.Met4DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.Met4DataGridViewTextBoxColumn.DataPropertyName = "Met 4"
    DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle5.Format = "C2"
    Me.Met4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
    resources.ApplyResources(Me.Met4DataGridViewTextBoxColumn, "Met4DataGridViewTextBoxColumn")
    Me.Met4DataGridViewTextBoxColumn.Name = "Met4DataGridViewTextBoxColumn"
    '
    'Met5DataGridViewTextBoxColumn
    '
    Me.Met5DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.Met5DataGridViewTextBoxColumn.DataPropertyName = "Met 5"
    DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle6.Format = "C2"
    Me.Met5DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
    resources.ApplyResources(Me.Met5DataGridViewTextBoxColumn, "Met5DataGridViewTextBoxColumn")
    Me.Met5DataGridViewTextBoxColumn.Name = "Met5DataGridViewTextBoxColumn"
    '
    'Tax1DataGridViewTextBoxColumn
    '
    Me.Tax1DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.Tax1DataGridViewTextBoxColumn.DataPropertyName = "Tax 1"
    DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle7.Format = "C2"
    Me.Tax1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
    resources.ApplyResources(Me.Tax1DataGridViewTextBoxColumn, "Tax1DataGridViewTextBoxColumn")
    Me.Tax1DataGridViewTextBoxColumn.Name = "Tax1DataGridViewTextBoxColumn"
    '
    'Tax2DataGridViewTextBoxColumn
    '
    Me.Tax2DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.Tax2DataGridViewTextBoxColumn.DataPropertyName = "Tax 2"
    DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle8.Format = "C2"
    Me.Tax2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
    resources.ApplyResources(Me.Tax2DataGridViewTextBoxColumn, "Tax2DataGridViewTextBoxColumn")
    Me.Tax2DataGridViewTextBoxColumn.Name = "Tax2DataGridViewTextBoxColumn"
    '
    'Tax3DataGridViewTextBoxColumn
    '
    Me.Tax3DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.Tax3DataGridViewTextBoxColumn.DataPropertyName = "Tax 3"
    DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle9.Format = "C2"
    Me.Tax3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
    resources.ApplyResources(Me.Tax3DataGridViewTextBoxColumn, "Tax3DataGridViewTextBoxColumn")
    Me.Tax3DataGridViewTextBoxColumn.Name = "Tax3DataGridViewTextBoxColumn"
    '
    'Locations
    '
    resources.ApplyResources(Me, "$this")
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.LocationsDataGridView)
    Me.Controls.Add(Me.TextBoxNew)
    Me.Controls.Add(Me.IDTextBox)
    Me.Controls.Add(Me.LocationTextBox)
    Me.Controls.Add(Me.Met_1TextBox)
    Me.Controls.Add(Me.Met_2TextBox)
    Me.Controls.Add(Me.Met_3TextBox)
    Me.Controls.Add(Me.Met_4TextBox)
    Me.Controls.Add(Me.Met_5TextBox)
    Me.Controls.Add(Me.Tax_1TextBox)
    Me.Controls.Add(Me.Tax_2TextBox)
    Me.Controls.Add(Me.Tax_3TextBox)
    Me.Controls.Add(Me.PositionTextBox)
    Me.Controls.Add(Me.AddButton)
    Me.Controls.Add(Me.UpButton)
    Me.Controls.Add(Me.DownButton)
    Me.Controls.Add(Me.ButtonDelete)
    Me.Controls.Add(Me.ButtonPrint)
    Me.Controls.Add(Me.ButtonSave)
    Me.Controls.Add(Me.ButtonCancel)
    Me.Controls.Add(Me.LocationsBindingNavigator)
    Me.Name = "Locations"
    CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LocationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LocationsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
    Me.LocationsBindingNavigator.ResumeLayout(False)
    Me.LocationsBindingNavigator.PerformLayout()
    CType(Me.LocationsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents DemoStore6DataSet As VALVOFEN.DemoStore6DataSet
  Friend WithEvents LocationsBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents LocationsTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.LocationsTableAdapter
  Friend WithEvents TableAdapterManager As VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
  Friend WithEvents LocationsBindingNavigator As System.Windows.Forms.BindingNavigator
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
  Friend WithEvents LocationsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
  Friend WithEvents ButtonDelete As System.Windows.Forms.Button
  Friend WithEvents ButtonPrint As System.Windows.Forms.Button
  Friend WithEvents ButtonSave As System.Windows.Forms.Button
  Friend WithEvents ButtonCancel As System.Windows.Forms.Button
  Friend WithEvents DownButton As System.Windows.Forms.Button
  Friend WithEvents UpButton As System.Windows.Forms.Button
  Friend WithEvents AddButton As System.Windows.Forms.Button
  Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
  Friend WithEvents LocationTextBox As System.Windows.Forms.TextBox
  Friend WithEvents Met_1TextBox As System.Windows.Forms.TextBox
  Friend WithEvents Met_2TextBox As System.Windows.Forms.TextBox
  Friend WithEvents Met_3TextBox As System.Windows.Forms.TextBox
  Friend WithEvents Met_4TextBox As System.Windows.Forms.TextBox
  Friend WithEvents Met_5TextBox As System.Windows.Forms.TextBox
  Friend WithEvents Tax_1TextBox As System.Windows.Forms.TextBox
  Friend WithEvents Tax_2TextBox As System.Windows.Forms.TextBox
  Friend WithEvents Tax_3TextBox As System.Windows.Forms.TextBox
  Friend WithEvents PositionTextBox As System.Windows.Forms.TextBox
  Friend WithEvents TextBoxNew As System.Windows.Forms.TextBox
  Friend WithEvents LocationsDataGridView As System.Windows.Forms.DataGridView
  Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents LocationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Met1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Met2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Met3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Met4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Met5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Tax1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Tax2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Tax3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
