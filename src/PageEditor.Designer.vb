<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PageEditor
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonApply As System.Windows.Forms.Button
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DisableLinkCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents AxHTMLed1 As AxrmpHTML.AxHTMLed
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNew As System.Windows.Forms.TextBox
    Friend WithEvents txtRedo As System.Windows.Forms.TextBox
    Friend WithEvents txtUndo As System.Windows.Forms.TextBox
    Friend WithEvents Products2GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents chkCategory As System.Windows.Forms.CheckBox
    Friend WithEvents chkTotal As System.Windows.Forms.CheckBox
    Friend WithEvents chkSmallFont As System.Windows.Forms.CheckBox
    Friend WithEvents chkGeneralTotal As System.Windows.Forms.CheckBox
    Friend WithEvents Products1GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents chkItem As System.Windows.Forms.CheckBox
    Friend WithEvents chkName As System.Windows.Forms.CheckBox
    Friend WithEvents chkMsrp As System.Windows.Forms.CheckBox
    Friend WithEvents chkSales As System.Windows.Forms.CheckBox
    Friend WithEvents MessagingTab As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents MsnIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MSNLabel As System.Windows.Forms.Label
    Friend WithEvents Msn4ChatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Msn3ChatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Msn2ChatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Msn1ChatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MsnEnableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Aol4ChatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Aol3ChatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Aol2ChatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Aol1ChatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AolEnableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AolIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AOLLabel As System.Windows.Forms.Label
    Friend WithEvents Goo2ChatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Goo1ChatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GooEnableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GooIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GOOLabel As System.Windows.Forms.Label
    Friend WithEvents Sky4ChatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Sky3ChatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Sky2ChatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Sky1ChatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SkyEnableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SkyIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SKYLabel As System.Windows.Forms.Label
    Friend WithEvents Yah4ChatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Yah3ChatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Yah2ChatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Yah1ChatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents YahEnableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents YahIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YAHLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents MSNPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents AOLPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents GOOPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SKYPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents YAHPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents MSNPanel As System.Windows.Forms.Panel
    Friend WithEvents AOLPanel As System.Windows.Forms.Panel
    Friend WithEvents GOOPanel As System.Windows.Forms.Panel
    Friend WithEvents SKYPanel As System.Windows.Forms.Panel
    Friend WithEvents YAHPanel As System.Windows.Forms.Panel
    Friend WithEvents PagePanel As System.Windows.Forms.Panel
    Friend WithEvents URLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ExtraButton As System.Windows.Forms.Button
    Friend WithEvents DemoStore6DataSet As VALVOFEN.DemoStore6DataSet
    Friend WithEvents ImagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImagesTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.ImagesTableAdapter
    Friend WithEvents TableAdapterManager As VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
    Friend WithEvents ImagesBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ImagesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ChatsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChatsTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.ChatsTableAdapter
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SubjectTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ScriptComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FlashName As System.Windows.Forms.ComboBox
    Friend WithEvents AddOnBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AddOnTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.AddOnTableAdapter
    Friend WithEvents FlashEnableSizeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FlashWidthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FlashHeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FlashEnableBgColorCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FlashBgColorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddOnTab As System.Windows.Forms.TabControl
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ButtonGetColors As System.Windows.Forms.Button
    Friend WithEvents PxLabelW As System.Windows.Forms.Label
    Friend WithEvents PxLabelH As System.Windows.Forms.Label
    Friend WithEvents FlashWidthLabel As System.Windows.Forms.Label
    Friend WithEvents FlashHeightLabel As System.Windows.Forms.Label
    Friend WithEvents FlashBgColorLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents HelpButton1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SmtpFormTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NewFormButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextAreaButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CheckBoxButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OptionButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBoxButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DropDownButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents AddFormButton As System.Windows.Forms.Button
    Friend WithEvents FormTemplate As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ConfirmationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GetPageButton As System.Windows.Forms.Button
    Friend WithEvents Layout As System.Windows.Forms.ComboBox
    Friend WithEvents LayoutLabel As System.Windows.Forms.Label
End Class
