' Handlers for the page editor's add-on tabs: the flash options, the messenger IDs, a help tooltip
' and the button that shows or hides the tab strip. The chosen flash name decides which option
' groups are enabled and which preview ShowImage loads from the Flash folder under vAppPath.
' Enable checkboxes switch their dependent controls on or off, and the color dialog's choice
' reaches the flash background box through RGB2HTMLColor. Clicking a messenger picture opens the
' shared Browser form inside MDIMain and sends it to that messenger's address.
Partial Public Class PageEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each flash name is matched in both English and Portuguese, so a new flash type needs both
    ''' texts in both If chains.
    ''' </summary>
    Private Sub FlashName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlashName.SelectedIndexChanged
        'FLASH
        If FlashName.Text = "Disable Flash" Or FlashName.Text = "Desativar Flash" Then
            GroupBox7.Enabled = False
        Else
            GroupBox7.Enabled = True
            ' The background color checkbox is re-enabled for every flash type here, before the
            ' second chain runs, so the Slide Show 2 branch can still lock it afterwards. This
            ' undoes that lock when another type is picked, but it does not re-check the box.
            FlashEnableBgColorCheckBox.Enabled = True
        End If

        ' A name that matches no branch leaves the previous preview on screen.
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
            ' Unchecking raises FlashEnableBgColorCheckBox_CheckedChanged when the box was
            ' checked, which also disables the color label, text box and button.
            FlashEnableBgColorCheckBox.Checked = False
            FlashEnableBgColorCheckBox.Enabled = False
        End If

    End Sub


    Private Sub FlashEnableSizeCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlashEnableSizeCheckBox.CheckedChanged
        ' Width, height and both px labels are switched together, so the two sizes are either both
        ' editable or both locked.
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


    ''' <summary>
    ''' The old image is kept so that it can be disposed only after the PictureBox holds the new one
    ''' (or Nothing). Disposing it first would leave the box pointing at a disposed image.
    ''' </summary>
    Public Sub ShowImage(ByVal vImageName As String)
        'Show flash image
        Dim vOldImage As System.Drawing.Image = PictureBox1.Image
        Try
            PictureBox1.Image = ImageFromFile(vAppPath & "\Flash\" & vImageName)
            PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        Catch ex As Exception
            ' If loading fails for any reason, the box is left empty rather than keeping the stale
            ' preview.
            PictureBox1.Image = Nothing
        End Try
        ' The old image is disposed even when the load failed, because the box no longer refers to
        ' it.
        If vOldImage IsNot Nothing Then vOldImage.Dispose()
    End Sub

    Private Sub HelpButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpButton1.Click
        ' The tooltip text is set on click, so it shows on the next hover. Only the value
        ' "Portuguese" picks the Portuguese text; any other language gets English.
        If vLanguage = "Portuguese" Then
            ToolTip1.SetToolTip(HelpButton1, "Se você não sabe o tipo de script que o seu servidor é compatível. " & Chr(13) & Chr(10) & _
            " Ligue para o provedor de hospedagem do seu site. Eles serão capazes de ajudá-lo.")
        Else
            ToolTip1.SetToolTip(HelpButton1, "If you don't know the type of script your server is compatible." & Chr(13) & Chr(10) & _
            "Call your internet hosting service provider. They will be able to help you.")
        End If

    End Sub

    ''' <summary>
    ''' Shows or hides the add-on tabs under the page. The callers hide the tabs first, so the page
    ''' opens with them shown; the button's picture points the way the next click goes.
    ''' </summary>
    Private Sub ExtraButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExtraButton.Click
        If AddOnTab.Visible = True Then
            AddOnTab.Visible = False
            ' With the tabs hidden, the panel takes the form's height less a fixed 116, filling
            ' the space the tabs used.
            PagePanel.Height = Me.Height - 116
            ExtraButton.ImageIndex = 1
        Else
            AddOnTab.Visible = True
            ' Mono leaves the selected page hidden when the tab before it was removed; selecting it
            ' again shows it.
            Dim vTab As Integer = AddOnTab.SelectedIndex
            AddOnTab.SelectedIndex = -1
            AddOnTab.SelectedIndex = vTab
            ' With the tabs shown, the panel stops exactly at the tab control's top edge.
            PagePanel.Height = AddOnTab.Top - PagePanel.Top
            ExtraButton.ImageIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' A messenger's ID and chat styles can be set only while that messenger is enabled.
    ''' </summary>
    Private Sub MsnEnableCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MsnEnableCheckBox.CheckedChanged
        MsnIDTextBox.Enabled = MsnEnableCheckBox.Checked
        MSNPanel.Enabled = MsnEnableCheckBox.Checked
    End Sub

    ''' <summary>
    ''' As with MSN, the ID box and style panel follow the checkbox directly; the AOL, Google, Skype
    ''' and Yahoo handlers below all repeat this.
    ''' </summary>
    Private Sub AolEnableCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AolEnableCheckBox.CheckedChanged
        AolIDTextBox.Enabled = AolEnableCheckBox.Checked
        AOLPanel.Enabled = AolEnableCheckBox.Checked
    End Sub

    Private Sub GooEnableCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GooEnableCheckBox.CheckedChanged
        GooIDTextBox.Enabled = GooEnableCheckBox.Checked
        GOOPanel.Enabled = GooEnableCheckBox.Checked
    End Sub

    Private Sub SkyEnableCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SkyEnableCheckBox.CheckedChanged
        SkyIDTextBox.Enabled = SkyEnableCheckBox.Checked
        SKYPanel.Enabled = SkyEnableCheckBox.Checked
    End Sub

    Private Sub YahEnableCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles YahEnableCheckBox.CheckedChanged
        YahIDTextBox.Enabled = YahEnableCheckBox.Checked
        YAHPanel.Enabled = YahEnableCheckBox.Checked
    End Sub

    ''' <summary>
    ''' Each messenger's picture opens that messenger's site, where its ID is made.
    ''' </summary>
    Private Sub MessengerPictureBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MSNPictureBox.Click, AOLPictureBox.Click, GOOPictureBox.Click, SKYPictureBox.Click, YAHPictureBox.Click
        ' The first address serves MSNPictureBox, which has no test of its own; each of the other
        ' pictures replaces it.
        Dim vURL As String = "http://messenger.live.com/"
        If sender Is AOLPictureBox Then vURL = "http://www.aim.com/"
        If sender Is GOOPictureBox Then vURL = "http://www.google.com/talk/"
        If sender Is SKYPictureBox Then vURL = "http://www.skype.com/"
        If sender Is YAHPictureBox Then vURL = "http://messenger.yahoo.com/"
        ' The single Browser form is reused, made an MDI child and brought forward, and it is
        ' given the address in ComboBoxAddress before Go is called.
        Browser.MdiParent = MDIMain
        Browser.Show()
        Browser.BringToFront()
        Browser.ComboBoxAddress.Text = vURL
        Browser.Go()
    End Sub

    Private Sub MessengerPictureBox_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles MSNPictureBox.MouseHover, AOLPictureBox.MouseHover, GOOPictureBox.MouseHover, SKYPictureBox.MouseHover, YAHPictureBox.MouseHover
        ' The cursor is set on the whole form rather than on the picture, so MouseLeave has to put
        ' it back.
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub MessengerPictureBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MSNPictureBox.MouseLeave, AOLPictureBox.MouseLeave, GOOPictureBox.MouseLeave, SKYPictureBox.MouseLeave, YAHPictureBox.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ButtonGetColors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetColors.Click
        Try
            With Me.ColorDialog1
                ' Cancelling the dialog leaves the current color text unchanged. Any exception is
                ' shown in a message box instead of leaving the handler.
                If .ShowDialog() = DialogResult.OK Then
                    FlashBgColorTextBox.Text = RGB2HTMLColor(.Color.R, .Color.G, .Color.B)
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The flash sizes are pixel counts: only digits and Backspace are taken.
    ''' </summary>
    Private Sub FlashSizeTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FlashWidthTextBox.KeyPress, FlashHeightTextBox.KeyPress
        ' ChrW(8) is Backspace. Setting Handled drops the key, so typed letters and symbols never
        ' reach the box.
        If Not Char.IsDigit(e.KeyChar) And e.KeyChar <> ChrW(8) Then
            e.Handled = True
        End If
    End Sub

End Class
