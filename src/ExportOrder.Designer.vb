<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportOrder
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
        Dim Order_NumberLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExportOrder))
        Dim Label1 As System.Windows.Forms.Label
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ExportButton = New System.Windows.Forms.Button
        Me.OverallProgressBar = New System.Windows.Forms.ProgressBar
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ToOrderTextBox = New System.Windows.Forms.TextBox
        Me.FromOrderTextBox = New System.Windows.Forms.TextBox
        Me.DemoStore6DataSet = New VALVOFEN.DemoStore6DataSet
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.OrdersTableAdapter
        Me.TableAdapterManager = New VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
        Me.OrdersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.OrdersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ToQB = New System.Windows.Forms.RadioButton
        Me.ToCSV = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.LabelQB = New System.Windows.Forms.Label
        Me.QB_InvoiceN_TextBox = New System.Windows.Forms.TextBox
        Me.ButtonChange = New System.Windows.Forms.Button
        Me.LabelLocation = New System.Windows.Forms.Label
        Me.ExporLocationtTextBox = New System.Windows.Forms.TextBox
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.GeneralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GeneralTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.GeneralTableAdapter
        Order_NumberLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OrdersBindingNavigator.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.GeneralBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Order_NumberLabel
        '
        Order_NumberLabel.AccessibleDescription = Nothing
        Order_NumberLabel.AccessibleName = Nothing
        resources.ApplyResources(Order_NumberLabel, "Order_NumberLabel")
        Order_NumberLabel.Font = Nothing
        Order_NumberLabel.Name = "Order_NumberLabel"
        '
        'Label1
        '
        Label1.AccessibleDescription = Nothing
        Label1.AccessibleName = Nothing
        resources.ApplyResources(Label1, "Label1")
        Label1.Font = Nothing
        Label1.Name = "Label1"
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
        'ExportButton
        '
        Me.ExportButton.AccessibleDescription = Nothing
        Me.ExportButton.AccessibleName = Nothing
        resources.ApplyResources(Me.ExportButton, "ExportButton")
        Me.ExportButton.BackgroundImage = Nothing
        Me.ExportButton.Font = Nothing
        Me.ExportButton.Name = "ExportButton"
        '
        'OverallProgressBar
        '
        Me.OverallProgressBar.AccessibleDescription = Nothing
        Me.OverallProgressBar.AccessibleName = Nothing
        resources.ApplyResources(Me.OverallProgressBar, "OverallProgressBar")
        Me.OverallProgressBar.BackgroundImage = Nothing
        Me.OverallProgressBar.Font = Nothing
        Me.OverallProgressBar.Name = "OverallProgressBar"
        Me.OverallProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.ToOrderTextBox)
        Me.GroupBox1.Controls.Add(Order_NumberLabel)
        Me.GroupBox1.Controls.Add(Me.FromOrderTextBox)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'ToOrderTextBox
        '
        Me.ToOrderTextBox.AccessibleDescription = Nothing
        Me.ToOrderTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.ToOrderTextBox, "ToOrderTextBox")
        Me.ToOrderTextBox.BackgroundImage = Nothing
        Me.ToOrderTextBox.Font = Nothing
        Me.ToOrderTextBox.Name = "ToOrderTextBox"
        '
        'FromOrderTextBox
        '
        Me.FromOrderTextBox.AccessibleDescription = Nothing
        Me.FromOrderTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.FromOrderTextBox, "FromOrderTextBox")
        Me.FromOrderTextBox.BackgroundImage = Nothing
        Me.FromOrderTextBox.Font = Nothing
        Me.FromOrderTextBox.Name = "FromOrderTextBox"
        '
        'DemoStore6DataSet
        '
        Me.DemoStore6DataSet.DataSetName = "DemoStore6DataSet"
        Me.DemoStore6DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OrdersBindingSource
        '
        Me.OrdersBindingSource.DataMember = "Orders"
        Me.OrdersBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.OrdersTableAdapter = Me.OrdersTableAdapter
        Me.TableAdapterManager.ProductsTableAdapter = Nothing
        Me.TableAdapterManager.RelatedTableAdapter = Nothing
        Me.TableAdapterManager.ShippingTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'OrdersBindingNavigator
        '
        Me.OrdersBindingNavigator.AccessibleDescription = Nothing
        Me.OrdersBindingNavigator.AccessibleName = Nothing
        Me.OrdersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        resources.ApplyResources(Me.OrdersBindingNavigator, "OrdersBindingNavigator")
        Me.OrdersBindingNavigator.BackgroundImage = Nothing
        Me.OrdersBindingNavigator.BindingSource = Me.OrdersBindingSource
        Me.OrdersBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.OrdersBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.OrdersBindingNavigator.Font = Nothing
        Me.OrdersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.OrdersBindingNavigatorSaveItem})
        Me.OrdersBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.OrdersBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.OrdersBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.OrdersBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.OrdersBindingNavigator.Name = "OrdersBindingNavigator"
        Me.OrdersBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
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
        'OrdersBindingNavigatorSaveItem
        '
        Me.OrdersBindingNavigatorSaveItem.AccessibleDescription = Nothing
        Me.OrdersBindingNavigatorSaveItem.AccessibleName = Nothing
        resources.ApplyResources(Me.OrdersBindingNavigatorSaveItem, "OrdersBindingNavigatorSaveItem")
        Me.OrdersBindingNavigatorSaveItem.BackgroundImage = Nothing
        Me.OrdersBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OrdersBindingNavigatorSaveItem.Name = "OrdersBindingNavigatorSaveItem"
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = Nothing
        Me.GroupBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.BackgroundImage = Nothing
        Me.GroupBox2.Controls.Add(Me.ToQB)
        Me.GroupBox2.Controls.Add(Me.ToCSV)
        Me.GroupBox2.Font = Nothing
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'ToQB
        '
        Me.ToQB.AccessibleDescription = Nothing
        Me.ToQB.AccessibleName = Nothing
        resources.ApplyResources(Me.ToQB, "ToQB")
        Me.ToQB.BackgroundImage = Nothing
        Me.ToQB.Font = Nothing
        Me.ToQB.Name = "ToQB"
        Me.ToQB.UseVisualStyleBackColor = True
        '
        'ToCSV
        '
        Me.ToCSV.AccessibleDescription = Nothing
        Me.ToCSV.AccessibleName = Nothing
        resources.ApplyResources(Me.ToCSV, "ToCSV")
        Me.ToCSV.BackgroundImage = Nothing
        Me.ToCSV.Checked = True
        Me.ToCSV.Font = Nothing
        Me.ToCSV.Name = "ToCSV"
        Me.ToCSV.TabStop = True
        Me.ToCSV.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = Nothing
        Me.GroupBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.BackgroundImage = Nothing
        Me.GroupBox3.Controls.Add(Me.LabelQB)
        Me.GroupBox3.Controls.Add(Me.QB_InvoiceN_TextBox)
        Me.GroupBox3.Controls.Add(Me.ButtonChange)
        Me.GroupBox3.Controls.Add(Me.LabelLocation)
        Me.GroupBox3.Controls.Add(Me.ExporLocationtTextBox)
        Me.GroupBox3.Font = Nothing
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'LabelQB
        '
        Me.LabelQB.AccessibleDescription = Nothing
        Me.LabelQB.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelQB, "LabelQB")
        Me.LabelQB.Font = Nothing
        Me.LabelQB.Name = "LabelQB"
        '
        'QB_InvoiceN_TextBox
        '
        Me.QB_InvoiceN_TextBox.AccessibleDescription = Nothing
        Me.QB_InvoiceN_TextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.QB_InvoiceN_TextBox, "QB_InvoiceN_TextBox")
        Me.QB_InvoiceN_TextBox.BackgroundImage = Nothing
        Me.QB_InvoiceN_TextBox.Font = Nothing
        Me.QB_InvoiceN_TextBox.Name = "QB_InvoiceN_TextBox"
        '
        'ButtonChange
        '
        Me.ButtonChange.AccessibleDescription = Nothing
        Me.ButtonChange.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonChange, "ButtonChange")
        Me.ButtonChange.BackgroundImage = Nothing
        Me.ButtonChange.Font = Nothing
        Me.ButtonChange.Name = "ButtonChange"
        '
        'LabelLocation
        '
        Me.LabelLocation.AccessibleDescription = Nothing
        Me.LabelLocation.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelLocation, "LabelLocation")
        Me.LabelLocation.Font = Nothing
        Me.LabelLocation.Name = "LabelLocation"
        '
        'ExporLocationtTextBox
        '
        Me.ExporLocationtTextBox.AccessibleDescription = Nothing
        Me.ExporLocationtTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.ExporLocationtTextBox, "ExporLocationtTextBox")
        Me.ExporLocationtTextBox.BackgroundImage = Nothing
        Me.ExporLocationtTextBox.Font = Nothing
        Me.ExporLocationtTextBox.Name = "ExporLocationtTextBox"
        Me.ExporLocationtTextBox.ReadOnly = True
        '
        'FolderBrowserDialog1
        '
        resources.ApplyResources(Me.FolderBrowserDialog1, "FolderBrowserDialog1")
        '
        'RichTextBox1
        '
        Me.RichTextBox1.AccessibleDescription = Nothing
        Me.RichTextBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.RichTextBox1, "RichTextBox1")
        Me.RichTextBox1.BackgroundImage = Nothing
        Me.RichTextBox1.Font = Nothing
        Me.RichTextBox1.Name = "RichTextBox1"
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
        'ExportOrder
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.OverallProgressBar)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.OrdersBindingNavigator)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ExportButton)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ExportOrder"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OrdersBindingNavigator.ResumeLayout(False)
        Me.OrdersBindingNavigator.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.GeneralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents OverallProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DemoStore6DataSet As VALVOFEN.DemoStore6DataSet
    Friend WithEvents OrdersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdersTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.OrdersTableAdapter
    Friend WithEvents TableAdapterManager As VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
    Friend WithEvents OrdersBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents OrdersBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents FromOrderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToOrderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ToQB As System.Windows.Forms.RadioButton
    Friend WithEvents ToCSV As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelLocation As System.Windows.Forms.Label
    Friend WithEvents ExporLocationtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ButtonChange As System.Windows.Forms.Button
    Friend WithEvents QB_InvoiceN_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelQB As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents GeneralBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GeneralTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.GeneralTableAdapter
End Class
