<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CategoryDescription
    Inherits System.Windows.Forms.Form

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

    ''' <summary>
    ''' Written plainly (not localizable): the first editor fills the rest of the form; docking
    ''' runs from the last added control, so the buttons, then the top editor, are laid out first.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.AxHTMLed1 = New AxrmpHTML.AxHTMLed
        Me.AxHTMLed2 = New AxrmpHTML.AxHTMLed
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Text = "Description"
        Me.AxHTMLed1.Dock = System.Windows.Forms.DockStyle.Top
        Me.AxHTMLed1.Height = 150
        Me.AxHTMLed1.Name = "AxHTMLed1"
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Text = "Complete description"
        Me.AxHTMLed2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxHTMLed2.Name = "AxHTMLed2"
        Me.ButtonOK.Location = New System.Drawing.Point(8, 6)
        Me.ButtonOK.Text = "OK"
        Me.ButtonCancel.Location = New System.Drawing.Point(90, 6)
        Me.ButtonCancel.Text = "Cancel"
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Height = 36
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButtonOK, Me.ButtonCancel})
        Me.ClientSize = New System.Drawing.Size(600, 450)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.AxHTMLed2, Me.Label2, Me.AxHTMLed1, Me.Label1, Me.Panel1})
        Me.Name = "CategoryDescription"
        Me.Text = "Category Description"
    End Sub

    Friend WithEvents AxHTMLed1 As AxrmpHTML.AxHTMLed
    Friend WithEvents AxHTMLed2 As AxrmpHTML.AxHTMLed
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
End Class
