Partial Class Product
    Inherits System.Windows.Forms.Form

    Friend WithEvents DemoStore6DataSet As VALVOFEN.DemoStore6DataSet
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductsTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents TableAdapterManager As VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
    Friend WithEvents ItemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Special_PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sales_PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cost_PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WeigthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomizeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ShowFirstPageCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MinQtyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MaxQtyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SteQtyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OnSaleFirstCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ChkSaleCatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LImageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DisplayProductCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TxtSalesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TxtRegularTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DisplayItemNCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NoTaxCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BrandTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonDescription As System.Windows.Forms.Button
    Friend WithEvents ButtonOptions As System.Windows.Forms.Button
    Friend WithEvents ButtonRelated As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents AddExtraCategory As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ButtonGetImageS As System.Windows.Forms.Button
    Friend WithEvents ButtonGetImageB As System.Windows.Forms.Button
    Friend WithEvents ButtonHelp As System.Windows.Forms.Button
    Friend WithEvents ButtonSearch As System.Windows.Forms.Button
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents ButtonNew As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LDescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxStretchImage As System.Windows.Forms.CheckBox
    Friend WithEvents txtRedo As System.Windows.Forms.TextBox
    Friend WithEvents txtUndo As System.Windows.Forms.TextBox
    Friend WithEvents CategoryTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents DiscountGroupTextBox As System.Windows.Forms.ComboBox

End Class
