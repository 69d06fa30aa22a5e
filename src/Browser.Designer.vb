<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Browser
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
        Me.ComboBoxAddress = New System.Windows.Forms.ComboBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'ComboBoxAddress
        '
        Me.ComboBoxAddress.Dock = System.Windows.Forms.DockStyle.Top
        Me.ComboBoxAddress.Name = "ComboBoxAddress"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        '
        'Browser
        '
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.ComboBoxAddress)
        Me.Name = "Browser"
        Me.Text = "Web Browser"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ComboBoxAddress As System.Windows.Forms.ComboBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
End Class
