<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExtraImagesEditor
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExtraImagesEditor))
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonApply = New System.Windows.Forms.Button
        Me.txtRedo = New System.Windows.Forms.TextBox
        Me.txtUndo = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CaptionTextBox = New System.Windows.Forms.TextBox
        Me.ButtonGetImageS = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ExImageIDTextBox = New System.Windows.Forms.TextBox
        Me.TextBoxNew = New System.Windows.Forms.TextBox
        Me.FileNameTextBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonOK, "ButtonOK")
        Me.ButtonOK.Name = "ButtonOK"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.Name = "ButtonCancel"
        '
        'ButtonApply
        '
        Me.ButtonApply.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonApply, "ButtonApply")
        Me.ButtonApply.Name = "ButtonApply"
        '
        'txtRedo
        '
        resources.ApplyResources(Me.txtRedo, "txtRedo")
        Me.txtRedo.Name = "txtRedo"
        Me.txtRedo.ReadOnly = True
        '
        'txtUndo
        '
        resources.ApplyResources(Me.txtUndo, "txtUndo")
        Me.txtUndo.Name = "txtUndo"
        Me.txtUndo.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CaptionTextBox)
        Me.GroupBox1.Controls.Add(Me.ButtonGetImageS)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.ExImageIDTextBox)
        Me.GroupBox1.Controls.Add(Me.TextBoxNew)
        Me.GroupBox1.Controls.Add(Me.FileNameTextBox)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'CaptionTextBox
        '
        resources.ApplyResources(Me.CaptionTextBox, "CaptionTextBox")
        Me.CaptionTextBox.Name = "CaptionTextBox"
        '
        'ButtonGetImageS
        '
        Me.ButtonGetImageS.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.ButtonGetImageS, "ButtonGetImageS")
        Me.ButtonGetImageS.Name = "ButtonGetImageS"
        Me.ButtonGetImageS.Tag = ""
        Me.ButtonGetImageS.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ExImageIDTextBox
        '
        resources.ApplyResources(Me.ExImageIDTextBox, "ExImageIDTextBox")
        Me.ExImageIDTextBox.Name = "ExImageIDTextBox"
        '
        'TextBoxNew
        '
        resources.ApplyResources(Me.TextBoxNew, "TextBoxNew")
        Me.TextBoxNew.Name = "TextBoxNew"
        '
        'FileNameTextBox
        '
        Me.FileNameTextBox.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.FileNameTextBox, "FileNameTextBox")
        Me.FileNameTextBox.Name = "FileNameTextBox"
        Me.FileNameTextBox.ReadOnly = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Name = "Label2"
        '
        'ExtraImagesEditor
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonApply)
        Me.Controls.Add(Me.txtRedo)
        Me.Controls.Add(Me.txtUndo)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ExtraImagesEditor"
        Me.ShowInTaskbar = False
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonApply As System.Windows.Forms.Button
    Friend WithEvents txtRedo As System.Windows.Forms.TextBox
    Friend WithEvents txtUndo As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CaptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExImageIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNew As System.Windows.Forms.TextBox
    Friend WithEvents FileNameTextBox As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonGetImageS As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
