' Declares the designer-maintained half of a Windows Form. It holds table adapters and binding
' sources for the General, Shipping, Discounts, CatExt, Products, Locations, Options, Images,
' Related, ExPages and Orders tables, plus two binding navigators with their tool strip items and
' a few display controls. The fields are only declared here and stay Nothing until the
' constructor's InitializeComponent call creates them. Two private fields carry import state
' across the form's methods. Dispose releases the component container before handing off to the
' base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ImportData
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class attach to these objects' events through Handles
    ''' clauses, and assigning a new object to a field moves those handlers to it automatically.
    ''' </summary>
    Friend WithEvents UpdateLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Table adapters move rows between the database and the typed DemoStore6DataSet tables.
    ''' Binding sources expose a table's rows to bound controls and track a current position within
    ''' them.
    ''' </summary>
    Friend WithEvents GeneralTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.GeneralTableAdapter
    Friend WithEvents GeneralBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShippingTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.ShippingTableAdapter
    Friend WithEvents ShippingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DiscountsTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.DiscountsTableAdapter
    Friend WithEvents DiscountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CatExtTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.CatExtTableAdapter
    Friend WithEvents CatExtBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductsTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LocationsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LocationsTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.LocationsTableAdapter
    Friend WithEvents OptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OptionsTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.OptionsTableAdapter
    ''' <summary>
    ''' The buttons of a binding navigator call AddNew, Remove and the Move operations on whichever
    ''' binding source the navigator is attached to. The count and position items show and set that
    ''' source's Position.
    ''' </summary>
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
    Friend WithEvents ImagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImagesTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.ImagesTableAdapter
    Friend WithEvents RelatedBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RelatedTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.RelatedTableAdapter
    Friend WithEvents ExPagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExPagesTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.ExPagesTableAdapter
    Friend WithEvents IconPictureBox As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The items of this second navigator carry generic ToolStrip names, so what each button does
    ''' depends on the navigator's item property assignments, not on these names.
    ''' </summary>
    Friend WithEvents ExPagesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExPagesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents OrdersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdersTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.OrdersTableAdapter
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Order_NumberTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so string members can be called on it before
    ''' anything is assigned.
    ''' </summary>
    Private vDataFileName As String = ""
    ''' <summary>
    ''' Holds a cancellation flag for this form instance and is False when the form is constructed.
    ''' </summary>
    Private vCancel As Boolean = False

    ''' <summary>
    ''' Code placed before InitializeComponent would find every control and adapter field still set
    ''' to Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block runs the base form's disposal even if releasing the components throws.
        Try
            ' Components are released only when disposing is True. That is an explicit Dispose
            ' call rather than finalization, when managed objects may already be gone. The
            ' container can also be Nothing if it was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form releases its window handle and child controls here.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
