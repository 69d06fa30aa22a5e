<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LocationEditor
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
        Dim LocationLabel As System.Windows.Forms.Label
        Dim Met_1Label As System.Windows.Forms.Label
        Dim Met_2Label As System.Windows.Forms.Label
        Dim Met_3Label As System.Windows.Forms.Label
        Dim Met_4Label As System.Windows.Forms.Label
        Dim Met_5Label As System.Windows.Forms.Label
        Dim Tax_1Label As System.Windows.Forms.Label
        Dim Tax_2Label As System.Windows.Forms.Label
        Dim Tax_3Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LocationEditor))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.LocationTextBox = New System.Windows.Forms.TextBox()
        Me.Met_1TextBox = New System.Windows.Forms.TextBox()
        Me.Met_2TextBox = New System.Windows.Forms.TextBox()
        Me.Met_3TextBox = New System.Windows.Forms.TextBox()
        Me.Met_4TextBox = New System.Windows.Forms.TextBox()
        Me.Met_5TextBox = New System.Windows.Forms.TextBox()
        Me.Tax_1TextBox = New System.Windows.Forms.TextBox()
        Me.Tax_2TextBox = New System.Windows.Forms.TextBox()
        Me.Tax_3TextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBoxNew = New System.Windows.Forms.TextBox()
        Me.MethodPanel = New System.Windows.Forms.Panel()
        Me.TaxPanel = New System.Windows.Forms.Panel()
        LocationLabel = New System.Windows.Forms.Label()
        Met_1Label = New System.Windows.Forms.Label()
        Met_2Label = New System.Windows.Forms.Label()
        Met_3Label = New System.Windows.Forms.Label()
        Met_4Label = New System.Windows.Forms.Label()
        Met_5Label = New System.Windows.Forms.Label()
        Tax_1Label = New System.Windows.Forms.Label()
        Tax_2Label = New System.Windows.Forms.Label()
        Tax_3Label = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.MethodPanel.SuspendLayout()
        Me.TaxPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'LocationLabel
        '
        resources.ApplyResources(LocationLabel, "LocationLabel")
        LocationLabel.Name = "LocationLabel"
        '
        'Met_1Label
        '
        resources.ApplyResources(Met_1Label, "Met_1Label")
        Met_1Label.Name = "Met_1Label"
        '
        'Met_2Label
        '
        resources.ApplyResources(Met_2Label, "Met_2Label")
        Met_2Label.Name = "Met_2Label"
        '
        'Met_3Label
        '
        resources.ApplyResources(Met_3Label, "Met_3Label")
        Met_3Label.Name = "Met_3Label"
        '
        'Met_4Label
        '
        resources.ApplyResources(Met_4Label, "Met_4Label")
        Met_4Label.Name = "Met_4Label"
        '
        'Met_5Label
        '
        resources.ApplyResources(Met_5Label, "Met_5Label")
        Met_5Label.Name = "Met_5Label"
        '
        'Tax_1Label
        '
        resources.ApplyResources(Tax_1Label, "Tax_1Label")
        Tax_1Label.Name = "Tax_1Label"
        '
        'Tax_2Label
        '
        resources.ApplyResources(Tax_2Label, "Tax_2Label")
        Tax_2Label.Name = "Tax_2Label"
        '
        'Tax_3Label
        '
        resources.ApplyResources(Tax_3Label, "Tax_3Label")
        Tax_3Label.Name = "Tax_3Label"
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'OK_Button
        '
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.Name = "OK_Button"
        '
        'Cancel_Button
        '
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'LocationTextBox
        '
        resources.ApplyResources(Me.LocationTextBox, "LocationTextBox")
        Me.LocationTextBox.Name = "LocationTextBox"
        '
        'Met_1TextBox
        '
        resources.ApplyResources(Me.Met_1TextBox, "Met_1TextBox")
        Me.Met_1TextBox.Name = "Met_1TextBox"
        '
        'Met_2TextBox
        '
        resources.ApplyResources(Me.Met_2TextBox, "Met_2TextBox")
        Me.Met_2TextBox.Name = "Met_2TextBox"
        '
        'Met_3TextBox
        '
        resources.ApplyResources(Me.Met_3TextBox, "Met_3TextBox")
        Me.Met_3TextBox.Name = "Met_3TextBox"
        '
        'Met_4TextBox
        '
        resources.ApplyResources(Me.Met_4TextBox, "Met_4TextBox")
        Me.Met_4TextBox.Name = "Met_4TextBox"
        '
        'Met_5TextBox
        '
        resources.ApplyResources(Me.Met_5TextBox, "Met_5TextBox")
        Me.Met_5TextBox.Name = "Met_5TextBox"
        '
        'Tax_1TextBox
        '
        resources.ApplyResources(Me.Tax_1TextBox, "Tax_1TextBox")
        Me.Tax_1TextBox.Name = "Tax_1TextBox"
        '
        'Tax_2TextBox
        '
        resources.ApplyResources(Me.Tax_2TextBox, "Tax_2TextBox")
        Me.Tax_2TextBox.Name = "Tax_2TextBox"
        '
        'Tax_3TextBox
        '
        resources.ApplyResources(Me.Tax_3TextBox, "Tax_3TextBox")
        Me.Tax_3TextBox.Name = "Tax_3TextBox"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LocationTextBox)
        Me.GroupBox1.Controls.Add(Me.TextBoxNew)
        Me.GroupBox1.Controls.Add(Me.MethodPanel)
        Me.GroupBox1.Controls.Add(Me.TaxPanel)
        Me.GroupBox1.Controls.Add(LocationLabel)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'TextBoxNew
        '
        resources.ApplyResources(Me.TextBoxNew, "TextBoxNew")
        Me.TextBoxNew.Name = "TextBoxNew"
        '
        'MethodPanel
        '
        Me.MethodPanel.Controls.Add(Met_1Label)
        Me.MethodPanel.Controls.Add(Me.Met_1TextBox)
        Me.MethodPanel.Controls.Add(Met_2Label)
        Me.MethodPanel.Controls.Add(Me.Met_2TextBox)
        Me.MethodPanel.Controls.Add(Met_3Label)
        Me.MethodPanel.Controls.Add(Me.Met_5TextBox)
        Me.MethodPanel.Controls.Add(Me.Met_3TextBox)
        Me.MethodPanel.Controls.Add(Met_5Label)
        Me.MethodPanel.Controls.Add(Met_4Label)
        Me.MethodPanel.Controls.Add(Me.Met_4TextBox)
        resources.ApplyResources(Me.MethodPanel, "MethodPanel")
        Me.MethodPanel.Name = "MethodPanel"
        '
        'TaxPanel
        '
        Me.TaxPanel.Controls.Add(Me.Tax_3TextBox)
        Me.TaxPanel.Controls.Add(Tax_3Label)
        Me.TaxPanel.Controls.Add(Me.Tax_2TextBox)
        Me.TaxPanel.Controls.Add(Tax_2Label)
        Me.TaxPanel.Controls.Add(Me.Tax_1TextBox)
        Me.TaxPanel.Controls.Add(Tax_1Label)
        resources.ApplyResources(Me.TaxPanel, "TaxPanel")
        Me.TaxPanel.Name = "TaxPanel"
        '
        'LocationEditor
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LocationEditor"
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MethodPanel.ResumeLayout(False)
        Me.MethodPanel.PerformLayout()
        Me.TaxPanel.ResumeLayout(False)
        Me.TaxPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents LocationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Met_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Met_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Met_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Met_4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Met_5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tax_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tax_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tax_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MethodPanel As System.Windows.Forms.Panel
    Friend WithEvents TaxPanel As System.Windows.Forms.Panel
    Friend WithEvents TextBoxNew As System.Windows.Forms.TextBox
End Class
