' Edits one product record on the form: it validates and fills in fields before a save, filters
' keystrokes per field, and shows the undo/redo manager's state on the main window. It also opens
' the related, options, extra-category, extra-image and search windows for the current product ID.
' ValField writes defaults and clamps the quantity fields, and returns False with focus on the
' first required field left blank. The two price-title boxes remember their text on focus; when it
' changes, they can walk ProductsBindingSource and copy the new title into each record, then
' return to the starting ID. Adding a download zips the chosen file into the Download folder under
' vAppPath and saves its name through GoSave.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class Product
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True unless Category, Name or Special_Price is blank. Defaults are written into the
    ''' boxes as it goes, so fields handled before an early False keep their new values.
    ''' </summary>
    Function ValField() As Boolean
        Dim MinQty As Integer, MaxQty As Integer, SteQty As Integer
        ValField = True
        ' These two boxes hold the titles shown beside the regular and sales prices, which the
        ' LostFocus handlers below can copy to every product.
        If Trim(TxtRegularTextBox.Text) = "" Then TxtRegularTextBox.Text = "MSRP:"
        If Trim(TxtSalesTextBox.Text) = "" Then TxtSalesTextBox.Text = "Price:"
        ' Assigning the integer 0 puts the text "0" in the box.
        If Trim(WeigthTextBox.Text) = "" Then WeigthTextBox.Text = 0                        'Weigth
        If Trim(DiscountGroupTextBox.Text) = "" Then DiscountGroupTextBox.Text = "No Discount"           'Discount Group
        If Trim(CouponGroupTextBox.Text) = "" Then CouponGroupTextBox.Text = "No Coupon"              'Coupon Group
        If Trim(CategoryTextBox.Text) = "" Then                       'Category
            If vLanguage = "Portuguese" Then
                MsgBox("Por favor, selecione uma categoria válida")
            Else
                MsgBox("Please select a valid category.")
            End If
            CategoryTextBox.Focus()
            Return False
        End If
        ' VB Trim removes spaces only, so line breaks are stripped separately. For example, " " &
        ' vbCrLf & " " trims to vbCrLf, becomes "" once stripped, and is then caught by the blank
        ' check below.
        NameTextBox.Text = Trim(NameTextBox.Text)                           'Name
        ' The combined pair goes first, then any lone LF or CR, so the name ends up on one line.
        NameTextBox.Text = Replace(NameTextBox.Text, vbCrLf, "")
        NameTextBox.Text = Replace(NameTextBox.Text, vbLf, "")
        NameTextBox.Text = Replace(NameTextBox.Text, vbCr, "")
        If Trim(NameTextBox.Text) = "" Then
            If vLanguage = "Portuguese" Then
                MsgBox("Você deve digitar um nome para o produto.", MsgBoxStyle.Information)
            Else
                MsgBox("You must enter a product Name.", MsgBoxStyle.Information)
            End If
            NameTextBox.Focus()
            Return False
        End If


        ' The item field gets the same single-line clean-up as the name, but a blank item is
        ' allowed.
        ItemTextBox.Text = Trim(ItemTextBox.Text)                           'Item
        ItemTextBox.Text = Replace(ItemTextBox.Text, vbCrLf, "")
        ItemTextBox.Text = Replace(ItemTextBox.Text, vbLf, "")
        ItemTextBox.Text = Replace(ItemTextBox.Text, vbCr, "")

        ' Cost and sales price default to 0, but the Special_Price box is the one the user must
        ' fill.
        If Trim(Cost_PriceTextBox.Text) = "" Then Cost_PriceTextBox.Text = 0                           'Cost
        If Trim(Sales_PriceTextBox.Text) = "" Then Sales_PriceTextBox.Text = 0                       'Sales Price
        If Trim(Special_PriceTextBox.Text) = "" Then                                            'Price
            If vLanguage = "Portuguese" Then
                MsgBox("Você deve digitar o preço de venda.", MsgBoxStyle.Information)
            Else
                MsgBox("You must enter a sales price.", MsgBoxStyle.Information)
            End If
            Special_PriceTextBox.Focus()
            Return False
        End If

        ' Val reads leading digits and gives 0 for empty or non-numeric text, and the Double is
        ' rounded into an Integer.
        MinQty = Val(MinQtyTextBox.Text)                                'Minimum Qty
        MaxQty = Val(MaxQtyTextBox.Text)                                'Maximum Qty
        SteQty = Val(SteQtyTextBox.Text)                              'Step Qty

        ' Both zero means nothing was entered, so a 1 to 20 range is set. Without this step, the
        ' two checks below would give a 1 to 1 range.
        If MinQty = 0 And MaxQty = 0 Then                                  'Minimum and maximum can not be 0
            MinQty = 1
            MinQtyTextBox.Text = MinQty
            MaxQty = 20
            MaxQtyTextBox.Text = MaxQty
        End If

        If MinQty <= 0 Then                                             'Minimum can not be 0 or negative
            MinQty = 1
            MinQtyTextBox.Text = MinQty
        End If

        If MaxQty <= 0 Then
            MaxQty = 1                                                   'Maximum can not be 0 or negative
            MaxQtyTextBox.Text = MaxQty
        End If

        ' Clamped values are written back to the box so the saved field matches what is enforced.
        ' For example, 600 becomes 500 and the user is told.
        If MaxQty > 500 Then
            MaxQty = 500
            MaxQtyTextBox.Text = MaxQty
            If vLanguage = "Portuguese" Then
                MsgBox("A quantidade máxima não pode ser maior que 500.", MsgBoxStyle.OkOnly, "")
            Else
                MsgBox("The maximum Qty can not be more then 500.", MsgBoxStyle.OkOnly, "")
            End If
        End If

        ' A maximum of 1 forces the minimum to 1, and the next check then keeps the minimum at or
        ' below the maximum.
        If MaxQty <= 1 Then
            MinQty = 1
            MinQtyTextBox.Text = MinQty                                'The minimum can not be higher than the maximum
        End If

        ' For example, Min 5 and Max 3 gives Min 3, so the range is never inverted.
        If MinQty >= MaxQty Then
            MinQty = MaxQty                                              'The minimum can not be higher than the maximum
            MinQtyTextBox.Text = MinQty
        End If

        ' A zero step would make no progress through the range, so it becomes 1.
        If SteQty = 0 Then
            SteQty = 1                                                   'Step can not be zero
            SteQtyTextBox.Text = SteQty
        End If

        ' Caps the step at half the maximum. For example, Max 20 and Step 15 gives Step 10. For
        ' Max 1 and Step 1, 1 > 0.5 gives CInt(0.5) = 0 under banker's rounding, which the next
        ' line lifts back to 1.
        If SteQty > MaxQty / 2 Then
            SteQty = CInt(MaxQty / 2)
            If SteQty < 1 Then SteQty = 1
            SteQtyTextBox.Text = SteQty
        End If

        ' Missing image names fall back to blank.gif for both image fields.
        If Trim(ImageTextBox.Text) = "" Then ImageTextBox.Text = "blank.gif"
        If Trim(LImageTextBox.Text) = "" Then LImageTextBox.Text = "blank.gif"
    End Function

    ''' <summary>
    ''' Toggles PictureBox1 between stretching the image to fit and showing it at its actual size.
    ''' </summary>
    Private Sub CheckBoxStretchImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxStretchImage.CheckedChanged
        If CheckBoxStretchImage.Checked = True Then
            PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        Else
            PictureBox1.SizeMode = PictureBoxSizeMode.Normal
        End If
    End Sub                 'Stretch picture

    ''' <summary>
    ''' Any exception from the undo/redo manager is swallowed, so a failed redo leaves the form as
    ''' it was.
    ''' </summary>
    Sub GoRedo()
        Try
            Call frmUndoRedoManager.Redo()                                                     'add to the frmUndoRedoManager.vb

        Catch ex As Exception

        End Try
    End Sub
    Sub GoUndo()
        Try
            Call frmUndoRedoManager.Undo()                                                     'add to the frmUndoRedoManager.vb

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Keeps the Redo menu item and its toolbar button on MDIMain enabled only while the manager
    ''' reports something to redo.
    ''' </summary>
    Private Sub frmUndoRedoManager_CanRedoChanged(ByVal Sender As Object, ByVal CanRedo As Boolean) Handles frmUndoRedoManager.CanRedoChanged
        MDIMain.RedoToolStripMenuItem.Enabled = CanRedo
        MDIMain.ToolStripButton2.Enabled = CanRedo
    End Sub

    Private Sub frmUndoRedoManager_CanUndoChanged(ByVal Sender As Object, ByVal CanUndo As Boolean) Handles frmUndoRedoManager.CanUndoChanged
        MDIMain.UndoToolStripMenuItem.Enabled = CanUndo
        MDIMain.ToolStripButton1.Enabled = CanUndo
    End Sub

    ''' <summary>
    ''' Refreshes both stack listings whenever the manager's stacks change, each starting with a
    ''' line break.
    ''' </summary>
    Private Sub frmUndoRedoManager_UndoRedoStacksChanged(ByVal Sender As Object) Handles frmUndoRedoManager.UndoRedoStacksChanged
        txtRedo.Text = vbCrLf & frmUndoRedoManager.GetRedoStack()
        txtUndo.Text = vbCrLf & frmUndoRedoManager.GetUndoStack()
    End Sub

    ''' <summary>
    ''' Loads the image named in ImageTextBox from the Images folder under vAppPath. Any failure,
    ''' such as a missing file, clears the picture instead of raising.
    ''' </summary>
    Sub ShowImage()
        Try
            PictureBox1.Image = ImageFromFile(vAppPath & "\Images\" & ImageTextBox.Text)
        Catch ex As Exception
            PictureBox1.Image = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Remembers the title as it was on entry, so LostFocus can tell whether it changed.
    ''' </summary>
    Private Sub TxtSalesTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtSalesTextBox.GotFocus
        vTxtSalesTextBox = TxtSalesTextBox.Text
    End Sub

    ''' <summary>
    ''' If the trimmed text equals the stored entry text, nothing is done. Otherwise, after a Yes,
    ''' it records the current ID, moves to the first record and writes the new title into each
    ''' record through the bound box, calling ShowImage so the picture follows the position.
    ''' Afterwards it uses Find to return to the saved ID.
    ''' </summary>
    Private Sub TxtSalesTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtSalesTextBox.LostFocus
        Dim vOk As Object, i, curRecord As Integer
        If vTxtSalesTextBox = Trim(TxtSalesTextBox.Text) Then Exit Sub
        If vLanguage = "Portuguese" Then
            vOk = MsgBox("Você alterou o título do preço de venda; Gostaria de aplicar esta mudança a todos os produtos?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
            If vOk <> MsgBoxResult.Yes Then
                Exit Sub
            End If
        Else
            vOk = MsgBox("You change the title of your sales price; Would you like to apply this change to all products?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
            If vOk <> MsgBoxResult.Yes Then
                Exit Sub
            End If
        End If

        ' DoEvents lets the closed message box repaint before the record walk starts.
        Application.DoEvents()
        Try
            ' CInt throws on an empty or non-numeric ID, so no record is changed in that case and
            ' the catch shows the message.
            curRecord = CInt(IDTextBox.Text)
            ' The stored text is reused as the value to copy, because setting the box on each
            ' record changes its Text.
            vTxtSalesTextBox = TxtSalesTextBox.Text
            ProductsBindingSource.MoveFirst()
            For i = 0 To ProductsBindingSource.Count
                Application.DoEvents()
                Call ShowImage()
                TxtSalesTextBox.Text = vTxtSalesTextBox
                Application.DoEvents()
                ProductsBindingSource.MoveNext()
            Next i
            ProductsBindingSource.Position = ProductsBindingSource.Find("ID", curRecord)
            Call ShowImage()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub TxtRegularTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtRegularTextBox.GotFocus
        vTxtRegularTextBox = TxtRegularTextBox.Text
    End Sub


    ''' <summary>
    ''' Same flow as the sales-title handler, applied to the regular-price title box and its stored
    ''' entry text.
    ''' </summary>
    Private Sub TxtRegularTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtRegularTextBox.LostFocus

        Dim vOk As Object, i, curRecord As Integer
        If vTxtRegularTextBox = Trim(TxtRegularTextBox.Text) Then Exit Sub
        If vLanguage = "Portuguese" Then
            vOk = MsgBox("Você alterou o título de seu preço sugerido; Gostaria de aplicar esta mudança a todos os produtos?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
            If vOk <> MsgBoxResult.Yes Then
                Exit Sub
            End If
        Else
            vOk = MsgBox("You change the title of your regular price; Would you like to apply this change to all products?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
            If vOk <> MsgBoxResult.Yes Then
                Exit Sub
            End If
        End If

        Application.DoEvents()
        Try
            curRecord = CInt(IDTextBox.Text)
            vTxtRegularTextBox = TxtRegularTextBox.Text
            ProductsBindingSource.MoveFirst()
            For i = 0 To ProductsBindingSource.Count
                Application.DoEvents()
                Call ShowImage()
                TxtRegularTextBox.Text = vTxtRegularTextBox
                Application.DoEvents()
                ProductsBindingSource.MoveNext()
            Next i
            ProductsBindingSource.Position = ProductsBindingSource.Find("ID", curRecord)
            Call ShowImage()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Replacing KeyChar with ChrW(0) discards every keystroke, so the category can only be chosen
    ''' from the list or set from code.
    ''' </summary>
    Private Sub CategoryTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CategoryTextBox.KeyPress
        e.KeyChar = ChrW(0)
    End Sub

    ''' <summary>
    ''' Lets through only digits (48 to 57), comma (44), period (46) and backspace (8), so decimals
    ''' in either separator style can be typed. The three price boxes below use the same filter.
    ''' </summary>
    Private Sub WeigthTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WeigthTextBox.KeyPress
        Dim KeyAsciiCode As Short
        KeyAsciiCode = CShort(Asc(e.KeyChar))
        If ((KeyAsciiCode < 44 Or KeyAsciiCode > 44) And (KeyAsciiCode < 48 Or KeyAsciiCode > 57) And KeyAsciiCode <> 46 And KeyAsciiCode <> 8) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub Cost_PriceTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Cost_PriceTextBox.KeyPress
        Dim KeyAsciiCode As Short
        KeyAsciiCode = CShort(Asc(e.KeyChar))
        If ((KeyAsciiCode < 44 Or KeyAsciiCode > 44) And (KeyAsciiCode < 48 Or KeyAsciiCode > 57) And KeyAsciiCode <> 46 And KeyAsciiCode <> 8) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub Sales_PriceTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sales_PriceTextBox.KeyPress
        Dim KeyAsciiCode As Short
        KeyAsciiCode = CShort(Asc(e.KeyChar))
        If ((KeyAsciiCode < 44 Or KeyAsciiCode > 44) And (KeyAsciiCode < 48 Or KeyAsciiCode > 57) And KeyAsciiCode <> 46 And KeyAsciiCode <> 8) Then
            e.KeyChar = ChrW(0)
        End If

    End Sub

    Private Sub Special_PriceTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Special_PriceTextBox.KeyPress
        Dim KeyAsciiCode As Short
        KeyAsciiCode = CShort(Asc(e.KeyChar))
        If ((KeyAsciiCode < 44 Or KeyAsciiCode > 44) And (KeyAsciiCode < 48 Or KeyAsciiCode > 57) And KeyAsciiCode <> 46 And KeyAsciiCode <> 8) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Quantity boxes accept digits and backspace only, so no sign or decimal point can be typed.
    ''' </summary>
    Private Sub MinQtyTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MinQtyTextBox.KeyPress
        Dim KeyAsciiCode As Short
        KeyAsciiCode = CShort(Asc(e.KeyChar))
        If ((KeyAsciiCode < 48 Or KeyAsciiCode > 57) And KeyAsciiCode <> 8) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub MaxQtyTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MaxQtyTextBox.KeyPress
        Dim KeyAsciiCode As Short
        KeyAsciiCode = CShort(Asc(e.KeyChar))
        If ((KeyAsciiCode < 48 Or KeyAsciiCode > 57) And KeyAsciiCode <> 8) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub SteQtyTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SteQtyTextBox.KeyPress
        Dim KeyAsciiCode As Short
        KeyAsciiCode = CShort(Asc(e.KeyChar))
        If ((KeyAsciiCode < 48 Or KeyAsciiCode > 57) And KeyAsciiCode <> 8) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' These boxes reject all typing; their values come from selection or from code.
    ''' </summary>
    Private Sub CatCtrlTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CatCtrlTextBox.KeyPress
        e.KeyChar = ChrW(0)
    End Sub

    Private Sub IDTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles IDTextBox.KeyPress
        e.KeyChar = ChrW(0)
    End Sub

    Private Sub DescriptionTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DescriptionTextBox.KeyPress
        e.KeyChar = ChrW(0)
    End Sub

    Private Sub LDescriptionTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LDescriptionTextBox.KeyPress
        e.KeyChar = ChrW(0)
    End Sub

    Private Sub InventoryTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InventoryTextBox.KeyPress
        Dim KeyAsciiCode As Short
        KeyAsciiCode = CShort(Asc(e.KeyChar))
        If ((KeyAsciiCode < 48 Or KeyAsciiCode > 57) And KeyAsciiCode <> 8) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Moves CatCtrlTextBox to the same index as the category list, so the two lists are kept in
    ''' parallel. The SelectedValueChanged handler does the same.
    ''' </summary>
    Private Sub CategoryTextBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoryTextBox.SelectedIndexChanged
        CatCtrlTextBox.SelectedIndex = CategoryTextBox.SelectedIndex
    End Sub
    Private Sub CategoryTextBox_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoryTextBox.SelectedValueChanged
        CatCtrlTextBox.SelectedIndex = CategoryTextBox.SelectedIndex
    End Sub

    Private Sub ButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        'Search Form
        Search.MdiParent = MDIMain
        Search.Show()
        Search.BringToFront()

    End Sub

    ''' <summary>
    ''' Shows the related-products window, filtered to rows whose RelKey equals the current product
    ''' ID, and sets its label and ID box before calling FilterProductsList.
    ''' </summary>
    Private Sub ButtonRelated_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRelated.Click
        ' Related Form
        Related.MdiParent = MDIMain
        Related.Show()
        Related.BringToFront()
        Related.QueryRelatedBindingSource.Filter = "RelKey = " & IDTextBox.Text
        Related.LabelProductName.Text = NameTextBox.Text
        Related.TextBoxID.Text = IDTextBox.Text
        Related.FilterProductsList()
    End Sub

    ''' <summary>
    ''' KeyTextBox is set before LoadMainOptions is called. A DisplayOptType of 2 selects columns,
    ''' and any other value, including empty text (which Val reads as 0), selects rows.
    ''' </summary>
    Private Sub ButtonOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOptions.Click
        Options.MdiParent = MDIMain
        Options.Show()
        Options.BringToFront()
        Options.KeyTextBox.Text = IDTextBox.Text
        Options.LoadMainOptions()
        Options.chkTitle.Checked = OptionTitleCheckBox.Checked
        If Val(DisplayOptTypeTextBox.Text) = 2 Then
            Options.optColumns.Checked = True
        Else
            Options.optRows.Checked = True
        End If

    End Sub


    Private Sub CatCtrlTextBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CatCtrlTextBox.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Shows the extra-category window filtered to this product's ID.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddExtraCategory.Click
        'Category Extra
        CategoryExtra.MdiParent = MDIMain
        CategoryExtra.Show()
        CategoryExtra.BringToFront()
        CategoryExtra.CatExtBindingSource.Filter = "ProductID=" & IDTextBox.Text

    End Sub

    ''' <summary>
    ''' Points the help provider at the help file under vAppPath and opens the product information
    ''' topic. Errors such as a missing file are shown as a message.
    ''' </summary>
    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Try
            HelpProvider1.HelpNamespace = vAppPath & "\" & vScsHelp
            Help.ShowHelp(Me, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "Product Information.htm")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Cost_PriceTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cost_PriceTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Discount and coupon group boxes also reject typing, so only list choices can be entered.
    ''' </summary>
    Private Sub DiscountGroupTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DiscountGroupTextBox.KeyPress
        e.KeyChar = ChrW(0)
    End Sub

    Private Sub DiscountGroupTextBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscountGroupTextBox.SelectedIndexChanged

    End Sub

    Private Sub CouponGroupTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CouponGroupTextBox.KeyPress
        e.KeyChar = ChrW(0)
    End Sub

    Private Sub CouponGroupTextBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouponGroupTextBox.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' DirectoryInfo.Exists is False when the path does not exist or names a file rather than a
    ''' folder.
    ''' </summary>
    Function FolderExists(ByVal FolderPath As String) As Boolean
        Dim dirFolderInfo As New System.IO.DirectoryInfo(FolderPath)
        Return dirFolderInfo.Exists
    End Function

    ''' <summary>
    ''' Builds the zip name by dropping the last four characters of the file name, adding ".zip" and
    ''' turning spaces into underscores. For example, "User Guide.pdf" becomes "User_Guide.zip". The
    ''' archive is written to the Download folder, protected with the password from
    ''' GetDownloadPassword, and its name goes into DownloadFileTextBox. The cursor is reset on
    ''' success and on failure.
    ''' </summary>
    Sub ZipDownloadableFile(ByVal vFileName As String, ByVal vFilePath As String)
        Try
            Dim objZipHelper As ZipHelper
            Dim sSource As String
            Dim sPasswd As String = ""
            Me.Cursor = Cursors.WaitCursor
            Application.DoEvents()
            ' A name shorter than four characters makes Mid throw, and the catch then shows the
            ' error.
            vFileName = Replace(Mid(vFileName, 1, Len(vFileName) - 4) & ".zip", " ", "_")
            sPasswd = GetDownloadPassword(vFileName)
            sSource = vAppPath & "\Download\" & vFileName
            objZipHelper = New ZipHelper()
            ' The source folder and the file name are split from the full path, so only that one
            ' file is added.
            objZipHelper.AddFilesToZip(sSource, IO.Path.GetDirectoryName(vFilePath), IO.Path.GetFileName(vFilePath), False, sPasswd)
            DownloadFileTextBox.Text = vFileName
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the extra-images window filtered to this product's ID.
    ''' </summary>
    Private Sub ButtonGetExtraImages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetExtraImages.Click
        ExtraImages.MdiParent = MDIMain
        ExtraImages.Show()
        ExtraImages.BringToFront()
        ExtraImages.ExImagesBindingSource.Filter = "ProductID=" & IDTextBox.Text

    End Sub
    ''' <summary>
    ''' Clears every product checkbox, with any exception swallowed. Clearing CheckBoxStretchImage
    ''' also fires its handler, which sets the picture back to normal size.
    ''' </summary>
    Sub ResetingProductCheckBox()
        Try
            DisplayItemNCheckBox.Checked = False                            'Tick Box
            CheckBoxStretchImage.Checked = False                            'Stretch Image
            ShowFirstPageCheckBox.Checked = False                           'Show on First Page
            OnSaleFirstCheckBox.Checked = False
            ChkSaleCatCheckBox.Checked = False
            EnableCheckBox.Checked = False                                  'Enabled
            EnableRegularCheckBox.Checked = False
            DisplayProductCheckBox.Checked = False
            NoTaxCheckBox.Checked = False                                   'No Tax
            CustomizeCheckBox.Checked = False                               'Customize
            Options1CheckBox.Checked = False                              'Has Options 1
            Options2CheckBox.Checked = False                                'Has Options 2
            Options3CheckBox.Checked = False                                    'Has Options 3
            OptionTitleCheckBox.Checked = False                         'Option Title
            L_HtmCheckBox.Checked = False
            D_HtmCheckBox.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Calls GetDownloadPassword for the current download name each time the tab control is
    ''' clicked; the returned value is not kept.
    ''' </summary>
    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        GetDownloadPassword(DownloadFileTextBox.Text)
    End Sub
    ''' <summary>
    ''' Makes sure the Download folder exists, ignoring any failure to create it. It then replaces
    ''' any existing download, zips the chosen file and saves the record.
    ''' </summary>
    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click

        If (Not FolderExists(vAppPath & "\Download")) Then
            Try
                IO.Directory.CreateDirectory(vAppPath & "\Download")
            Catch
            End Try
        End If
        ' An existing download is removed first. If the box is still filled after
        ' DeleteButton_Click, the delete did not happen, so the existing file is kept and nothing
        ' new is added.
        If Trim(DownloadFileTextBox.Text) <> "" Then
            Call DeleteButton_Click(sender, e)
            If Trim(DownloadFileTextBox.Text) <> "" Then Exit Sub
        End If
        Dim stringName As String = ""
        Try
            Dim openFileDialog1 As New OpenFileDialog
            openFileDialog1.Filter = "All files (*.*)|*.*"
            With openFileDialog1
                .CheckFileExists = True
                .ShowReadOnly = False
                .FilterIndex = 2
                If .ShowDialog() = DialogResult.OK Then
                    Dim iPos As Integer = 0
                    Dim xPos As String = ""
                    stringName = .FileName
                    ' Scans back to the last backslash (or slash, as Mono's dialog gives) to keep
                    ' only the file name. For example,
                    ' "C:\Files\Guide.pdf" gives "Guide.pdf". At most 100 characters are kept.
                    iPos = Len(stringName)
                    xPos = Mid(stringName, iPos, 1)
                    Do Until xPos = "\" Or xPos = "/" Or iPos <= 0
                        iPos = iPos - 1
                        xPos = Mid(stringName, iPos, 1)
                    Loop
                    stringName = Mid(stringName, iPos + 1, 100)
                End If
                ' On Cancel the dialog's FileName is empty and fails this check, so nothing is
                ' zipped, but GoSave below still runs.
                If System.IO.File.Exists(.FileName) = True Then
                    Call ZipDownloadableFile(stringName, .FileName)
                    Application.DoEvents()
                End If
            End With
            Application.DoEvents()
            GoSave()                            'Saving DownloadFileTextBox.Text
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
End Class
