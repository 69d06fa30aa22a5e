<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Search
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
    ''' Written plainly (not localizable): a search box, the matching products and Open/Close.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DemoStore6DataSet = New VALVOFEN.DemoStore6DataSet
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ProductsTableAdapter
        Me.SearchTextBox = New System.Windows.Forms.TextBox
        Me.ButtonFind = New System.Windows.Forms.Button
        Me.ResultsListBox = New System.Windows.Forms.ListBox
        Me.ButtonOpen = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.DemoStore6DataSet.DataSetName = "DemoStore6DataSet"
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.DemoStore6DataSet
        Me.ProductsBindingSource.Sort = "Name"
        Me.SearchTextBox.Location = New System.Drawing.Point(12, 12)
        Me.SearchTextBox.Size = New System.Drawing.Size(270, 20)
        Me.ButtonFind.Location = New System.Drawing.Point(288, 10)
        Me.ButtonFind.Text = "Find"
        Me.ResultsListBox.DataSource = Me.ProductsBindingSource
        Me.ResultsListBox.DisplayMember = "Name"
        Me.ResultsListBox.Location = New System.Drawing.Point(12, 40)
        Me.ResultsListBox.Size = New System.Drawing.Size(351, 200)
        Me.ButtonOpen.Location = New System.Drawing.Point(207, 248)
        Me.ButtonOpen.Text = "Open"
        Me.ButtonClose.Location = New System.Drawing.Point(288, 248)
        Me.ButtonClose.Text = "Close"
        Me.AcceptButton = Me.ButtonFind
        Me.ClientSize = New System.Drawing.Size(375, 282)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.SearchTextBox, Me.ButtonFind, Me.ResultsListBox, Me.ButtonOpen, Me.ButtonClose})
        Me.Name = "Search"
        Me.Text = "Search Products"
    End Sub

    Friend WithEvents DemoStore6DataSet As VALVOFEN.DemoStore6DataSet
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductsTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonFind As System.Windows.Forms.Button
    Friend WithEvents ResultsListBox As System.Windows.Forms.ListBox
    Friend WithEvents ButtonOpen As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
