' Declares the controls, data-binding objects and form-level state of a Windows Forms window.
' Every control field is declared WithEvents, so handler methods can attach to it with Handles
' clauses. The constructor builds the controls, and Dispose releases the designer's component
' container before the base form releases its own resources.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Product
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' CouponGroupTextBox and CatCtrlTextBox are ComboBox controls despite their names, so code
    ''' using them works with a drop-down list plus editable text rather than a plain TextBox.
    ''' </summary>
    Friend WithEvents CouponGroupTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents CatCtrlTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents DownloadFileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonGetExtraImages As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EnableRegularCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EnableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OptionTitleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents L_HtmCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents D_HtmCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Options3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Options2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Options1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PositionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNew As System.Windows.Forms.TextBox
    Friend WithEvents ButtonNext As System.Windows.Forms.Button
    Friend WithEvents ButtonPrevious As System.Windows.Forms.Button
    ''' <summary>
    ''' The navigator and each tool strip item after it are separate fields, so each button can
    ''' carry its own event handler.
    ''' </summary>
    Friend WithEvents ProductsBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ProductsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TechnicalSpecsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DisplayOptTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents SendButton As System.Windows.Forms.Button
    ''' <summary>
    ''' GeneralBindingSource and GeneralTableAdapter pair a typed dataset table adapter with a
    ''' binding source that controls can bind to.
    ''' </summary>
    Friend WithEvents GeneralBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GeneralTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.GeneralTableAdapter
    Friend WithEvents InventoryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InventoryLabel As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' The form-level state starts with the form not marked open, the new ID and new position both
    ''' at 1, and both text values empty. vTotalProductCount starts at the Integer default of 0.
    ''' </summary>
    Private vFormOpen As Boolean = False
    Private vTotalProductCount As Integer
    Private vNewProductID As Integer = 1
    Private vNewProductPosition As Integer = 1
    Private vTxtSalesTextBox As String = ""
    Private vTxtRegularTextBox As String = ""

    ''' <summary>
    ''' InitializeComponent must run first, because every control field above stays Nothing until it
    ''' is assigned there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose, not from the finalizer path,
            ' and only when the component container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This call sits in Finally, so the base form is still disposed even if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
