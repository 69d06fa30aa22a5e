' Edits one category at a time in a data-bound form. The category tree is stored as text: each
' row's CatPath joins names with "->" and CatCtrl is its numeric key. Renaming and deleting walk
' every row of CategoryBindingSource, rewriting or removing rows whose path starts with the
' current one. Load and New work out the next CatCtrl and Position from the largest stored values,
' and GoSave fills defaults, rewrites paths, saves through TableAdapterManager and reselects the
' node in ProductBrowser's tree. The image buttons copy or shrink the chosen picture into the
' Images folder and keep only its file name.
Imports System.IO

Public Class Category

    ''' <summary>
    ''' Next CatCtrl handed to a new row: the largest stored CatCtrl plus 1, computed in Load and
    ''' ButtonNew and raised again in GoSave after a new row is saved. It stays 1 when the table is
    ''' empty.
    ''' </summary>
    Dim vNewCategoryID As Integer = 1
    ''' <summary>
    ''' Next Position for a new row, kept the same way as vNewCategoryID but from the Position
    ''' column.
    ''' </summary>
    Dim vNewCatPosition As Integer = 1
    Private Sub CategoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoryBindingNavigatorSaveItem.Click
        ' Validate here is this form's shadowed version, so the bound boxes are written into the
        ' row before EndEdit closes the edit and UpdateAll sends it to the database.
        Me.Validate()
        Me.CategoryBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
    End Sub

    Private Sub Category_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Try
            ' Reruns the name check so the description button matches the current row when the
            ' form comes back to the front.
            CategoryTextBox_TextChanged(sender, e)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Category_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Product.BindCheckStates(Me)
        Product.FollowNewRows(CategoryBindingSource)
        ' The rows must be loaded before the two sorts below, which read the largest values from
        ' them.
        Me.CategoryTableAdapter.Fill(Me.DemoStore6DataSet.Category)

        ' Sorting by Position and moving last makes Current the row with the largest Position, for
        ' example 7, so the next new row gets 8.
        Me.CategoryBindingSource.Sort = "Position"
        If Me.CategoryBindingSource.Count > 0 Then
            Me.CategoryBindingSource.MoveLast()
            vNewCatPosition = Me.CategoryBindingSource.Current("Position") + 1
        End If

        ' Same step for CatCtrl: if the largest key is 41, vNewCategoryID becomes 42. This sort
        ' stays in effect afterwards, so the binding source is ordered by CatCtrl.
        Me.CategoryBindingSource.Sort = "CatCtrl"
        If Me.CategoryBindingSource.Count > 0 Then
            Me.CategoryBindingSource.MoveLast()
            vNewCategoryID = Me.CategoryBindingSource.Current("CatCtrl") + 1
        End If

        Me.ChPriceTextBox.DataBindings(0).FormattingEnabled = True ' the designer's True, which Mono's Binding drops
        ' "P" shows the stored fraction as a percentage, so 0.15 appears as "15.00 %". The Parse
        ' handler below turns that text back into 0.15.
        Me.ChPriceTextBox.DataBindings(0).FormatString = "P"
        AddHandler Me.ChPriceTextBox.DataBindings(0).Parse, AddressOf ChPriceTextBox_Parse
        Application.DoEvents()

        'UNDO
        frmUndoRedoManager = New UndoRedoManager(Me, txtRedo, txtUndo)
    End Sub

    Private Sub CategoryTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CategoryTextBox.TextChanged
        ' The description editor needs a category name, so its button is enabled only while the
        ' name has non-blank text.
        If Trim(CategoryTextBox.Text) = "" Then
            ButtonDescription.Enabled = False
        Else
            ButtonDescription.Enabled = True
        End If
    End Sub

    Public Sub GoRedo()
        Try
            ' Any error is swallowed, so an undo or redo request that fails, including one made
            ' before Load has created the manager, leaves the form as it is.
            frmUndoRedoManager.Redo()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub GoUndo()
        Try
            frmUndoRedoManager.Undo()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Created at the end of Load. Its events keep the main window's undo and redo controls and
    ''' this form's stack boxes up to date.
    ''' </summary>
    Private WithEvents frmUndoRedoManager As UndoRedoManager
    Private Sub frmUndoRedoManager_CanRedoChanged(ByVal Sender As Object, ByVal CanRedo As Boolean) Handles frmUndoRedoManager.CanRedoChanged
        ' The menu item and the toolbar button for redo are enabled together from the one flag;
        ' the undo handler does the same pair for undo.
        MDIMain.RedoToolStripMenuItem.Enabled = CanRedo
        MDIMain.ToolStripButton2.Enabled = CanRedo
    End Sub

    Private Sub frmUndoRedoManager_CanUndoChanged(ByVal Sender As Object, ByVal CanUndo As Boolean) Handles frmUndoRedoManager.CanUndoChanged
        MDIMain.UndoToolStripMenuItem.Enabled = CanUndo
        MDIMain.ToolStripButton1.Enabled = CanUndo
    End Sub

    Private Sub frmUndoRedoManager_UndoRedoStacksChanged(ByVal Sender As Object) Handles frmUndoRedoManager.UndoRedoStacksChanged
        ' Both stack boxes are refilled in full each time either stack changes.
        Me.txtRedo.Text = vbCrLf & Me.frmUndoRedoManager.GetRedoStack
        Me.txtUndo.Text = vbCrLf & Me.frmUndoRedoManager.GetUndoStack
    End Sub

    Private Sub ButtonGetImageS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetImageS.Click
        Dim vMyImage As String = ""
        Try
            'Open dialog and get filename
            Dim vFileDialog As New OpenFileDialog
            vFileDialog.Filter = "Images (*.PNG;*.JPG;*.GIF)|*.PNG;*.JPG;*.GIF|All files (*.*)|*.*"

            With vFileDialog
                .CheckFileExists = True
                .ShowReadOnly = False
                .Filter = "All Files|*.*|Image Files (*)|*.png;*.gif;*.jpg"
                ' With FilterIndex 2, the second pair of the Filter string set just above is
                ' selected, the one that lists png, gif and jpg files.
                .FilterIndex = 2

                If .ShowDialog() = DialogResult.OK Then 'The user pressed "OK".
                    Dim vCutPosition As Integer = 0
                    Dim vMyChar As String = ""
                    vMyImage = .FileName
                    ' Starts at the last character and scans back. For "C:\Pics\Shoe.JPG" the loop
                    ' stops on the backslash at position 8, and Mid from 9 keeps "Shoe.JPG", at
                    ' most 100 characters.
                    vCutPosition = Len(vMyImage)
                    vMyChar = Mid(vMyImage, vCutPosition, 1)
                    ' This scans back from the end to the last backslash (or slash, as Mono's
                    ' dialog gives), so that only the file name is kept.
                    Do While Not vMyChar = "\" And Not vMyChar = "/" And 0 < vCutPosition
                        vCutPosition = vCutPosition - 1
                        vMyChar = Mid(vMyImage, vCutPosition, 1)
                    Loop
                    vMyImage = Mid(vMyImage, vCutPosition + 1, 100)
                    ' Only the upper-case .JPG and .GIF endings are lowered; other mixed-case
                    ' endings stay as chosen.
                    vMyImage = Replace(vMyImage, ".JPG", ".jpg")
                    vMyImage = Replace(vMyImage, ".GIF", ".gif")
                End If

                ' If the dialog was cancelled, FileName is still empty and File.Exists is False,
                ' so the picture, the Images folder and ImageTextBox are all left unchanged.
                If System.IO.File.Exists(.FileName) Then
                    ' The previous picture is disposed before the new one replaces it, which
                    ' releases its resources.
                    If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
                    PictureBox1.Image = Image.FromFile(.FileName)
                    Application.DoEvents()
                    ' A file chosen from the Images folder itself is only displayed. Anything else
                    ' is copied or shrunk into that folder under its bare file name.
                    If LCase(.FileName) <> LCase(vAppPath & "\Images\" & vMyImage) Then
                        Dim vNewHeigth As Integer = PictureBox1.Image.Height
                        Dim vNewWidth As Integer = PictureBox1.Image.Width

                        Dim Extension As String
                        Extension = Path.GetExtension(.FileName)


                        If vNewWidth > 300 Then
                            ' Height is scaled by the same factor as width: a 1200x800 image
                            ' becomes 300x200. FormatNumber rounds to whole pixels, and
                            ' TriState.False leaves out group separators so Val can read the
                            ' result back.
                            vNewHeigth = Val(FormatNumber((300 * vNewHeigth / vNewWidth), 0, , , TriState.False))
                            vNewWidth = 300
                            ' An image already in the Images folder under that name is never
                            ' overwritten; the form just refers to the existing file.
                            If Not System.IO.File.Exists(vAppPath & "\Images\" & vMyImage) Then
                                ResizeAndSaveImage(LCase(Extension), vAppPath & "\Images\" & vMyImage, Val(vNewWidth), Val(vNewHeigth))
                            End If
                        Else
                            If Not System.IO.File.Exists(vAppPath & "\Images\" & vMyImage) Then
                                ' Images 300 pixels wide or narrower are copied unchanged rather
                                ' than re-encoded.
                                System.IO.File.Copy(.FileName, vAppPath & "\Images\" & vMyImage, True)
                            End If
                        End If

                    End If
                    Application.DoEvents()
                    Me.ImageTextBox.Text = vMyImage
                End If
            End With
        Catch
            ' Image.FromFile raises OutOfMemoryException for a file it cannot read as an image,
            ' and Err reports that as number 7, so it gets the friendlier corrupted-image message.
            If Err.Number = 7 Then
                If vLanguage = "Portuguese" Then
                    MsgBox("Esta Imagem está corrompida ou está usando um formato errado, por favor corrija a Imagem utilizando um editor de Imagem.", vbInformation)
                Else
                    MsgBox("This Image is corrupted or is using wrong format; please fix the image using an Image editor.", vbInformation)
                End If
            Else
                MsgBox(Err.Description & " Error:" & Err.Number)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as ButtonGetImageS_Click, except the limit is 550 pixels and the name goes to
    ''' LImageTextBox. Here a failed copy shows its message and leaves LImageTextBox unchanged.
    ''' </summary>
    Private Sub ButtonGetImageB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetImageB.Click
        Dim vMyImage As String = ""
        Try
            'Open dialog and get filename
            Dim vFileDialog As New OpenFileDialog
            vFileDialog.Filter = "Images (*.PNG;*.JPG;*.GIF)|*.PNG;*.JPG;*.GIF|All files (*.*)|*.*"

            With vFileDialog
                .CheckFileExists = True
                .ShowReadOnly = False
                .Filter = "All Files|*.*|Image Files (*)|*.png;*.gif;*.jpg"
                .FilterIndex = 2

                If .ShowDialog() = DialogResult.OK Then 'The user pressed "OK".
                    Dim vCutPosition As Integer = 0
                    Dim vMyChar As String = ""
                    vMyImage = .FileName
                    vCutPosition = Len(vMyImage)
                    vMyChar = Mid(vMyImage, vCutPosition, 1)
                    Do While Not vMyChar = "\" And Not vMyChar = "/" And 0 < vCutPosition
                        vCutPosition = vCutPosition - 1
                        vMyChar = Mid(vMyImage, vCutPosition, 1)
                    Loop
                    vMyImage = Mid(vMyImage, vCutPosition + 1, 100)
                    vMyImage = Replace(vMyImage, ".JPG", ".jpg")
                    vMyImage = Replace(vMyImage, ".GIF", ".gif")
                End If

                If System.IO.File.Exists(.FileName) Then
                    PictureBox1.Image = Image.FromFile(.FileName)
                    Application.DoEvents()
                    If LCase(.FileName) <> LCase(vAppPath & "\Images\" & vMyImage) Then
                        Dim vNewHeigth As Integer = PictureBox1.Image.Height
                        Dim vNewWidth As Integer = PictureBox1.Image.Width

                        Dim Extension As String
                        Extension = Path.GetExtension(.FileName)


                        If vNewWidth > 550 Then
                            ' Example: a 1100x700 picture becomes 550x350.
                            vNewHeigth = Val(FormatNumber((550 * vNewHeigth / vNewWidth), 0, , , TriState.False))
                            vNewWidth = 550
                            If Not System.IO.File.Exists(vAppPath & "\Images\" & vMyImage) Then
                                ResizeAndSaveImage(LCase(Extension), vAppPath & "\Images\" & vMyImage, Val(vNewWidth), Val(vNewHeigth))
                            End If
                        Else
                            If Not System.IO.File.Exists(vAppPath & "\Images\" & vMyImage) Then
                                Try
                                    System.IO.File.Copy(.FileName, vAppPath & "\Images\" & vMyImage, True)
                                Catch ex As Exception
                                    MsgBox(ex.Message)
                                    Exit Sub
                                End Try
                            End If
                        End If

                    End If
                    Application.DoEvents()
                    Me.LImageTextBox.Text = vMyImage
                End If
            End With
        Catch
            If Err.Number = 7 Then
                If vLanguage = "Portuguese" Then
                    MsgBox("Esta Imagem está corrompida ou está usando um formato errado, por favor corrija a Imagem utilizando um editor de Imagem.", vbInformation)
                Else
                    MsgBox("This Image is corrupted or is using wrong format; please fix the image using an Image editor.", vbInformation)
                End If
            Else
                MsgBox(Err.Description & " Error:" & Err.Number)
            End If
        End Try
    End Sub

    Public Sub ResizeAndSaveImage(ByVal Extension As String, ByVal DestinationPath As String, ByVal ImageWidth As Integer, ByVal ImageHeight As Integer)
        Try


            'Create a bitmap and graphics object with the new sizes
            'to draw the new sized image
            Dim bmNewSize As New Bitmap(PictureBox1.Image)
            ' The source is whatever PictureBox1 shows, so callers must load the chosen picture
            ' there first. Only the target path and size come from the arguments.
            Dim demobmNewSize As Bitmap = New Bitmap(ImageWidth, ImageHeight)
            ' Drawing the whole source rectangle into the full target rectangle stretches it to
            ' exactly ImageWidth by ImageHeight, so callers keep the aspect ratio by passing a
            ' matching height.
            Dim grNewSize As Graphics = Graphics.FromImage(demobmNewSize)

            'Set graphics quality properties.
            grNewSize.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

            'Redraw the image onto the graphics object and dispose its resources
            grNewSize.DrawImage(bmNewSize, New Rectangle(0, 0, ImageWidth, _
            ImageHeight), New Rectangle(0, 0, bmNewSize.Width, bmNewSize.Height), GraphicsUnit.Pixel)
            grNewSize.Dispose()


            'Save the new image to file.
            'Just to end, dispose all objects in memory.
            If Extension = ".jpg" Then
                ' The extension must already be lower case, with its dot. Any extension other than
                ' .jpg, .gif or .png writes no file, although both bitmaps are still disposed
                ' below.
                demobmNewSize.Save(Replace(DestinationPath, "\", "/"), System.Drawing.Imaging.ImageFormat.Jpeg)
            ElseIf Extension = ".gif" Then
                demobmNewSize.Save(Replace(DestinationPath, "\", "/"), System.Drawing.Imaging.ImageFormat.Gif)
            ElseIf Extension = ".png" Then
                demobmNewSize.Save(Replace(DestinationPath, "\", "/"), System.Drawing.Imaging.ImageFormat.Png)
            End If

            bmNewSize.Dispose()
            demobmNewSize.Dispose()
        Catch ex As Exception
            ' Any failure in drawing or saving is shown with the "Local-9:" prefix and not passed
            ' on to the caller.
            MsgBox("Local-9:" & ex.Message)
        End Try
    End Sub

    Private Sub ButtonDescription_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDescription.Click
        'Create Small Description
        CategoryDescription.MdiParent = MDIMain
        CategoryDescription.Show()
        CategoryDescription.BringToFront()
        Application.DoEvents()
        ' A blank description is not pushed into the editor, so the editor keeps what it already
        ' shows. Only non-blank HTML replaces its document.
        If Not Trim(Me.DescriptionTextBox.Text) = "" Then
            CategoryDescription.AxHTMLed1.DocumentHTML = Trim(Me.DescriptionTextBox.Text)
        End If
        Application.DoEvents()
        'Create Complete Description
        If Not Trim(Me.DescMainTextBox.Text) = "" Then
            CategoryDescription.AxHTMLed2.DocumentHTML = Trim(Me.DescMainTextBox.Text)
        End If
        CategoryDescription.AxHTMLed1.Focus()
    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        Try
            Dim vCurPath As String, vX As Integer, C As System.Windows.Forms.TreeNode, vText As String
            ' The path of the row being deleted is read before the walk below, because the walk
            ' moves Current across every row.
            vCurPath = Me.CatPathTextBox.Text
            If vLanguage = "Portuguese" Then
                Dim vAnswer
                vAnswer = MsgBox("Tem certeza de que deseja excluir (" & Me.CategoryTextBox.Text & ") ?", vbQuestion + vbYesNo)
                If Not vAnswer = vbYes Then Exit Sub
            Else
                Dim vAnswer
                vAnswer = MsgBox("Are you sure you want to delete (" & Me.CategoryTextBox.Text & ") ?", vbQuestion + vbYesNo)
                If Not vAnswer = vbYes Then Exit Sub
            End If

            ' Starting at the first row and calling MoveNext once per row visits each row once,
            ' whatever the current sort order.
            CategoryBindingSource.MoveFirst()

            Dim vCount As Integer
            vCount = CategoryBindingSource.Count

            Dim vCatCtrl As Integer
            ' In Visual Basic the array bound is the highest index, so vCount gives vCount+1
            ' slots, enough even if every row matches.
            Dim vDeleteArray(vCount) As Integer, vXY As Integer
            vXY = 0
            For i = 0 To vCount - 1
                vText = ""
                If Not IsDBNull(CategoryBindingSource.Current("CatPath")) Then
                    vText = Trim(CategoryBindingSource.Current("CatPath"))
                End If
                If Not IsDBNull(CategoryBindingSource.Current("CatCtrl")) Then
                    vCatCtrl = Trim(CategoryBindingSource.Current("CatCtrl"))
                End If

                ' The current row and every row whose CatPath starts with the current path
                ' followed by "->" are collected.
                If vText = vCurPath Or InStr(1, vText, vCurPath & "->") = 1 Then
                    ' Example with the current path "Shoes": "Shoes" and "Shoes->Boots" are
                    ' collected, but "Shoesale" is not, because "->" must follow the path.
                    vDeleteArray(vXY) = vCatCtrl
                    vXY += 1
                End If
                CategoryBindingSource.MoveNext()
                Application.DoEvents()
            Next


            ' Keys are collected first and deleted in a second pass, so removing rows cannot shift
            ' the walk above.
            For i = 0 To vXY - 1
                vText = vDeleteArray(i)
                ' Find gives the row's index by key, and setting Position makes it Current, which
                ' is the row the navigator's delete button removes.
                CategoryBindingSource.Position = CategoryBindingSource.Find("CatCtrl", vDeleteArray(i))
                If Not IsDBNull(CategoryBindingSource.Current("CatPath")) Then
                    vText = Trim(CategoryBindingSource.Current("CatPath"))
                End If
                CategoryBindingNavigator.DeleteItem.PerformClick()
            Next

            ' All deletions are saved in one UpdateAll, then the browser tree is rebuilt from the
            ' saved data.
            Me.Validate()
            CategoryBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

            ProductBrowser.ReloadProductsData()
            ProductBrowser.LoadTree()
            ' After the deletions CatCtrlTextBox shows whichever row became current. Its key is
            ' used to select the matching tree node and to land the binding source back on that
            ' row.
            vX = Me.CatCtrlTextBox.Text
            Dim vNode As System.Windows.Forms.TreeNode() = ProductBrowser.TreeView1.Nodes.Find(vX, True)
            For Each C In vNode
                ProductBrowser.TreeView1.Focus()
                ProductBrowser.TreeView1.SelectedNode = C
            Next
            Me.CategoryBindingSource.Position = CategoryBindingSource.Find("CatCtrl", vX)

            PlayWaveFile(vAppPath & "\Sounds\Delete.wav")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        ' Moves forward only while a later row exists; at the end it stays on the last row.
        If CategoryBindingSource.Position + 1 < CategoryBindingSource.Count Then
            CategoryBindingSource.MoveNext()
            Dim vExpandable As String = ""
            If Not IsDBNull(CategoryBindingSource.Current("Layout")) Then
                vExpandable = CategoryBindingSource.Current("Layout")
            End If

            ' A row with no Layout gets the default layout written and saved as soon as it is
            ' shown.
            If vExpandable = "" Then
                UpdateData()
            End If
        Else
            CategoryBindingSource.MoveLast()
        End If
        Me.Invalidate()
    End Sub

    Private Sub ButtonPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrevious.Click
        If CategoryBindingSource.Position > 0 Then
            CategoryBindingSource.MovePrevious()
            Dim vExpandable As String = ""
            If Not IsDBNull(CategoryBindingSource.Current("Layout")) Then
                vExpandable = CategoryBindingSource.Current("Layout")
            End If

            If vExpandable = "" Then
                UpdateData()
            End If
        Else
            CategoryBindingSource.MoveFirst()
        End If
        Me.Invalidate()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ImagePreview.MdiParent = MDIMain
            ImagePreview.Show()
            ImagePreview.BringToFront()
            ' The small image named in ImageTextBox is previewed from the Images folder. Any
            ' error, such as a missing file, is ignored.
            ImagePreview.PictureBox1.Image = ImageFromFile(vAppPath & "\Images\" & Me.ImageTextBox.Text)
        Catch
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ImagePreview.MdiParent = MDIMain
            ImagePreview.Show()
            ImagePreview.BringToFront()
            ' Same preview for the large image named in LImageTextBox.
            ImagePreview.PictureBox1.Image = ImageFromFile(vAppPath & "\Images\" & Me.LImageTextBox.Text)
        Catch
        End Try
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        GoSave()
    End Sub

    Sub GoSave()
        Try
            ' ValField fills defaults into blank boxes and stops the save only when the category
            ' name is blank.
            If ValField() = False Then Exit Sub
            Dim vTest As String
            ' A path ending in "->" is the parent prefix that ButtonNew gives a new row. Appending
            ' the name completes it, for example "Shoes->" and "Boots" give "Shoes->Boots".
            vTest = Strings.Right(Me.CatPathTextBox.Text, 2)
            ' The key is read before saving so the same row can be found again after the tree and
            ' data reload. A non-numeric value here raises the error that closes the form.
            Dim vCatCtrl As Integer = Me.CatCtrlTextBox.Text

            If vTest = "->" Then Me.CatPathTextBox.Text = Me.CatPathTextBox.Text & Me.CategoryTextBox.Text

            ' Path rewriting for a renamed category must happen before the save, so the parent and
            ' all its descendants go to the database together.
            UpdateFullPath()
            Me.Validate()
            CategoryBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
            ProductBrowser.ReloadProductsData()
            ProductBrowser.LoadTree()

            ' TextBoxNew is the flag ButtonNew sets. Once the new row is saved, both counters move
            ' past it and the navigation buttons it disabled are enabled again.
            If Me.TextBoxNew.Text = "True" Then
                vNewCategoryID = vNewCategoryID + 1
                vNewCatPosition = vNewCatPosition + 1
                Me.TextBoxNew.Text = "False"
                ButtonNew.Enabled = True
                ButtonDelete.Enabled = True
                ButtonPrevious.Enabled = True
                ButtonNext.Enabled = True
            End If


            Dim C As System.Windows.Forms.TreeNode
            ' The tree is searched by node key across all levels, so the saved category ends up
            ' selected in ProductBrowser.
            Dim vNode As System.Windows.Forms.TreeNode() = ProductBrowser.TreeView1.Nodes.Find(vCatCtrl, True)
            For Each C In vNode
                ProductBrowser.TreeView1.Focus()
                ProductBrowser.TreeView1.SelectedNode = C
            Next
            CategoryBindingSource.Position = CategoryBindingSource.Find("CatCtrl", vCatCtrl)
            If Create.Visible Then Create.Close()
            PlayWaveFile(vAppPath & "\Sounds\Save.wav")
        Catch ex As Exception
            MsgBox(ex.Message)
            ' After any failure the message is shown and the form closes rather than staying in a
            ' half-saved state.
            Me.Close()
        End Try
    End Sub

    Function ValField() As Boolean
        ' Starts as True and turns False only for a blank name. The default values are filled in
        ' either way.
        ValField = True
        If Trim(Me.DiscountGroupTextBox.Text) = "" Then
            Me.DiscountGroupTextBox.Text = "No Discount"
        End If

        If Trim(Me.CouponGroupTextBox.Text) = "" Then
            Me.CouponGroupTextBox.Text = "No Coupon"
        End If

        If Trim(Me.ChTypeTextBox.Text) = "" Then
            Me.ChTypeTextBox.Text = "Increase"
        End If

        If Trim(Me.DisplayModeTextBox.Text) = "" Then
            Me.DisplayModeTextBox.Text = "Default"
        End If

        If Trim(Me.ImageTextBox.Text) = "" Then
            Me.ImageTextBox.Text = "blank.gif"
        End If

        If Trim(Me.LImageTextBox.Text) = "" Then
            Me.LImageTextBox.Text = "blank.gif"
        End If


        ' The name is the only required field: a blank one shows a message in the current language
        ' and puts the cursor back in the name box.
        If Trim(Me.CategoryTextBox.Text) = "" Then
            If vLanguage = "Portuguese" Then
                MsgBox("Por favor, insira o nome da categoria.")
            Else
                MsgBox("Please enter the a category name.")
            End If
            Me.CategoryTextBox.Focus()
            ValField = False
        Else
        End If
    End Function

    Sub UpdateFullPath()
        Try
            Dim vA As String, vY As String, vL As Integer, vX As Integer, vCur As String, vCatCtrl As String
            ' Finds where the last path segment starts. For "Shoes->Boots" (length 12), InStrRev
            ' finds "->" at 6, so vX is 8 and vCur is "Boots".
            vL = Len(Me.CatPathTextBox.Text)

            vX = (InStrRev(Me.CatPathTextBox.Text, "->", vL) + 2)
            ' Without "->", InStrRev returns 0 and vX would be 2, so it is reset to 1 and the
            ' whole path counts as the name.
            If vX = 2 Then vX = 1
            vCur = Mid(Me.CatPathTextBox.Text, vX, (vL - vX + 1))

            vY = Me.CatPathTextBox.Text

            ' If the last path segment already equals the name, nothing was renamed and no path
            ' needs rewriting.
            If Trim(vCur) = Trim(Me.CategoryTextBox.Text) Then Exit Sub
            vCatCtrl = Me.CatCtrlTextBox.Text
            vA = vY
            ' The new path keeps the parent part and swaps the last segment: renaming "Boots" to
            ' "Heels" turns "Shoes->Boots" into "Shoes->Heels".
            vA = Mid(vY, 1, vX - 1) & Me.CategoryTextBox.Text
            ' Rows with no key or with the key "Root" keep their path; only other rows are
            ' rewritten.
            If Not vCatCtrl = "" And Not vCatCtrl = "Root" Then
                Me.CategoryTextBox.Text = Me.CategoryTextBox.Text
                Me.CatPathTextBox.Text = vA
            Else
                Exit Sub
            End If

            ' The new name and path are written before the loop leaves the row, as .NET does on a move.
            Validate()
            ' The filter is removed so the loop reaches every category, not just the rows that are
            ' visible.
            Me.CategoryBindingSource.RemoveFilter()
            Me.CategoryBindingSource.MoveFirst()

            For i = 0 To Me.CategoryBindingSource.Count - 1
                Dim vTextC As String = ""
                Dim vTextCP As String = ""

                If Not IsDBNull(Me.CategoryBindingSource.Current("Category")) Then
                    vTextC = Me.CategoryBindingSource.Current("Category")
                End If

                If Not IsDBNull(Me.CategoryBindingSource.Current("CatPath")) Then
                    vTextCP = Me.CategoryBindingSource.Current("CatPath")
                End If

                ' Rows with a blank Category are skipped. For the others, each "old path->"
                ' becomes "new path->", so "Shoes->Boots->Winter" becomes "Shoes->Heels->Winter".
                If InStr(1, vTextCP, vY) >= 1 And Not Trim(vTextC) = "" Then
                    Me.CategoryBindingSource.Current("CatPath") = Replace(vTextCP, vY & "->", vA & "->")
                End If

                Me.CategoryBindingSource.MoveNext()
            Next

            ' The loop leaves Current on another row, so the renamed row is found again by its
            ' key.
            CategoryBindingSource.Position = CategoryBindingSource.Find("CatCtrl", vCatCtrl)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNew.Click
        Try
            ' Pending edits are saved first, so the largest Position and CatCtrl below come from
            ' the stored rows.
            Me.Validate()
            CategoryBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

            Me.CategoryBindingSource.Sort = "Position"
            If Me.CategoryBindingSource.Count > 0 Then
                Me.CategoryBindingSource.MoveLast()
                vNewCatPosition = Me.CategoryBindingSource.Current("Position") + 1
            End If

            Me.CategoryBindingSource.Sort = "CatCtrl"
            If Me.CategoryBindingSource.Count > 0 Then
                Me.CategoryBindingSource.MoveLast()
                vNewCategoryID = Me.CategoryBindingSource.Current("CatCtrl") + 1
            End If

            Dim vTempCatPath As String
            Dim vTempTreeID As String


            vTempCatPath = Me.CatPathTextBox.Text
            ' Strips the current name from the end of its path to get the parent prefix:
            ' "Shoes->Boots" becomes "Shoes->", so the new row is a sibling. A top-level "Shoes"
            ' leaves an empty path.
            If vTempCatPath.EndsWith(Me.CategoryTextBox.Text, StringComparison.Ordinal) Then vTempCatPath = Mid(vTempCatPath, 1, Len(vTempCatPath) - Len(Me.CategoryTextBox.Text))
            vTempTreeID = Me.TreeIDTextBox.Text
            ' The current row's path and tree ID are copied before AddNew moves the bound boxes to
            ' the new blank row.
            Me.CategoryBindingNavigator.AddNewItem.PerformClick()
            Application.DoEvents()

            ' The boxes are filled after the add, so these values go into the new row rather than
            ' the one that was copied from.
            Me.CatPathTextBox.Text = vTempCatPath
            Me.CatCtrlTextBox.Text = vNewCategoryID
            Me.PositionTextBox.Text = vNewCatPosition
            Me.TreeIDTextBox.Text = vTempTreeID

            Me.DiscountGroupTextBox.Text = "No Discount"
            Me.CouponGroupTextBox.Text = "No Coupon"
            Me.ChTypeTextBox.Text = "Increase"
            Me.ChPriceTextBox.Text = "0.00"
            Me.DisplayModeTextBox.Text = "Default"
            Me.ImageTextBox.Text = "blank.gif"
            Me.LImageTextBox.Text = "blank.gif"
            Me.HTMLCheckBox.Checked = False
            ' GoSave reads this flag to raise both counters once the new row is saved.
            TextBoxNew.Text = "True"


            ' Navigation, delete and new stay off until the new row is saved, so Current cannot
            ' leave it half filled.
            ButtonNew.Enabled = False
            ButtonDelete.Enabled = False
            ButtonPrevious.Enabled = False
            ButtonNext.Enabled = False

            Me.CategoryTextBox.Focus()
        Catch
            MsgBox(Err.Description, vbInformation)
        End Try
    End Sub

    Private Sub ChPriceTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChPriceTextBox.GotFocus
        Try
            ' For editing, the box shows the bare number: "15.00 %" becomes "15.00 ".
            Me.ChPriceTextBox.Text = Replace(Me.ChPriceTextBox.Text, "%", "")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ChPriceTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChPriceTextBox.LostFocus
        Try
            ' Typed percentages are stored as fractions: typing 15 stores 0.15.
            Me.ChPriceTextBox.Text = Val(Me.ChPriceTextBox.Text) / 100
            ' Mono validates before LostFocus (the typed 15 is written) and shows a written value
            ' unformatted: the fraction is written and shown as .NET does, 15.00 %.
            Me.ChPriceTextBox.DataBindings(0).WriteValue()
            Me.ChPriceTextBox.DataBindings(0).ReadValue()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ChPriceTextBox_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' Mono's Binding cannot read back the percentage it shows: "15.00 %" is read as the fraction
        ' 0.15, and an empty box as no change (NULL), so that the box validates and the form can close.
        If InStr(e.Value & "", "%") > 0 Then e.Value = Val(Replace(e.Value, "%", "")) / 100
        ' e.Value & "" turns a null into "", so both null and blank text reach DBNull.
        If Trim(e.Value & "") = "" Then e.Value = DBNull.Value
    End Sub

    Private Sub ButtonGetColors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetColors.Click
        Try
            With Me.ColorDialog1
                ' The colour dialog opens on Label1's text colour, and a cancelled dialog changes
                ' nothing.
                .Color = Me.Label1.ForeColor
                If .ShowDialog() <> DialogResult.OK Then Exit Sub
                ' The chosen colour goes into the text box as the text from RGB2HTMLColor, and the
                ' box background shows the colour right away.
                Me.BgColorTextBox.Text = RGB2HTMLColor(.Color.R, .Color.G, .Color.B)
                Me.BgColorTextBox.BackColor = .Color
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FlashBgColorTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BgColorTextBox.TextChanged
        ' Any text in the box, typed or set by the colour button, is parsed by
        ' ColorTranslator.FromHtml, so "#FF0000" turns the background red.
        Me.BgColorTextBox.BackColor = System.Drawing.ColorTranslator.FromHtml(Me.BgColorTextBox.Text)
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub ButtonGetBorderColors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetBorderColors.Click
        Try
            With Me.ColorDialog1
                .Color = Me.Label1.ForeColor
                If .ShowDialog() <> DialogResult.OK Then Exit Sub
                Me.BorderColorTextBox.Text = RGB2HTMLColor(.Color.R, .Color.G, .Color.B)
                Me.BorderColorTextBox.BackColor = .Color
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BorderColorTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BorderColorTextBox.TextChanged
        Me.BorderColorTextBox.BackColor = System.Drawing.ColorTranslator.FromHtml(Me.BorderColorTextBox.Text)
    End Sub

    Private Sub UpdateData()
        Try
            ' The default layout text depends on the interface language, so the stored value is "3
            ' colunas" in Portuguese and "3 columns" otherwise.
            Dim vExpandable As String = ""
            If vLanguage = "Portuguese" Then
                vExpandable = "3 colunas"
            Else
                vExpandable = "3 columns"
            End If

            ' Writes the layout into the current row and saves it at once. Any failure is ignored,
            ' and the row just keeps its empty layout.
            CategoryBindingSource.Current("Layout") = vExpandable
            Validate()
            CategoryBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DemoStore6DataSet)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mono's ContainerControl.Validate does nothing, so the boxes are written as .NET's
    ''' Validate and EndEdit would (see Product.WriteBoundValues).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        Product.WriteBoundValues(Me)
        ' Returning True matches the base Validate; the callers in this class do not read the
        ' result.
        Return True
    End Function

End Class
