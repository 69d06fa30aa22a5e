' Declares the designer-side half of the Orders window: labels and text boxes for eight numbered
' extra fields, each with a name box and a value box, five more value boxes without the 1 suffix,
' and a comment box. The constructor runs InitializeComponent once per new form, and Dispose
' releases the components container before handing off to the base form's own cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Orders
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods elsewhere in this partial class attach to these controls' events
    ''' with Handles clauses; each field stays Nothing until it is assigned.
    ''' </summary>
    Friend WithEvents Extra5FieldTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Extra4FieldTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Extra3FieldTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Extra2FieldTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Extra1FieldTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Extra1FieldLabel As System.Windows.Forms.Label
    Friend WithEvents Extra8FieldLabel As System.Windows.Forms.Label
    Friend WithEvents Extra7FieldLabel As System.Windows.Forms.Label
    Friend WithEvents Extra6FieldLabel As System.Windows.Forms.Label
    Friend WithEvents Extra5FieldLabel As System.Windows.Forms.Label
    Friend WithEvents Extra4FieldLabel As System.Windows.Forms.Label
    Friend WithEvents Extra3FieldLabel As System.Windows.Forms.Label
    Friend WithEvents Extra2FieldLabel As System.Windows.Forms.Label
    Friend WithEvents Extra8FieldNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Extra7FieldNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Extra6FieldNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Extra5FieldNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Extra4FieldNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Extra3FieldNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Extra2FieldNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Extra1FieldNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Extra8FieldTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Extra7FieldTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Extra6FieldTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Extra5FieldTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Extra4FieldTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Extra3FieldTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Extra2FieldTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Extra1FieldTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CommentTextBox1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Class-level Dim fields are private to the form and start at 0, so only code in this class
    ''' can change them.
    ''' </summary>
    Dim checkPrint As Integer
    Dim vLasID As Long

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees MyBase.Dispose still runs even if disposing the container throws.
        Try
            ' A False disposing value means finalizer cleanup, where managed objects are left
            ' alone; components is Nothing until something creates it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
