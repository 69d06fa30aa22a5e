Partial Public Class PageEditor
    Inherits System.Windows.Forms.Form

    Private Sub FlashName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlashName.SelectedIndexChanged
        'FLASH
        If FlashName.Text = "Disable Flash" Or FlashName.Text = "Desativar Flash" Then
            ' Disabling the group box also disables every control inside it, whatever their own
            ' Enabled values.
            GroupBox7.Enabled = False
        Else
            GroupBox7.Enabled = True
            ' Re-enabled on every change because Slide Show 2 disables it below; this must run
            ' before the preview chain so that Slide Show 2 can disable it again afterwards.
            FlashEnableBgColorCheckBox.Enabled = True
        End If

        ' A name with no match here leaves the previous preview image in place.
        If FlashName.Text = "Disable Flash" Or FlashName.Text = "Desativar Flash" Then
            ShowImage("no_flash.jpg")
        ElseIf FlashName.Text = "3D Curve" Or FlashName.Text = "Curva 3D" Then

            ShowImage("3d_curve.jpg")
        ElseIf FlashName.Text = "Carousel" Or FlashName.Text = "Carrossel" Then
            ShowImage("carousel.jpg")
        ElseIf FlashName.Text = "Fisheye" Then
            ShowImage("fisheye1.jpg")
        ElseIf FlashName.Text = "Slide Show 1" Then
            ShowImage("slideshow1.jpg")
        ElseIf FlashName.Text = "Slide Show 2" Then
            ShowImage("slideshow2.jpg")
            ' Unchecking first raises CheckedChanged, which disables the colour label, text box
            ' and button before the box itself is locked.
            FlashEnableBgColorCheckBox.Checked = False
            FlashEnableBgColorCheckBox.Enabled = False
        End If

    End Sub


    Private Sub FlashEnableSizeCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlashEnableSizeCheckBox.CheckedChanged
        If FlashEnableSizeCheckBox.Checked = True Then
            FlashWidthLabel.Enabled = True
            FlashWidthTextBox.Enabled = True
            PxLabelW.Enabled = True
            FlashHeightLabel.Enabled = True
            FlashHeightTextBox.Enabled = True
            PxLabelH.Enabled = True
        Else
            FlashWidthLabel.Enabled = False
            FlashWidthTextBox.Enabled = False
            PxLabelW.Enabled = False
            FlashHeightLabel.Enabled = False
            FlashHeightTextBox.Enabled = False
            PxLabelH.Enabled = False
        End If
    End Sub

    Private Sub FlashEnableBgColorCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlashEnableBgColorCheckBox.CheckedChanged
        If FlashEnableBgColorCheckBox.Checked = True Then
            FlashBgColorLabel.Enabled = True
            FlashBgColorTextBox.Enabled = True
            ButtonGetColors.Enabled = True
        Else
            FlashBgColorLabel.Enabled = False
            FlashBgColorTextBox.Enabled = False
            ButtonGetColors.Enabled = False
        End If
    End Sub


    Public Sub ShowImage(ByVal vImageName As String)
        'Show flash image
        Try
            PictureBox1.Image = System.Drawing.Image.FromFile(vAppPath & "\Flash\" & vImageName)
            PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        Catch ex As Exception
            ' If the image cannot be loaded, for example because the file is missing, the preview
            ' is cleared instead of raising an error.
            PictureBox1.Image = Nothing
        End Try
    End Sub

    Private Sub HelpButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpButton1.Click
        If vLanguage = "Portuguese" Then
            ' The tip text is chosen when the button is clicked, so it follows the vLanguage value
            ' at that moment.
            ToolTip1.SetToolTip(HelpButton1, "Se você não sabe o tipo de script que o seu servidor é compatível. " & Chr(13) & Chr(10) & _
            " Ligue para o provedor de hospedagem do seu site. Eles serão capazes de ajudá-lo.")
        Else
            ' Chr(13) & Chr(10) puts a line break in the tip.
            ToolTip1.SetToolTip(HelpButton1, "If you don't know the type of script your server is compatible." & Chr(13) & Chr(10) & _
            "Call your internet hosting service provider. They will be able to help you.")
        End If

    End Sub


End Class
