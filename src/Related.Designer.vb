<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Related
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Written plainly (not localizable): the related products on the left, the other products
    ''' on the right, Add and Remove between them.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DemoStore6DataSet = New VALVOFEN.DemoStore6DataSet
        Me.QueryRelatedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QueryRelatedTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.QueryRelatedTableAdapter
        Me.RelatedTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.RelatedTableAdapter
        Me.ProductsTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ProductsTableAdapter
        Me.TableAdapterManager = New VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
        Me.LabelProductName = New System.Windows.Forms.Label
        Me.TextBoxID = New System.Windows.Forms.TextBox
        Me.RelatedListBox = New System.Windows.Forms.ListBox
        Me.ProductsListBox = New System.Windows.Forms.ListBox
        Me.ButtonAdd = New System.Windows.Forms.Button
        Me.ButtonRemove = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.DemoStore6DataSet.DataSetName = "DemoStore6DataSet"
        Me.QueryRelatedBindingSource.DataMember = "QueryRelated"
        Me.QueryRelatedBindingSource.DataSource = Me.DemoStore6DataSet
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.DemoStore6DataSet
        Me.ProductsBindingSource.Sort = "Name"
        Me.TableAdapterManager.RelatedTableAdapter = Me.RelatedTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.LabelProductName.Location = New System.Drawing.Point(12, 9)
        Me.LabelProductName.Size = New System.Drawing.Size(560, 20)
        Me.TextBoxID.Visible = False
        Me.RelatedListBox.DataSource = Me.QueryRelatedBindingSource
        Me.RelatedListBox.DisplayMember = "Name"
        Me.RelatedListBox.Location = New System.Drawing.Point(12, 35)
        Me.RelatedListBox.Size = New System.Drawing.Size(250, 290)
        Me.ProductsListBox.DataSource = Me.ProductsBindingSource
        Me.ProductsListBox.DisplayMember = "Name"
        Me.ProductsListBox.Location = New System.Drawing.Point(322, 35)
        Me.ProductsListBox.Size = New System.Drawing.Size(250, 290)
        Me.ButtonAdd.Location = New System.Drawing.Point(268, 120)
        Me.ButtonAdd.Size = New System.Drawing.Size(48, 23)
        Me.ButtonAdd.Text = "<<"
        Me.ButtonRemove.Location = New System.Drawing.Point(268, 160)
        Me.ButtonRemove.Size = New System.Drawing.Size(48, 23)
        Me.ButtonRemove.Text = ">>"
        Me.ButtonClose.Location = New System.Drawing.Point(497, 335)
        Me.ButtonClose.Text = "Close"
        Me.ClientSize = New System.Drawing.Size(584, 370)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelProductName, Me.TextBoxID, Me.RelatedListBox, Me.ProductsListBox, Me.ButtonAdd, Me.ButtonRemove, Me.ButtonClose})
        Me.Name = "Related"
        Me.Text = "Related Products"
    End Sub

    Friend WithEvents DemoStore6DataSet As VALVOFEN.DemoStore6DataSet
    Friend WithEvents QueryRelatedBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QueryRelatedTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.QueryRelatedTableAdapter
    Friend WithEvents RelatedTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.RelatedTableAdapter
    Friend WithEvents ProductsTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents TableAdapterManager As VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
    Friend WithEvents LabelProductName As System.Windows.Forms.Label
    Friend WithEvents TextBoxID As System.Windows.Forms.TextBox
    Friend WithEvents RelatedListBox As System.Windows.Forms.ListBox
    Friend WithEvents ProductsListBox As System.Windows.Forms.ListBox
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents ButtonRemove As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
