' Holds the product browser form's control fields, its construction and disposal, and its
' form-level working state. The constructor calls InitializeComponent. Dispose releases the
' components container before handing off to the base form. Every control field is Friend
' WithEvents, so other code in the assembly can reach it, and any Handles clause on it is rewired
' automatically whenever the field is reassigned. Counters, flags and arrays get their starting
' values when the instance is created, before the constructor body runs. The GDI BitBlt import is
' Shared, so all instances use it.
Imports System.ComponentModel
Imports ICSharpCode.SharpZipLib.Zip
Imports System.Runtime.InteropServices
Imports VALVOFEN.DemoStore6DataSet
Imports VALVOFEN.DemoStore6DataSetTableAdapters
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProductBrowser
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Control fields are Nothing until something assigns them, so any code added here that touches
    ''' controls must come after InitializeComponent; field initializers such as vNewProductID = 1
    ''' have already run by this point.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure MyBase.Dispose still runs if disposing the container throws,
        ' so the form's own handle and base resources are released anyway.
        Try
            ' components stays Nothing when nothing was added to a container, hence the check.
            ' When disposing is False the call comes from finalization, and other managed objects
            ' must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The same disposing flag is passed on so the base form makes the same
            ' managed-versus-unmanaged choice.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProductsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CategoryBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents CategoryBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CategoryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CatPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CatCtrlTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A PrintDocument raises PrintPage once per page, and a handler sets HasMorePages to True to
    ''' request another page.
    ''' </summary>
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' A ToolStripSplitButton raises ButtonClick for its main face and DropDownItemClicked for an
    ''' item picked from its drop-down, so the two paths are handled separately.
    ''' </summary>
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents PrintImageButton As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintCategoriesButton As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintProductsButton As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A BindingSource tracks a current position over its data, and an in-progress row edit reaches
    ''' the table only after EndEdit is called on it, so saving through a table adapter should
    ''' follow that call.
    ''' </summary>
    Friend WithEvents OptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OptionsTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.OptionsTableAdapter
    Friend WithEvents OptionsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OptionsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExImagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExImagesTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.ExImagesTableAdapter
    Friend WithEvents ExImagesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton17 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton18 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExImagesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    ''' <summary>
    ''' In the check box columns, a tick is committed to the bound row only when the cell leaves
    ''' edit mode or CommitEdit is called.
    ''' </summary>
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn8 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn11 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn12 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn13 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn15 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn

#Region " Variables & Arrays "
    Private Print_Image As Image 'FOR IMAGE PRINTING
    ''' <summary>
    ''' Declared WithEvents so the manager's events can be handled on this form; it is Nothing until
    ''' assigned.
    ''' </summary>
    Friend WithEvents frmUndoRedoManager As UndoRedoManager
    ''' <summary>
    ''' These counters start at 1 rather than 0, and each form instance gets its own copy.
    ''' </summary>
    Dim vNewProductID As Integer = 1
    Dim vNewProductPosition As Integer = 1
    Dim vNewCategoryID As Integer = 1
    Dim vNewCatPosition As Integer = 1
    Dim vTotalProductCount As Integer = 0
    Dim vExpandAll As Boolean = False
    ''' <summary>
    ''' VB array bounds are inclusive, so (2) gives three slots, indexes 0 to 2, each holding
    ''' Nothing until assigned.
    ''' </summary>
    Dim vCatPathArray(2) As String
    Dim vCatIDArray(2) As String
    Dim vDiscountIDArray(2) As String
    Dim vCouponIDArray(2) As String
    ''' <summary>
    ''' Copies an nWidth by nHeight pixel rectangle from hdcSrc at (nXSrc, nYSrc) to hdcDest at
    ''' (nXDest, nYDest), combining pixels according to the dwRop raster-operation code. For
    ''' example, 100 by 50 from (0, 0) to (10, 20) fills destination pixels 10 to 109 across and 20
    ''' to 69 down. A False return means failure, and SetLastError lets Marshal.GetLastWin32Error
    ''' give the reason. Both device-context handles must be valid for the call.
    ''' </summary>
    <DllImport("GDI32.DLL", EntryPoint:="BitBlt", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Shared Function BitBlt(ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    End Function
#End Region

End Class
