<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgressFTP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProgressFTP))
        Me.lblIsBusy = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.lblPeak = New System.Windows.Forms.Label
        Me.lblAvg = New System.Windows.Forms.Label
        Me.lblCurrent = New System.Windows.Forms.Label
        Me.lblTimeRemaining = New System.Windows.Forms.Label
        Me.lblElapsed = New System.Windows.Forms.Label
        Me.lblRemaining = New System.Windows.Forms.Label
        Me.lblTransfered = New System.Windows.Forms.Label
        Me.label7 = New System.Windows.Forms.Label
        Me.label5 = New System.Windows.Forms.Label
        Me.label6 = New System.Windows.Forms.Label
        Me.label3 = New System.Windows.Forms.Label
        Me.label4 = New System.Windows.Forms.Label
        Me.progressBar = New System.Windows.Forms.ProgressBar
        Me.label2 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.groupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblIsBusy
        '
        resources.ApplyResources(Me.lblIsBusy, "lblIsBusy")
        Me.lblIsBusy.Name = "lblIsBusy"
        '
        'btnClose
        '
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.Name = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.lblPeak)
        Me.groupBox1.Controls.Add(Me.lblAvg)
        Me.groupBox1.Controls.Add(Me.lblCurrent)
        Me.groupBox1.Controls.Add(Me.lblTimeRemaining)
        Me.groupBox1.Controls.Add(Me.lblElapsed)
        Me.groupBox1.Controls.Add(Me.lblRemaining)
        Me.groupBox1.Controls.Add(Me.lblTransfered)
        Me.groupBox1.Controls.Add(Me.label7)
        Me.groupBox1.Controls.Add(Me.label5)
        Me.groupBox1.Controls.Add(Me.label6)
        Me.groupBox1.Controls.Add(Me.label3)
        Me.groupBox1.Controls.Add(Me.label4)
        Me.groupBox1.Controls.Add(Me.progressBar)
        Me.groupBox1.Controls.Add(Me.label2)
        Me.groupBox1.Controls.Add(Me.label1)
        resources.ApplyResources(Me.groupBox1, "groupBox1")
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.TabStop = False
        '
        'lblPeak
        '
        resources.ApplyResources(Me.lblPeak, "lblPeak")
        Me.lblPeak.Name = "lblPeak"
        '
        'lblAvg
        '
        resources.ApplyResources(Me.lblAvg, "lblAvg")
        Me.lblAvg.Name = "lblAvg"
        '
        'lblCurrent
        '
        resources.ApplyResources(Me.lblCurrent, "lblCurrent")
        Me.lblCurrent.Name = "lblCurrent"
        '
        'lblTimeRemaining
        '
        resources.ApplyResources(Me.lblTimeRemaining, "lblTimeRemaining")
        Me.lblTimeRemaining.Name = "lblTimeRemaining"
        '
        'lblElapsed
        '
        resources.ApplyResources(Me.lblElapsed, "lblElapsed")
        Me.lblElapsed.Name = "lblElapsed"
        '
        'lblRemaining
        '
        resources.ApplyResources(Me.lblRemaining, "lblRemaining")
        Me.lblRemaining.Name = "lblRemaining"
        '
        'lblTransfered
        '
        resources.ApplyResources(Me.lblTransfered, "lblTransfered")
        Me.lblTransfered.Name = "lblTransfered"
        '
        'label7
        '
        resources.ApplyResources(Me.label7, "label7")
        Me.label7.Name = "label7"
        '
        'label5
        '
        resources.ApplyResources(Me.label5, "label5")
        Me.label5.Name = "label5"
        '
        'label6
        '
        resources.ApplyResources(Me.label6, "label6")
        Me.label6.Name = "label6"
        '
        'label3
        '
        resources.ApplyResources(Me.label3, "label3")
        Me.label3.Name = "label3"
        '
        'label4
        '
        resources.ApplyResources(Me.label4, "label4")
        Me.label4.Name = "label4"
        '
        'progressBar
        '
        resources.ApplyResources(Me.progressBar, "progressBar")
        Me.progressBar.Name = "progressBar"
        Me.progressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'label2
        '
        resources.ApplyResources(Me.label2, "label2")
        Me.label2.Name = "label2"
        '
        'label1
        '
        resources.ApplyResources(Me.label1, "label1")
        Me.label1.Name = "label1"
        '
        'ProgressFTP
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblIsBusy)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.groupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ProgressFTP"
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents lblIsBusy As System.Windows.Forms.Label
    Private WithEvents btnClose As System.Windows.Forms.Button
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents lblPeak As System.Windows.Forms.Label
    Private WithEvents lblAvg As System.Windows.Forms.Label
    Private WithEvents lblCurrent As System.Windows.Forms.Label
    Private WithEvents lblTimeRemaining As System.Windows.Forms.Label
    Private WithEvents lblElapsed As System.Windows.Forms.Label
    Private WithEvents lblRemaining As System.Windows.Forms.Label
    Private WithEvents lblTransfered As System.Windows.Forms.Label
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents progressBar As System.Windows.Forms.ProgressBar
End Class
