<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OnLineUpdate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OnLineUpdate))
        Me.InstallButton = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.LabelInfo = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtProxyHost = New System.Windows.Forms.TextBox
        Me.label12 = New System.Windows.Forms.Label
        Me.txtProxyPass = New System.Windows.Forms.TextBox
        Me.label13 = New System.Windows.Forms.Label
        Me.txtProxyUser = New System.Windows.Forms.TextBox
        Me.label11 = New System.Windows.Forms.Label
        Me.ButtonUpdate = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'InstallButton
        '
        Me.InstallButton.AccessibleDescription = Nothing
        Me.InstallButton.AccessibleName = Nothing
        resources.ApplyResources(Me.InstallButton, "InstallButton")
        Me.InstallButton.BackgroundImage = Nothing
        Me.InstallButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.InstallButton.Font = Nothing
        Me.InstallButton.Name = "InstallButton"
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = Nothing
        Me.TabControl1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.BackgroundImage = Nothing
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = Nothing
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = Nothing
        Me.TabPage1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.BackgroundImage = Nothing
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.lblStatus)
        Me.TabPage1.Controls.Add(Me.LabelInfo)
        Me.TabPage1.Font = Nothing
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'lblStatus
        '
        Me.lblStatus.AccessibleDescription = Nothing
        Me.lblStatus.AccessibleName = Nothing
        resources.ApplyResources(Me.lblStatus, "lblStatus")
        Me.lblStatus.Name = "lblStatus"
        '
        'LabelInfo
        '
        Me.LabelInfo.AccessibleDescription = Nothing
        Me.LabelInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelInfo, "LabelInfo")
        Me.LabelInfo.BackColor = System.Drawing.Color.Beige
        Me.LabelInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelInfo.Name = "LabelInfo"
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = Nothing
        Me.TabPage2.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.BackgroundImage = Nothing
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Font = Nothing
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.txtProxyHost)
        Me.GroupBox1.Controls.Add(Me.label12)
        Me.GroupBox1.Controls.Add(Me.txtProxyPass)
        Me.GroupBox1.Controls.Add(Me.label13)
        Me.GroupBox1.Controls.Add(Me.txtProxyUser)
        Me.GroupBox1.Controls.Add(Me.label11)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'txtProxyHost
        '
        Me.txtProxyHost.AccessibleDescription = Nothing
        Me.txtProxyHost.AccessibleName = Nothing
        resources.ApplyResources(Me.txtProxyHost, "txtProxyHost")
        Me.txtProxyHost.BackgroundImage = Nothing
        Me.txtProxyHost.Font = Nothing
        Me.txtProxyHost.Name = "txtProxyHost"
        '
        'label12
        '
        Me.label12.AccessibleDescription = Nothing
        Me.label12.AccessibleName = Nothing
        resources.ApplyResources(Me.label12, "label12")
        Me.label12.Font = Nothing
        Me.label12.Name = "label12"
        '
        'txtProxyPass
        '
        Me.txtProxyPass.AccessibleDescription = Nothing
        Me.txtProxyPass.AccessibleName = Nothing
        resources.ApplyResources(Me.txtProxyPass, "txtProxyPass")
        Me.txtProxyPass.BackgroundImage = Nothing
        Me.txtProxyPass.Font = Nothing
        Me.txtProxyPass.Name = "txtProxyPass"
        '
        'label13
        '
        Me.label13.AccessibleDescription = Nothing
        Me.label13.AccessibleName = Nothing
        resources.ApplyResources(Me.label13, "label13")
        Me.label13.Font = Nothing
        Me.label13.Name = "label13"
        '
        'txtProxyUser
        '
        Me.txtProxyUser.AccessibleDescription = Nothing
        Me.txtProxyUser.AccessibleName = Nothing
        resources.ApplyResources(Me.txtProxyUser, "txtProxyUser")
        Me.txtProxyUser.BackgroundImage = Nothing
        Me.txtProxyUser.Font = Nothing
        Me.txtProxyUser.Name = "txtProxyUser"
        '
        'label11
        '
        Me.label11.AccessibleDescription = Nothing
        Me.label11.AccessibleName = Nothing
        resources.ApplyResources(Me.label11, "label11")
        Me.label11.Font = Nothing
        Me.label11.Name = "label11"
        '
        'ButtonUpdate
        '
        Me.ButtonUpdate.AccessibleDescription = Nothing
        Me.ButtonUpdate.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonUpdate, "ButtonUpdate")
        Me.ButtonUpdate.BackgroundImage = Nothing
        Me.ButtonUpdate.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonUpdate.Font = Nothing
        Me.ButtonUpdate.Name = "ButtonUpdate"
        '
        'ButCancel
        '
        Me.ButCancel.AccessibleDescription = Nothing
        Me.ButCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.ButCancel, "ButCancel")
        Me.ButCancel.BackgroundImage = Nothing
        Me.ButCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButCancel.Font = Nothing
        Me.ButCancel.Name = "ButCancel"
        '
        'OnLineUpdate
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.ButCancel)
        Me.Controls.Add(Me.ButtonUpdate)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.InstallButton)
        Me.Font = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OnLineUpdate"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InstallButton As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonUpdate As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents LabelInfo As System.Windows.Forms.Label
    Private WithEvents txtProxyHost As System.Windows.Forms.TextBox
    Private WithEvents label12 As System.Windows.Forms.Label
    Private WithEvents txtProxyPass As System.Windows.Forms.TextBox
    Private WithEvents label13 As System.Windows.Forms.Label
    Private WithEvents txtProxyUser As System.Windows.Forms.TextBox
    Private WithEvents label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButCancel As System.Windows.Forms.Button
End Class
