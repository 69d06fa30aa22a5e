<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuOrder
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MenuOrder))
        Me.DemoStore6DataSet = New VALVOFEN.DemoStore6DataSet()
        Me.CategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.CategoryTableAdapter()
        Me.TableAdapterManager = New VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager()
        Me.CategoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.CatCtrl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip()
        Me.UpToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.DownToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.CloseToolbarButton = New System.Windows.Forms.ToolStripButton()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Toolbar1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.TableAdapterManager.UpdateOrder = VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CategoryDataGridView
        '
        Me.CategoryDataGridView.AllowUserToAddRows = False
        Me.CategoryDataGridView.AllowUserToDeleteRows = False
        Me.CategoryDataGridView.AllowUserToOrderColumns = True
        Me.CategoryDataGridView.AllowUserToResizeColumns = False
        Me.CategoryDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.CategoryDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.CategoryDataGridView.AutoGenerateColumns = False
        Me.CategoryDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.CategoryDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.CategoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CategoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CatCtrl, Me.DataGridViewTextBoxColumn3})
        Me.CategoryDataGridView.DataSource = Me.CategoryBindingSource
        resources.ApplyResources(Me.CategoryDataGridView, "CategoryDataGridView")
        Me.CategoryDataGridView.MultiSelect = False
        Me.CategoryDataGridView.Name = "CategoryDataGridView"
        Me.CategoryDataGridView.RowHeadersVisible = False
        Me.CategoryDataGridView.RowTemplate.Height = 18
        Me.CategoryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'CatCtrl
        '
        Me.CatCtrl.DataPropertyName = "CatCtrl"
        resources.ApplyResources(Me.CatCtrl, "CatCtrl")
        Me.CatCtrl.Name = "CatCtrl"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Category"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'Toolbar1
        '
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpToolbarButton, Me.DownToolbarButton, Me.SaveToolbarButton, Me.CloseToolbarButton})
        resources.ApplyResources(Me.Toolbar1, "Toolbar1")
        Me.Toolbar1.Name = "Toolbar1"
        '
        'UpToolbarButton
        '
        resources.ApplyResources(Me.UpToolbarButton, "UpToolbarButton")
        Me.UpToolbarButton.Name = "UpToolbarButton"
        '
        'DownToolbarButton
        '
        resources.ApplyResources(Me.DownToolbarButton, "DownToolbarButton")
        Me.DownToolbarButton.Name = "DownToolbarButton"
        '
        'SaveToolbarButton
        '
        Me.SaveToolbarButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.SaveToolbarButton, "SaveToolbarButton")
        Me.SaveToolbarButton.Name = "SaveToolbarButton"
        '
        'CloseToolbarButton
        '
        Me.CloseToolbarButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.CloseToolbarButton, "CloseToolbarButton")
        Me.CloseToolbarButton.Name = "CloseToolbarButton"
        '
        'MenuOrder
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.CategoryDataGridView)
        Me.Controls.Add(Me.Toolbar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MenuOrder"
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DemoStore6DataSet As VALVOFEN.DemoStore6DataSet
    Friend WithEvents CategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CategoryTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.CategoryTableAdapter
    Friend WithEvents TableAdapterManager As VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
    Friend WithEvents CategoryDataGridView As System.Windows.Forms.DataGridView
    Public WithEvents Toolbar1 As System.Windows.Forms.ToolStrip
    Public WithEvents UpToolbarButton As System.Windows.Forms.ToolStripButton
    Public WithEvents DownToolbarButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolbarButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CloseToolbarButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CatCtrl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
