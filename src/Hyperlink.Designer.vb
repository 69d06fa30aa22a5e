<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hyperlink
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Hyperlink))
        Me._lblLabels_13 = New System.Windows.Forms.Label()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.URLTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TopLinkCheckBox = New System.Windows.Forms.CheckBox()
        Me.DisableLinkCheckBox = New System.Windows.Forms.CheckBox()
        Me.LinkTypeTextBox = New System.Windows.Forms.ComboBox()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonApply = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBoxNew = New System.Windows.Forms.TextBox()
        Me.txtRedo = New System.Windows.Forms.TextBox()
        Me.txtUndo = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        '_lblLabels_13
        '
        Me._lblLabels_13.AccessibleDescription = Nothing
        Me._lblLabels_13.AccessibleName = Nothing
        resources.ApplyResources(Me._lblLabels_13, "_lblLabels_13")
        Me._lblLabels_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblLabels_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabels_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabels_13.Name = "_lblLabels_13"
        '
        'NameTextBox
        '
        Me.NameTextBox.AccessibleDescription = Nothing
        Me.NameTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.NameTextBox, "NameTextBox")
        Me.NameTextBox.BackgroundImage = Nothing
        Me.NameTextBox.Font = Nothing
        Me.NameTextBox.Name = "NameTextBox"
        '
        'URLTextBox
        '
        Me.URLTextBox.AccessibleDescription = Nothing
        Me.URLTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.URLTextBox, "URLTextBox")
        Me.URLTextBox.BackgroundImage = Nothing
        Me.URLTextBox.Font = Nothing
        Me.URLTextBox.Name = "URLTextBox"
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Name = "Label2"
        '
        'TopLinkCheckBox
        '
        Me.TopLinkCheckBox.AccessibleDescription = Nothing
        Me.TopLinkCheckBox.AccessibleName = Nothing
        resources.ApplyResources(Me.TopLinkCheckBox, "TopLinkCheckBox")
        Me.TopLinkCheckBox.BackgroundImage = Nothing
        Me.TopLinkCheckBox.Font = Nothing
        Me.TopLinkCheckBox.Name = "TopLinkCheckBox"
        Me.TopLinkCheckBox.UseVisualStyleBackColor = True
        '
        'DisableLinkCheckBox
        '
        Me.DisableLinkCheckBox.AccessibleDescription = Nothing
        Me.DisableLinkCheckBox.AccessibleName = Nothing
        resources.ApplyResources(Me.DisableLinkCheckBox, "DisableLinkCheckBox")
        Me.DisableLinkCheckBox.BackgroundImage = Nothing
        Me.DisableLinkCheckBox.Font = Nothing
        Me.DisableLinkCheckBox.Name = "DisableLinkCheckBox"
        Me.DisableLinkCheckBox.UseVisualStyleBackColor = True
        '
        'LinkTypeTextBox
        '
        Me.LinkTypeTextBox.AccessibleDescription = Nothing
        Me.LinkTypeTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkTypeTextBox, "LinkTypeTextBox")
        Me.LinkTypeTextBox.BackgroundImage = Nothing
        Me.LinkTypeTextBox.Font = Nothing
        Me.LinkTypeTextBox.FormattingEnabled = True
        Me.LinkTypeTextBox.Items.AddRange(New Object() {resources.GetString("LinkTypeTextBox.Items"), resources.GetString("LinkTypeTextBox.Items1"), resources.GetString("LinkTypeTextBox.Items2")})
        Me.LinkTypeTextBox.Name = "LinkTypeTextBox"
        '
        'ButtonOK
        '
        Me.ButtonOK.AccessibleDescription = Nothing
        Me.ButtonOK.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonOK, "ButtonOK")
        Me.ButtonOK.BackgroundImage = Nothing
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonOK.Font = Nothing
        Me.ButtonOK.Name = "ButtonOK"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.AccessibleDescription = Nothing
        Me.ButtonCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.BackgroundImage = Nothing
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Font = Nothing
        Me.ButtonCancel.Name = "ButtonCancel"
        '
        'ButtonApply
        '
        Me.ButtonApply.AccessibleDescription = Nothing
        Me.ButtonApply.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonApply, "ButtonApply")
        Me.ButtonApply.BackgroundImage = Nothing
        Me.ButtonApply.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonApply.Font = Nothing
        Me.ButtonApply.Name = "ButtonApply"
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.NameTextBox)
        Me.GroupBox1.Controls.Add(Me.IDTextBox)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.TextBoxNew)
        Me.GroupBox1.Controls.Add(Me.LinkTypeTextBox)
        Me.GroupBox1.Controls.Add(Me._lblLabels_13)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TopLinkCheckBox)
        Me.GroupBox1.Controls.Add(Me.URLTextBox)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'IDTextBox
        '
        Me.IDTextBox.AccessibleDescription = Nothing
        Me.IDTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.IDTextBox, "IDTextBox")
        Me.IDTextBox.BackgroundImage = Nothing
        Me.IDTextBox.Font = Nothing
        Me.IDTextBox.Name = "IDTextBox"
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = Nothing
        Me.Button1.AccessibleName = Nothing
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.BackgroundImage = Nothing
        Me.Button1.Font = Nothing
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBoxNew
        '
        Me.TextBoxNew.AccessibleDescription = Nothing
        Me.TextBoxNew.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxNew, "TextBoxNew")
        Me.TextBoxNew.BackgroundImage = Nothing
        Me.TextBoxNew.Font = Nothing
        Me.TextBoxNew.Name = "TextBoxNew"
        '
        'txtRedo
        '
        Me.txtRedo.AccessibleDescription = Nothing
        Me.txtRedo.AccessibleName = Nothing
        resources.ApplyResources(Me.txtRedo, "txtRedo")
        Me.txtRedo.BackgroundImage = Nothing
        Me.txtRedo.Font = Nothing
        Me.txtRedo.Name = "txtRedo"
        Me.txtRedo.ReadOnly = True
        '
        'txtUndo
        '
        Me.txtUndo.AccessibleDescription = Nothing
        Me.txtUndo.AccessibleName = Nothing
        resources.ApplyResources(Me.txtUndo, "txtUndo")
        Me.txtUndo.BackgroundImage = Nothing
        Me.txtUndo.Font = Nothing
        Me.txtUndo.Name = "txtUndo"
        Me.txtUndo.ReadOnly = True
        '
        'Hyperlink
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonApply)
        Me.Controls.Add(Me.DisableLinkCheckBox)
        Me.Controls.Add(Me.txtRedo)
        Me.Controls.Add(Me.txtUndo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Hyperlink"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents _lblLabels_13 As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents URLTextBox As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TopLinkCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DisableLinkCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LinkTypeTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonApply As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBoxNew As System.Windows.Forms.TextBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtRedo As System.Windows.Forms.TextBox
    Friend WithEvents txtUndo As System.Windows.Forms.TextBox
End Class
