' Declares the controls and a few private fields of a Windows Forms form, with no methods of its
' own. The controls group by name: numbered shipping-method rows with name, enable, minimum,
' maximum, free and handling-fee values; digit-indexed carrier checkbox sets with tab pages; a
' discounts grid driven by a BindingNavigator, with coupon and discount detail boxes; eight
' numbered custom fields; order-summary captions; e-mail and merchant settings; and a toolbar. Two
' BindingSource and TableAdapter pairs link controls to the AddOn and Shipping tables of the typed
' DemoStore6DataSet. Because the controls are declared Friend and WithEvents, other code in the
' assembly can reach them directly and handle their events with Handles clauses.
Imports System.Data.OleDb
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GeneralInformation
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents keeps a Handles-bound method wired even if the field is reassigned: VB detaches
    ''' the handler from the old control and attaches it to the new one. The digit in each name ties
    ''' related controls together, and the order in which fields are declared has no effect at run
    ''' time.
    ''' </summary>
    Friend WithEvents Method4NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Method3NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Method2NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Enable5MethodCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Enable2MethodCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Enable4MethodCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Enable3MethodCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxUPS As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These boxes hold strings, so any numeric use needs parsing first, and an empty or
    ''' non-numeric Text fails an Integer or Decimal conversion.
    ''' </summary>
    Friend WithEvents HandlingFeeTextBox0 As System.Windows.Forms.TextBox
    Friend WithEvents Min0MethodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Max0MethodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' This field is a TabControl despite sharing the LocationsButton prefix with buttons 1, 2, 3
    ''' and 10. It therefore exposes TabPages and SelectedIndex and raises SelectedIndexChanged
    ''' rather than a button Click.
    ''' </summary>
    Friend WithEvents LocationsButton03 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LocationsButton1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Six checkboxes with digits 0 through 5. The next set repeats the same six digits, while the
    ''' third set below has only digits 0 and 1.
    ''' </summary>
    Friend WithEvents UPS1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UPS5CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UPS0CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UPS4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UPS3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UPS2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents LocationsButton2 As System.Windows.Forms.Button
    Friend WithEvents USPS3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents USPS5CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents USPS2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents USPS4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents USPS0CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents USPS1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents LocationsButton3 As System.Windows.Forms.Button
    Friend WithEvents FEDEX0CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FEDEX1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Free0MethodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' When one BindingSource is assigned to both the grid and the navigator, the navigator's
    ''' add-new and delete items call AddNew and RemoveCurrent on it. The position and count items
    ''' show Position and Count, and the move items change Position, which moves the grid's current
    ''' row.
    ''' </summary>
    Friend WithEvents DiscountsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DiscountsBindingNavigator As System.Windows.Forms.BindingNavigator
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
    ''' <summary>
    ''' BindingNavigator has no built-in save item, so this button does nothing until a Click
    ''' handler commits edits. To include the row being edited, that handler calls EndEdit on the
    ''' BindingSource before the TableAdapter's Update.
    ''' </summary>
    Friend WithEvents ExPagesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CheckOutCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DiscountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxSort As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBoxID As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBoxName As System.Windows.Forms.TextBox
    Friend WithEvents QtyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DiscountIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodeTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' CouponTypeTextBox, DiscountTypeTextBox and, further down, LinkTypeTextBox are ComboBoxes
    ''' despite their suffix. Their Text holds the selected or typed entry, which can be a value
    ''' absent from the item list when DropDownStyle allows typing.
    ''' </summary>
    Friend WithEvents CouponTypeTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DiscountTypeTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxNew As System.Windows.Forms.TextBox
    Friend WithEvents TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Toolbar1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents RefreshToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' On this split button, clicking the face raises ButtonClick, while the arrow opens the
    ''' drop-down holding the two AddNewPage menu items, each with its own Click event.
    ''' </summary>
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents AddNewPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewPageToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DeleteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CouponCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DiscountCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Eight order-summary boxes, each paired with a Field*Label declared further down that shares
    ''' its middle word: Order, SalesTax, TotalOrder, Items, Confirmation, Total, PayType and
    ''' Freight.
    ''' </summary>
    Friend WithEvents FieldOrderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldSalesTaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldTotalOrderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldItemsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldConfirmationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldTotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldPayTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldFreightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Eight custom-field rows numbered 1 to 8, each made of a name box, a size box and an enable
    ''' checkbox that share the digit. A size typed as text must parse to a number before use, and
    ''' an empty box yields none.
    ''' </summary>
    Friend WithEvents FieldSize8TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldEnable8CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FieldName8TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldSize7TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldEnable7CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FieldName4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents FieldEnable6CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FieldSize6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldEnable5CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents FieldSize5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldEnable4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FieldName5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldEnable3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FieldSize4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents FieldEnable2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents FieldEnable1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FieldSize3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldSize2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldSize1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldName7TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldName6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldName3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldName2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldName1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents FieldSendInfoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SendTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents BackupEmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PassEncryptTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EncryptedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CreditCardFieldCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents chkOwnCode As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This is a ComboBox despite the txt prefix, so its Text may be a list item or free text,
    ''' depending on DropDownStyle.
    ''' </summary>
    Friend WithEvents txtMerchant As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents ConfirmationEmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents KeywordsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldOrderLabel As System.Windows.Forms.Label
    Friend WithEvents FieldPayTypeLabel As System.Windows.Forms.Label
    Friend WithEvents FieldConfirmationLabel As System.Windows.Forms.Label
    Friend WithEvents FieldTotalOrderLabel As System.Windows.Forms.Label
    Friend WithEvents FieldSalesTaxLabel As System.Windows.Forms.Label
    Friend WithEvents FieldTotalLabel As System.Windows.Forms.Label
    Friend WithEvents FieldItemsLabel As System.Windows.Forms.Label
    Friend WithEvents FieldFreightLabel As System.Windows.Forms.Label
    Friend WithEvents RangeCostLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Six boxes with digits 0 through 5, the same digit range as the six-member checkbox sets
    ''' above.
    ''' </summary>
    Friend WithEvents Sh5TableBoxTextBoxP As System.Windows.Forms.TextBox
    Friend WithEvents Sh4TableBoxTextBoxP As System.Windows.Forms.TextBox
    Friend WithEvents Sh0TableBoxTextBoxP As System.Windows.Forms.TextBox
    Friend WithEvents Sh3TableBoxTextBoxP As System.Windows.Forms.TextBox
    Friend WithEvents Sh1TableBoxTextBoxP As System.Windows.Forms.TextBox
    Friend WithEvents Sh2TableBoxTextBoxP As System.Windows.Forms.TextBox
    Friend WithEvents ShTableStart3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents MarqueeTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each BindingSource and TableAdapter pair follows the typed-dataset pattern. The adapter's
    ''' Fill loads rows into a DemoStore6DataSet table, and the BindingSource presents that table to
    ''' bound controls. Update writes added, changed and deleted rows back through the adapter's
    ''' commands. Call EndEdit on the BindingSource first, or a row still being edited has not
    ''' reached the DataTable and is left out.
    ''' </summary>
    Friend WithEvents AddOnBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AddOnTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.AddOnTableAdapter
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' This pair does the same for the Shipping table; filling or updating one pair leaves the
    ''' other pair's DataTable untouched.
    ''' </summary>
    Friend WithEvents ShippingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShippingTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.ShippingTableAdapter
    ''' <summary>
    ''' Four checkboxes with word suffixes rather than digits, so code cannot index them alongside
    ''' the numbered sets and must name each one.
    ''' </summary>
    Friend WithEvents SEDEXCobrarCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SEDEXHOJECheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SEDEX10CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SEDEXCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LocationsButton10 As System.Windows.Forms.Button
    Friend WithEvents LabelTaxInfo3 As System.Windows.Forms.Label
    Friend WithEvents LabelTaxInfo2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Five grid column fields with suffixes 2, 4, 5, 6 and 7; each column's DataPropertyName
    ''' decides which table field it shows.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShRangeType As System.Windows.Forms.TextBox
    Friend WithEvents LinkTypeTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents EnableInventoryCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Checking a RadioButton with AutoCheck on clears every other RadioButton in the same parent
    ''' container. Any alternatives to this option must therefore share its container to stay
    ''' mutually exclusive.
    ''' </summary>
    Friend WithEvents optPayPalCheckout As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Three group names numbered 1 to 3, each with a GroupName*Label of the same digit declared
    ''' below.
    ''' </summary>
    Friend WithEvents GroupName3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupName2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupName1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GetPageButton2 As System.Windows.Forms.Button
    Friend WithEvents GetPageButton1 As System.Windows.Forms.Button
    Friend WithEvents GroupName3Label As System.Windows.Forms.Label
    Friend WithEvents GroupName2Label As System.Windows.Forms.Label
    Friend WithEvents GroupName1Label As System.Windows.Forms.Label
    ''' <summary>
    ''' A HelpProvider is an extender: help strings or topics set on it for a control appear when
    ''' the user presses F1 while that control has focus.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' WithEvents works the same way on this non-control type: Handles clauses bind to its events,
    ''' and the binding follows the field if it is reassigned.
    ''' </summary>
    Friend WithEvents frmUndoRedoManager As UndoRedoManager

    ''' <summary>
    ''' Boolean fields start as False in VB, so this reads False until code sets it.
    ''' </summary>
    Private vFormLoaded As Boolean
    ''' <summary>
    ''' These three counters start at 0, as every Integer field does in VB. Under VB's default
    ''' checked arithmetic, incrementing one past Integer.MaxValue raises OverflowException instead
    ''' of wrapping.
    ''' </summary>
    Private vNextDiscountID As Integer
    Private vNextDiscount As Integer
    Private vNextCoupon As Integer

End Class
