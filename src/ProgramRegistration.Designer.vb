<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgramRegistration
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProgramRegistration))
        Me.RegistrationButton = New System.Windows.Forms.Button()
        Me.ContinueFreeButton = New System.Windows.Forms.Button()
        Me.BuyNowButton = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.RegistrationTextBox = New System.Windows.Forms.TextBox()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.DaysLeftProgressBar = New System.Windows.Forms.ProgressBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AppUsedLabel = New System.Windows.Forms.Label()
        Me.DateTodayLabel = New System.Windows.Forms.Label()
        Me.DaysLeftLabel = New System.Windows.Forms.Label()
        Me.StartDateLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RegistrationButton
        '
        Me.RegistrationButton.AccessibleDescription = Nothing
        Me.RegistrationButton.AccessibleName = Nothing
        resources.ApplyResources(Me.RegistrationButton, "RegistrationButton")
        Me.RegistrationButton.BackgroundImage = Nothing
        Me.RegistrationButton.Font = Nothing
        Me.RegistrationButton.Name = "RegistrationButton"
        '
        'ContinueFreeButton
        '
        Me.ContinueFreeButton.AccessibleDescription = Nothing
        Me.ContinueFreeButton.AccessibleName = Nothing
        resources.ApplyResources(Me.ContinueFreeButton, "ContinueFreeButton")
        Me.ContinueFreeButton.BackgroundImage = Nothing
        Me.ContinueFreeButton.Font = Nothing
        Me.ContinueFreeButton.Name = "ContinueFreeButton"
        '
        'BuyNowButton
        '
        Me.BuyNowButton.AccessibleDescription = Nothing
        Me.BuyNowButton.AccessibleName = Nothing
        resources.ApplyResources(Me.BuyNowButton, "BuyNowButton")
        Me.BuyNowButton.BackgroundImage = Nothing
        Me.BuyNowButton.Font = Nothing
        Me.BuyNowButton.Name = "BuyNowButton"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.AccessibleDescription = Nothing
        Me.ButtonCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.BackgroundImage = Nothing
        Me.ButtonCancel.Font = Nothing
        Me.ButtonCancel.Name = "ButtonCancel"
        '
        'RegistrationTextBox
        '
        Me.RegistrationTextBox.AccessibleDescription = Nothing
        Me.RegistrationTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.RegistrationTextBox, "RegistrationTextBox")
        Me.RegistrationTextBox.BackgroundImage = Nothing
        Me.RegistrationTextBox.Font = Nothing
        Me.RegistrationTextBox.Name = "RegistrationTextBox"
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
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Font = Nothing
        Me.Label2.Name = "Label2"
        '
        'NameLabel
        '
        Me.NameLabel.AccessibleDescription = Nothing
        Me.NameLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.NameLabel, "NameLabel")
        Me.NameLabel.Font = Nothing
        Me.NameLabel.Name = "NameLabel"
        '
        'DaysLeftProgressBar
        '
        Me.DaysLeftProgressBar.AccessibleDescription = Nothing
        Me.DaysLeftProgressBar.AccessibleName = Nothing
        resources.ApplyResources(Me.DaysLeftProgressBar, "DaysLeftProgressBar")
        Me.DaysLeftProgressBar.BackgroundImage = Nothing
        Me.DaysLeftProgressBar.Font = Nothing
        Me.DaysLeftProgressBar.Name = "DaysLeftProgressBar"
        Me.DaysLeftProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.AppUsedLabel)
        Me.GroupBox1.Controls.Add(Me.DateTodayLabel)
        Me.GroupBox1.Controls.Add(Me.DaysLeftLabel)
        Me.GroupBox1.Controls.Add(Me.StartDateLabel)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Font = Nothing
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Font = Nothing
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Font = Nothing
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Font = Nothing
        Me.Label6.Name = "Label6"
        '
        'AppUsedLabel
        '
        Me.AppUsedLabel.AccessibleDescription = Nothing
        Me.AppUsedLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.AppUsedLabel, "AppUsedLabel")
        Me.AppUsedLabel.Font = Nothing
        Me.AppUsedLabel.Name = "AppUsedLabel"
        '
        'DateTodayLabel
        '
        Me.DateTodayLabel.AccessibleDescription = Nothing
        Me.DateTodayLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.DateTodayLabel, "DateTodayLabel")
        Me.DateTodayLabel.Font = Nothing
        Me.DateTodayLabel.Name = "DateTodayLabel"
        '
        'DaysLeftLabel
        '
        Me.DaysLeftLabel.AccessibleDescription = Nothing
        Me.DaysLeftLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.DaysLeftLabel, "DaysLeftLabel")
        Me.DaysLeftLabel.Font = Nothing
        Me.DaysLeftLabel.Name = "DaysLeftLabel"
        '
        'StartDateLabel
        '
        Me.StartDateLabel.AccessibleDescription = Nothing
        Me.StartDateLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.StartDateLabel, "StartDateLabel")
        Me.StartDateLabel.Font = Nothing
        Me.StartDateLabel.Name = "StartDateLabel"
        '
        'ProgramRegistration
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.RegistrationButton)
        Me.Controls.Add(Me.ContinueFreeButton)
        Me.Controls.Add(Me.BuyNowButton)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.RegistrationTextBox)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.DaysLeftProgressBar)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ProgramRegistration"
        Me.ShowInTaskbar = False
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RegistrationButton As System.Windows.Forms.Button
    Friend WithEvents ContinueFreeButton As System.Windows.Forms.Button
    Friend WithEvents BuyNowButton As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents RegistrationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents DaysLeftProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents DaysLeftLabel As System.Windows.Forms.Label
    Friend WithEvents AppUsedLabel As System.Windows.Forms.Label
    Friend WithEvents DateTodayLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
