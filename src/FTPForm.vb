Imports KellermanSoftware.NetFtpLibrary

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FTPForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the component
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose (disposing is True), not from
            ' the finalizer, and is skipped when it is Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same disposing flag on lets the base form release its handle and child
            ' controls the same way.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these with WithEvents lets methods with Handles clauses attach to their events,
    ''' and reassigning a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents DemoStore6DataSet As VALVOFEN.DemoStore6DataSet
    Friend WithEvents GeneralBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GeneralTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.GeneralTableAdapter
    Friend WithEvents TableAdapterManager As VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
    Friend WithEvents GeneralBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents GeneralBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ProgressTransfer As System.Windows.Forms.ProgressBar
    Friend WithEvents chkExpressUpload As System.Windows.Forms.CheckBox
    Friend WithEvents status As System.Windows.Forms.StatusStrip
    Friend WithEvents StripStatus As System.Windows.Forms.ToolStripStatusLabel

    ''' <summary>
    ''' The FTP type comes from the imported KellermanSoftware.NetFtpLibrary namespace.
    ''' </summary>
    Private _ftp As FTP
    ''' <summary>
    ''' A SortedList keeps its keys in ordinal-independent sorted string order, and adding a key
    ''' that is already present throws.
    ''' </summary>
    Private timeZones As SortedList(Of String, Integer)
    Private _CurrentLocalDirectory As String


    ''' <summary>
    ''' This is a second, independent copy of the three fields above; nothing here ties it to the
    ''' first, so each set must be assigned and used on its own.
    ''' </summary>
    Private _ftp2 As FTP
    Private timeZones2 As SortedList(Of String, Integer)
    Private _CurrentLocalDirectory2 As String

End Class
