Imports System.IO

Partial Public Class GeneralInformation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when a tab header is clicked and prepares the newly selected page according to
    ''' SelectedIndex. Pages 0, 3 and 6 need no preparation: 0 and 6 have empty branches and 3 exits
    ''' early, which has the same effect. countryvalue starts at 0, so it stays 0 when CGIVAL is
    ''' null.
    ''' </summary>
    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        Dim countryvalue As Integer
        If TabControl1.SelectedIndex = 0 Then
        ElseIf TabControl1.SelectedIndex = 1 Then
            LoadList()

            ' BasketTypeTextBox holds a code: "2" selects the PayPal basket, "3" selects PayPal
            ' checkout, and anything else (blank, "1" or junk) falls to optScSbasket. Checking a
            ' radio button raises its CheckedChanged handler when the state actually changes. That
            ' handler then writes the matching code back, so an unknown value becomes "1" in that
            ' case.
            If Me.BasketTypeTextBox.Text = "2" Then
                optPayPalbasket.Checked = True
            ElseIf Me.BasketTypeTextBox.Text = "3" Then
                optPayPalCheckout.Checked = True
            Else
                optScSbasket.Checked = True
            End If
            ' InStr returns 0 when the text is not found, and LCase makes the test
            ' case-insensitive. The first field is kept only if it contains "http"; the other two
            ' are kept only if they contain "htm". For example, "Shoes" is cleared, while
            ' "Page.HTML" survives.
            If InStr(LCase(Me.GroupName1TextBox.Text), "http") = 0 Then
                Me.GroupName1TextBox.Text = ""
            End If
            If InStr(LCase(Me.GroupName2TextBox.Text), "htm") = 0 Then
                Me.GroupName2TextBox.Text = ""
            End If
            If InStr(LCase(Me.GroupName3TextBox.Text), "htm") = 0 Then
                Me.GroupName3TextBox.Text = ""
            End If
            ' Called directly with this tab's sender and e, so the PayPal-dependent state is
            ' refreshed after the radio buttons above have been set.
            EnablePayPalCheckBox_CheckedChanged(sender, e)
            ''''''''''''''''''''''''''''''''''''''Gateway part'''''''''''''''''''

        ElseIf TabControl1.SelectedIndex = 2 Then
            LoadGateway()


            ' CGIVAL comes from the row the binding source is currently on. A DBNull leaves
            ' countryvalue at 0, which shows the "new window" wording.
            If IsDBNull(Me.GeneralBindingSource.Current("CGIVAL")) = False Then
                countryvalue = Me.GeneralBindingSource.Current("CGIVAL")
            End If
            ' vLanguage must equal "Portuguese" exactly; any other value gets English. In both
            ' languages, 0 maps to a new window and 1 to the same page. Every other number, such
            ' as 2 or -1, maps to the whole page.
            If vLanguage = "Portuguese" Then
                If countryvalue = 0 Then
                    Me.LinkTypeTextBox.Text = "Nova Janela"
                ElseIf countryvalue = 1 Then
                    Me.LinkTypeTextBox.Text = "Mesma página"
                Else
                    Me.LinkTypeTextBox.Text = "Página Inteira"
                End If
            Else
                If countryvalue = 0 Then
                    Me.LinkTypeTextBox.Text = "New Window"
                ElseIf countryvalue = 1 Then
                    Me.LinkTypeTextBox.Text = "Same Page"
                Else
                    Me.LinkTypeTextBox.Text = "Whole Page"
                End If
            End If
        ElseIf TabControl1.SelectedIndex = 3 Then
            Exit Sub
        ElseIf TabControl1.SelectedIndex = 4 Then
            ' ComboBoxSelection must run before ShippingSelection. It moves the combo to match the
            ' stored shipping code. Running ShippingSelection first would write the combo's old
            ' index back over that code. ShippingSelection is still called explicitly so the group
            ' boxes are right even when setting SelectedIndex raised no change event.
            EnableMethodsCheckBox()
            Me.ComboBoxSelection()
            ShippingSelection()
            Application.DoEvents()
            ' Val reads the leading number and ignores the rest, so "12.5kg" gives 12.5 and a
            ' blank gives 0. Val always treats "." as the decimal point. The result is turned back
            ' into text by implicit conversion, which follows the current culture.
            Sh0TableBoxTextBoxP.Text = Val(Sh0TableBoxTextBox.Text)
            Sh1TableBoxTextBoxP.Text = Val(Sh1TableBoxTextBox.Text)
            Sh2TableBoxTextBoxP.Text = Val(Sh2TableBoxTextBox.Text)
            Sh3TableBoxTextBoxP.Text = Val(Sh3TableBoxTextBox.Text)
            Sh4TableBoxTextBoxP.Text = Val(Sh4TableBoxTextBox.Text)
            Sh5TableBoxTextBoxP.Text = Val(Sh5TableBoxTextBox.Text)
            Application.DoEvents()
            ' The focus handlers and SetShippingRangePrice only run once vFormLoaded is set.
            ' Clicking this tab before then only copies the numbers.
            If vFormLoaded = True Then
                Sh0TableBoxTextBoxP_LostFocus(sender, e)
                Sh1TableBoxTextBoxP_LostFocus(sender, e)
                Sh2TableBoxTextBoxP_LostFocus(sender, e)
                Sh3TableBoxTextBoxP_LostFocus(sender, e)
                Sh4TableBoxTextBoxP_LostFocus(sender, e)
                Sh5TableBoxTextBoxP_LostFocus(sender, e)
                SetShippingRangePrice()
            End If
        ElseIf TabControl1.SelectedIndex = 5 Then
            FilterGrid()
        ElseIf TabControl1.SelectedIndex = 6 Then
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, so each of these three handlers writes its
    ''' code even when its button is being cleared. The code that remains is whichever handler ran
    ''' last. The Integer is stored as the text "1", "2" or "3", which the basket test on tab 1
    ''' reads back.
    ''' </summary>
    Private Sub optScSbasket_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optScSbasket.CheckedChanged
        Me.BasketTypeTextBox.Text = 1
        EnablePayPalCheckBox_CheckedChanged(sender, e)
    End Sub


    Private Sub optPayPalbasket_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPayPalbasket.CheckedChanged
        Me.BasketTypeTextBox.Text = 2
        EnablePayPalCheckBox_CheckedChanged(sender, e)
    End Sub

    Private Sub optPayPalCheckout_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPayPalCheckout.CheckedChanged
        Me.BasketTypeTextBox.Text = 3
        EnablePayPalCheckBox_CheckedChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Works in two stages. First it silently coerces layout and store fields to defaults or
    ''' ranges. Then it checks company name, country and e-mail in that order, shows one message for
    ''' the first that is blank, and returns False. It returns True only when all three are
    ''' non-empty. It also trims the company name and country and lower-cases the e-mail as side
    ''' effects.
    ''' </summary>
    Public Function GoValidateAll() As Boolean
        Dim valid As Boolean = True

        If Trim(Me.LogoImageTextBox.Text) = "" Then
            Me.LogoImageTextBox.Text = "blank.gif"
        End If
        ' Val of a blank or non-numeric field is 0, so such a field becomes 1 here. The same
        ' reasoning gives the floors of 50 and 10 below.
        If Val(Me.ItemsPerScreenTextBox.Text) < 1 Then
            Me.ItemsPerScreenTextBox.Text = 1
        End If
        If Val(Me.MenuWidthTextBox.Text) < 50 Then
            Me.MenuWidthTextBox.Text = 50
        End If
        If Val(Me.HightToolbarTextBox.Text) < 10 Then
            Me.HightToolbarTextBox.Text = 10
        End If
        ' Only a blank minimum order is replaced. Other text is left for Val to read later.
        If Trim(Me.MiniOrderTextBox.Text) = "" Then
            Me.MiniOrderTextBox.Text = 0
        End If
        If Val(Me.ImagesWidthTextBox.Text) <= 0 Then
            Me.ImagesWidthTextBox.Text = 100
        End If
        ' This runs before ItemsRow is clamped to 1 through 4. For example, a row of 6 with 2 per
        ' screen makes ItemsPerScreen 6, and the row then drops to 4.
        If Val(Me.ItemsRowTextBox.Text) > Val(Me.ItemsPerScreenTextBox.Text) Then
            Me.ItemsPerScreenTextBox.Text = Me.ItemsRowTextBox.Text
        End If
        If Trim(Me.ToolbarPositionTextBox.Text) = "" Then
            Me.ToolbarPositionTextBox.Text = "Top"
        End If

        If Trim(Me.CurrencyTypeTextBox.Text) = "" Then
            Me.CurrencyTypeTextBox.Text = "$"
        End If

        If Val(Me.ItemsRowTextBox.Text) > 4 Then
            Me.ItemsRowTextBox.Text = 4
        End If
        If Val(Me.ItemsRowTextBox.Text) < 1 Then
            Me.ItemsRowTextBox.Text = 1
        End If
        If InStr(LCase(Me.DomainNameTextBox.Text), "http://") = 0 And InStr(LCase(Me.DomainNameTextBox.Text), "https://") = 0 Then
            Me.DomainNameTextBox.Text = "http://" + Me.DomainNameTextBox.Text
        End If

        ' Mid(text, Len(text), 1) is the last character. Any address not ending in "/" gets one
        ' appended.
        If Mid(Me.DomainNameTextBox.Text, Len(Me.DomainNameTextBox.Text), 1) <> "/" Then
            Me.DomainNameTextBox.Text = Me.DomainNameTextBox.Text + "/"
        End If
        ' Ensures at least one payment option is on. The general payment options are also forced
        ' on when PayPal is combined with the ScS basket.
        If EnablePayOptionsCheckBox.Checked = False And EnablePayPalCheckBox.Checked = False Then
            EnablePayOptionsCheckBox.Checked = True
        End If
        If EnablePayPalCheckBox.Checked = True And optScSbasket.Checked = True Then
            EnablePayOptionsCheckBox.Checked = True
        End If
        If Trim(Me.Method1NameTextBox.Text) = "" Then
            Me.Method1NameTextBox.Text = "UPS Ground"
        End If
        Me.CompanyNameTextBox.Text = Trim(Me.CompanyNameTextBox.Text)
        If vLanguage = "Portuguese" Then
            If Me.CompanyNameTextBox.Text = "" Then
                valid = False

                MsgBox("Você deve digitar um nome de empresa.", MsgBoxStyle.Information)
            Else
                Me.CountryTextBox.Text = Trim(Me.CountryTextBox.Text)
                If Me.CountryTextBox.Text = "" Then
                    valid = False

                    MsgBox("Você deve selecionar um país.", MsgBoxStyle.Information)
                Else
                    ' The e-mail is only trimmed, lower-cased and tested for being empty. Its
                    ' format is not checked.
                    Me.EmailTextBox.Text = LCase(Trim(Me.EmailTextBox.Text))
                    If Me.EmailTextBox.Text = "" Then
                        valid = False
                        MsgBox("Você deve digitar um e-mail.", MsgBoxStyle.Information)
                    Else

                    End If
                End If
            End If
        Else
            If Me.CompanyNameTextBox.Text = "" Then
                valid = False

                MsgBox("You must enter a Company Name.", MsgBoxStyle.Information)
            Else
                Me.CountryTextBox.Text = Trim(Me.CountryTextBox.Text)
                If Me.CountryTextBox.Text = "" Then
                    valid = False

                    MsgBox("You must select a Country.", MsgBoxStyle.Information)
                Else
                    Me.EmailTextBox.Text = LCase(Trim(Me.EmailTextBox.Text))
                    If Me.EmailTextBox.Text = "" Then
                        valid = False
                        MsgBox("You must enter a Email.", MsgBoxStyle.Information)
                    Else

                    End If
                End If
            End If
        End If
        Return valid
    End Function
    ''' <summary>
    ''' GetSetting and SaveSetting use the per-user Visual Basic program settings store, keyed by
    ''' the application title. An absent value loads as "".
    ''' </summary>
    Public Sub LoadingSettings()
        Me.ComboBoxSort.Text = GetSetting(My.Application.Info.Title, "Settings", "ComboBoxSort", "")
    End Sub
    Public Sub SavingSettings()
        SaveSetting(My.Application.Info.Title, "Settings", "ComboBoxSort", Me.ComboBoxSort.Text)
    End Sub
    ''' <summary>
    ''' Lets the user pick an image and shows it in PictureBox5. If the image is not already the
    ''' same file in the Images folder, it is stored there under its short name. Images wider than
    ''' 600 pixels are shrunk; smaller ones are copied unchanged. The short name then becomes the
    ''' logo.
    ''' </summary>
    Private Sub ButtonGetImageS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetImageS.Click
        Dim fileChosenImage As String = ""
        Try
            Dim CDOpenImageFile As New System.Windows.Forms.OpenFileDialog
            With CDOpenImageFile
                .Filter = "Images (*.PNG;*.JPG;*.GIF)|*.PNG;*.JPG;*.GIF|All files (*.*)|*.*"
                With CDOpenImageFile

                    .CheckFileExists = True
                    .ShowReadOnly = False

                    ' This Filter assignment replaces the earlier one. FilterIndex is 1-based, so
                    ' 2 preselects the image entry.
                    .Filter = "All Files|*.*|Image Files (*)|*.png;*.gif;*.jpg"
                    .FilterIndex = 2

                    If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                        Dim vCharCount1 As Integer = 0
                        Dim vChar1 As String = ""
                        fileChosenImage = .FileName
                        ' This walks back to the last backslash (or slash, as Mono's dialog gives) and keeps only the file name, at
                        ' most 100 characters. For example, "C:\pics\Logo.JPG" becomes "Logo.jpg".
                        ' Only ".JPG" and ".GIF" in upper case are lowered; ".PNG" stays as it is.
                        vCharCount1 = Len(fileChosenImage)
                        vChar1 = Mid(fileChosenImage, vCharCount1, 1)
                        Do While vChar1 <> "\" And vChar1 <> "/" And vCharCount1 > 0
                            vCharCount1 = vCharCount1 - 1
                            vChar1 = Mid(fileChosenImage, vCharCount1, 1)
                        Loop
                        fileChosenImage = Mid(fileChosenImage, vCharCount1 + 1, 100)
                        fileChosenImage = Replace(fileChosenImage, ".JPG", ".jpg")
                        fileChosenImage = Replace(fileChosenImage, ".GIF", ".gif")
                    End If

                    ' After a cancelled dialog FileName is empty, File.Exists is False, and
                    ' nothing changes.
                    If System.IO.File.Exists(CDOpenImageFile.FileName) = True Then
                        ' Image.FromFile raises an out-of-memory error for unreadable or
                        ' unsupported image data. Visual Basic reports that as Err 7, which the
                        ' Catch block below turns into the corrupt-image message.
                        PictureBox5.Image = System.Drawing.Image.FromFile(CDOpenImageFile.FileName)
                        Application.DoEvents()

                        ' The comparison is case-insensitive. Picking the file already stored in
                        ' the Images folder skips both copying and resizing.
                        If LCase(CDOpenImageFile.FileName) <> LCase(vAppPath + "\Images\" + fileChosenImage) Then

                            Dim newImageHeight As Integer = PictureBox5.Image.Height
                            Dim newImageWidth As Integer = PictureBox5.Image.Width
                            Dim imageExtension As String = Path.GetExtension(CDOpenImageFile.FileName)

                            If newImageWidth > 600 Then
                                ' FormatNumber rounds to 0 decimals with digit grouping off, so
                                ' Val never meets a thousands separator. For example, 1200x900
                                ' becomes 600x450, and 1000x333 becomes 600 by "200" (199.8
                                ' rounded).
                                newImageHeight = Val(FormatNumber((600 * newImageHeight) / newImageWidth, 0, , , TriState.False))
                                newImageWidth = 600
                                ' An existing file with the same name in Images is never
                                ' overwritten, neither here nor in the copy branch. The logo then
                                ' points at the older file.
                                If System.IO.File.Exists(vAppPath + "\Images\" + fileChosenImage) = False Then

                                    ' The extension is lower-cased so ".JPG" matches the tests in
                                    ' ResizeAndSaveImage.
                                    ResizeAndSaveImage(LCase(imageExtension), vAppPath + "\Images\" + fileChosenImage, Val(newImageWidth), Val(newImageHeight))
                                End If
                            Else
                                If System.IO.File.Exists(vAppPath + "\Images\" + fileChosenImage) = False Then
                                    Try
                                        ' A failed copy is reported, and the logo name is left as it
                                        ' was.
                                        System.IO.File.Copy(CDOpenImageFile.FileName, vAppPath + "\Images\" + fileChosenImage, True)
                                    Catch ex As Exception
                                        MsgBox(ex.Message)
                                        Exit Sub
                                    End Try
                                End If
                            End If
                        End If
                        Application.DoEvents()
                        ' This is reached after a successful copy, after a resize attempt, or when
                        ' nothing needed storing. A failed copy leaves the method earlier.
                        Me.LogoImageTextBox.Text = fileChosenImage


                    End If
                End With
            End With
        Catch
            ' Err 7 comes from Image.FromFile rejecting the data. Any other error is shown with
            ' its description and number.
            If Err.Number = 7 Then
                If vLanguage = "Portuguese" Then
                    MsgBox("Esta Imagem está corrompida ou está usando um formato errado, por favor corrija a Imagem utilizando um editor de Imagem.", MsgBoxStyle.Information)
                Else
                    MsgBox("This Image is corrupted or is using wrong format; please fix the image using an Image editor.", MsgBoxStyle.Information)
                End If
            Else
                MsgBox(Err.Description + " Error:" & Err.Number)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Scales the image currently shown in PictureBox5, not the file on disk, onto a new bitmap of
    ''' the given size. It draws with high-quality bicubic interpolation and saves in the format the
    ''' extension names. Other extensions write nothing. Errors are only shown with a "Local-9:"
    ''' prefix and are not passed on, so the caller still sets the logo name.
    ''' </summary>
    Sub ResizeAndSaveImage(ByVal Extension As String, ByVal DestinationPath As String, ByVal ImageWidth As Integer, ByVal ImageHeight As Integer)
        Try
            Dim myImageg As New Bitmap(PictureBox5.Image)
            Dim myImageo As New Bitmap(ImageWidth, ImageHeight)
            Dim myImaged As Graphics = Graphics.FromImage(myImageo)
            myImaged.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic

            myImaged.DrawImage(myImageg, New Rectangle(0, 0, ImageWidth, ImageHeight), New Rectangle(0, 0, myImageg.Width, myImageg.Height), GraphicsUnit.Pixel)
            myImaged.Dispose()
            ' Only .jpg, .gif and .png are written. The caller passes the extension in lower case
            ' so that ".JPG" matches.
            If Extension = ".jpg" Then
                ' Backslashes in the destination are turned into forward slashes before saving.
                myImageo.Save(Replace(DestinationPath, "\", "/"), System.Drawing.Imaging.ImageFormat.Jpeg)
            ElseIf Extension = ".gif" Then
                myImageo.Save(Replace(DestinationPath, "\", "/"), System.Drawing.Imaging.ImageFormat.Gif)
            ElseIf Extension = ".png" Then
                myImageo.Save(Replace(DestinationPath, "\", "/"), System.Drawing.Imaging.ImageFormat.Png)
            End If
            myImageg.Dispose()
            myImageo.Dispose()
        Catch ex As Exception
            MsgBox("Local-9:" + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Applies the same scheme and trailing-slash normalisation as GoValidateAll each time the
    ''' field loses focus.
    ''' </summary>
    Private Sub DomainNameTextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DomainNameTextBox.LostFocus
        If InStr(LCase(Me.DomainNameTextBox.Text), "http://") = 0 And InStr(LCase(Me.DomainNameTextBox.Text), "https://") = 0 Then
            Me.DomainNameTextBox.Text = "http://" + Me.DomainNameTextBox.Text
        End If

        If Mid(Me.DomainNameTextBox.Text, Len(Me.DomainNameTextBox.Text), 1) <> "/" Then
            Me.DomainNameTextBox.Text = Me.DomainNameTextBox.Text + "/"
        End If
    End Sub

    ''' <summary>
    ''' Opens the shared Browser form inside MDIMain at the store address. A blank address opens
    ''' nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Trim(Me.DomainNameTextBox.Text) = "" Then
            Exit Sub
        End If

        Browser.MdiParent = MDIMain
        Browser.Show()
        Browser.BringToFront()
        Browser.ComboBoxAddress.Text = Me.DomainNameTextBox.Text
        Browser.Go()
    End Sub

    ''' <summary>
    ''' Shows the stored logo from the Images folder in the preview form. Any failure, such as a
    ''' missing file, ends silently.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ImagePreview.MdiParent = MDIMain
            ImagePreview.Show()
            ImagePreview.BringToFront()
            ImagePreview.PictureBox1.Image = ImageFromFile(vAppPath + "\Images\" + LogoImageTextBox.Text)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Every typed character is overwritten, so this field's text is not edited from the keyboard.
    ''' Its LostFocus handler only trims the text.
    ''' </summary>
    Private Sub CountryTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CountryTextBox.KeyPress
        e.KeyChar = ""
    End Sub
    Private Sub CountryTextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountryTextBox.LostFocus
        Me.CountryTextBox.Text = Trim(Me.CountryTextBox.Text)
    End Sub

    ''' <summary>
    ''' 48 to 57 are the ASCII digits and 8 is backspace. Any other key is overwritten, so only
    ''' whole numbers can be typed. The same test guards the item, menu, toolbar-height and
    ''' image-width fields.
    ''' </summary>
    Private Sub ItemsPerScreenTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ItemsPerScreenTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 8 Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub ItemsRowTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ItemsRowTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 8 Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub MenuWidthTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MenuWidthTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 8 Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub HightToolbarTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HightToolbarTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 8 Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub MiniOrderTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MiniOrderTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' The first clause excludes 44 (comma) and 46 is the period. Digits, either decimal
        ' separator and backspace are allowed.
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Keyboard input is blocked, so a blank position is filled with "Top" by GoValidateAll.
    ''' </summary>
    Private Sub ToolbarPositionTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolbarPositionTextBox.KeyPress
        e.KeyChar = ""
    End Sub

    Private Sub ImagesWidthTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ImagesWidthTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 8 Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' ImageControlTextBox stores "1" or "2" for the chosen image mode. The image width can only be
    ''' edited in mode 2. Both handlers also fire when their button is cleared, so the last one to
    ''' fire sets the state.
    ''' </summary>
    Private Sub RadioImageControl1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioImageControl1.CheckedChanged
        ImageControlTextBox.Text = "1"
        ImagesWidthTextBox.Enabled = False
    End Sub

    Private Sub RadioImageControl2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioImageControl2.CheckedChanged
        ImageControlTextBox.Text = "2"
        ImagesWidthTextBox.Enabled = True
    End Sub
    ''' <summary>
    ''' Only lower-cases the e-mail. Trimming happens in GoValidateAll.
    ''' </summary>
    Private Sub EmailTextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailTextBox.LostFocus
        Me.EmailTextBox.Text = LCase(Me.EmailTextBox.Text)
    End Sub
    ''' <summary>
    ''' Opens the shared SitePages form inside MDIMain with its type set to "Hyperlinks".
    ''' </summary>
    Private Sub ButtonExtraLinks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExtraLinks.Click
        SitePages.MdiParent = MDIMain
        SitePages.Show()
        SitePages.BringToFront()
        SitePages.ComboBoxType.Text = "Hyperlinks"
    End Sub

    ''' <summary>
    ''' Turns the combo index into visible group boxes and a stored code. Index 0 stores code 0 and
    ''' shows UPS. Index 1 stores code 3 and shows the range box. Indexes 2 and 3 store codes 1 and
    ''' 2 and both show the per-pound box. With no selection (-1), nothing changes.
    ''' </summary>
    Public Sub ShippingSelection()
        If ComboBoxShipping.SelectedIndex = 0 Then
            GroupBoxPound.Visible = False
            GroupBoxUPS.Visible = True
            GroupBoxRange.Visible = False
        ElseIf ComboBoxShipping.SelectedIndex = 1 Then
            GroupBoxPound.Visible = False
            GroupBoxUPS.Visible = False
            GroupBoxRange.Visible = True
        ElseIf ComboBoxShipping.SelectedIndex = 2 Then
            GroupBoxPound.Visible = True
            GroupBoxUPS.Visible = False
            GroupBoxRange.Visible = False
        ElseIf ComboBoxShipping.SelectedIndex = 3 Then
            GroupBoxPound.Visible = True
            GroupBoxUPS.Visible = False
            GroupBoxRange.Visible = False
        End If
        If ComboBoxShipping.SelectedIndex = 0 Then
            TypeShippingTextBox.Text = 0
        End If
        If ComboBoxShipping.SelectedIndex = 1 Then
            TypeShippingTextBox.Text = 3
        End If
        If ComboBoxShipping.SelectedIndex = 2 Then
            TypeShippingTextBox.Text = 1
        End If
        If ComboBoxShipping.SelectedIndex = 3 Then
            TypeShippingTextBox.Text = 2
        End If
    End Sub
    ''' <summary>
    ''' The inverse of ShippingSelection: codes 0, 1, 2 and 3 select indexes 0, 2, 3 and 1. A blank
    ''' code reads as 0. Any other code, such as 5, leaves the combo where it was.
    ''' </summary>
    Public Sub ComboBoxSelection()

        If Val(TypeShippingTextBox.Text) = 0 Then
            ComboBoxShipping.SelectedIndex = 0
        End If
        If Val(TypeShippingTextBox.Text) = 1 Then
            ComboBoxShipping.SelectedIndex = 2
        End If
        If Val(TypeShippingTextBox.Text) = 2 Then
            ComboBoxShipping.SelectedIndex = 3
        End If
        If Val(TypeShippingTextBox.Text) = 3 Then
            ComboBoxShipping.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Opens the PayPal home page in the shared Browser form. The two hover handlers below switch
    ''' the cursor to a hand while the pointer is over the logo.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Browser.MdiParent = MDIMain
        Browser.Show()
        Browser.BringToFront()
        Browser.ComboBoxAddress.Text = "https://www.paypal.com/"
        Browser.Go()
    End Sub

    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseHover
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Keeps the group boxes and stored shipping code in step whenever the user, or
    ''' ComboBoxSelection, changes the index.
    ''' </summary>
    Private Sub ComboBoxShipping_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxShipping.SelectedIndexChanged
        ShippingSelection()
    End Sub

    ''' <summary>
    ''' Method check boxes 2 to 5 all route to EnableMethodsCheckBox. Tab 4 also calls it when the
    ''' page is opened.
    ''' </summary>
    Private Sub Enable2MethodCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enable2MethodCheckBox.CheckedChanged
        EnableMethodsCheckBox()
    End Sub

    Private Sub Enable3MethodCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enable3MethodCheckBox.CheckedChanged
        EnableMethodsCheckBox()
    End Sub

    Private Sub Enable4MethodCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enable4MethodCheckBox.CheckedChanged
        EnableMethodsCheckBox()
    End Sub

    Private Sub Enable5MethodCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enable5MethodCheckBox.CheckedChanged
        EnableMethodsCheckBox()
    End Sub
End Class
