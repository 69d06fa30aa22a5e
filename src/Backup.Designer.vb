<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Backup
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FolderTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonChange = New System.Windows.Forms.Button()
        Me.ButtonBackup = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 20)
        Me.Label1.Text = "Save a backup (.scs) of the open database in this folder:"
        '
        'FolderTextBox
        '
        Me.FolderTextBox.Location = New System.Drawing.Point(12, 40)
        Me.FolderTextBox.Name = "FolderTextBox"
        Me.FolderTextBox.Size = New System.Drawing.Size(360, 20)
        '
        'ButtonChange
        '
        Me.ButtonChange.Location = New System.Drawing.Point(378, 38)
        Me.ButtonChange.Name = "ButtonChange"
        Me.ButtonChange.Size = New System.Drawing.Size(34, 23)
        Me.ButtonChange.Text = "..."
        '
        'ButtonBackup
        '
        Me.ButtonBackup.Location = New System.Drawing.Point(256, 75)
        Me.ButtonBackup.Name = "ButtonBackup"
        Me.ButtonBackup.Size = New System.Drawing.Size(75, 23)
        Me.ButtonBackup.Text = "Back Up"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(337, 75)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.Text = "Cancel"
        '
        'Backup
        '
        Me.ClientSize = New System.Drawing.Size(424, 110)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FolderTextBox)
        Me.Controls.Add(Me.ButtonChange)
        Me.Controls.Add(Me.ButtonBackup)
        Me.Controls.Add(Me.ButtonCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Backup"
        Me.Text = "Backup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FolderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonChange As System.Windows.Forms.Button
    Friend WithEvents ButtonBackup As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
