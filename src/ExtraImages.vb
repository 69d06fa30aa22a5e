''' <summary>
''' Lists the current product's extra images in a grid bound to the ExImages table and passes new or
''' edited rows to the ExtraImagesEditor form. TextBoxNew holds "True" while a new row is pending,
''' and in that state printing, deleting and starting another add are all blocked. Only
''' SaveExtraImages sets the flag back to "False". vNextExImagesID gives the ID for each new row: it
''' is seeded on load from the last row's ID plus one, and SaveExtraImages advances it after saving
''' a new row. Every save calls the shadowed Validate before EndEdit and UpdateAll, so values typed
''' into boxes reach the dataset first.
''' </summary>
Public Class ExtraImages

    ''' <summary>
    ''' Starting at 1 means an empty table gives the first new row the ID 1.
    ''' </summary>
    Dim vNextExImagesID As Integer = 1

    Private Sub ExImagesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExImagesBindingNavigatorSaveItem.Click
        ' This Validate is the shadowed one below, so bound values are written before EndEdit
        ' commits the current row.
        Me.Validate()
        Me.ExImagesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

    End Sub

    Private Sub ExtraImages_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        Try
            ' The editor is closed each time this form becomes active again, unless this comes from
            ' the editor's own closing: closing it again from there makes Mono hide another window.
            If ExtraImagesEditor.Visible Then ExtraImagesEditor.Close()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ExtraImages_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try
            ' The editor is closed with this form, and any error from Close is swallowed.
            ExtraImagesEditor.Close()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ExtraImages_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Product.BindCheckStates(Me)
        Product.FollowNewRows(ExImagesBindingSource)

        Me.ExImagesTableAdapter.Fill(Me.DemoStore6DataSet.ExImages)

        If ExImagesBindingSource.Count > 0 Then

            ' The filter is removed and the last row selected so that its ID seeds the counter: a
            ' last ID of 7 gives 8. Val turns non-numeric text into 0, which gives 1.
            ExImagesBindingSource.RemoveFilter()
            ExImagesBindingSource.MoveLast()

            vNextExImagesID = Val(ExImagesBindingSource.Current("ExImageID")) + 1

        End If


    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolbarButton.Click

        ' Printing needs at least one row and no pending new row.
        If ExImagesBindingSource.Count = 0 Then Exit Sub
        If TextBoxNew.Text = "True" Then
            Exit Sub
        End If
        PrintDataGridView.Print_DataGridView(ExImagesDataGridView)

    End Sub

    Public Sub SaveExtraImages()
        Try

            Me.Validate()
            Me.ExImagesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

            ' The counter moves on only for a new row and only after UpdateAll has returned
            ' without throwing. Clearing the flag then allows edits and deletes again.
            If TextBoxNew.Text = "True" Then
                vNextExImagesID = vNextExImagesID + 1
                TextBoxNew.Text = "False"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolbarButton.Click

        ' Only one new row may be pending at a time.
        If TextBoxNew.Text = "True" Then
            Exit Sub
        End If

        TextBoxNew.Text = "True"
        ExImagesBindingNavigator.AddNewItem.PerformClick()
        ExtraImagesEditor.MdiParent = MDIMain
        ExtraImagesEditor.Show()
        ExtraImagesEditor.BringToFront()
        ' Pending messages run so the editor is shown before the ID boxes are filled.
        Application.DoEvents()
        ' The new row takes the next ID and the ID shown on the Product form. The editor receives
        ' the same flag and ID so it works on this row.
        ExImageIDTextBox.Text = vNextExImagesID
        ProductIDTextBox.Text = Product.IDTextBox.Text
        ExtraImagesEditor.TextBoxNew.Text = TextBoxNew.Text
        ExtraImagesEditor.ExImageIDTextBox.Text = ExImageIDTextBox.Text

        ExtraImagesEditor.ButtonGetImageS.Focus()

    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditToolbarButton.Click

        If ExImagesBindingSource.Count = 0 Then Exit Sub
        ' Editing needs a current row whose ID is not blank.
        If Trim(ExImagesBindingSource.Current("ExImageID")) = "" Then Exit Sub

        ExtraImagesEditor.MdiParent = MDIMain
        ExtraImagesEditor.Show()
        ExtraImagesEditor.BringToFront()
        ' An edit clears the new flag, and the editor gets copies of the current row's ID, file
        ' name and caption.
        TextBoxNew.Text = "False"
        ExtraImagesEditor.TextBoxNew.Text = TextBoxNew.Text
        ExtraImagesEditor.ExImageIDTextBox.Text = Trim(ExImageIDTextBox.Text)
        ExtraImagesEditor.FileNameTextBox.Text = FileNameTextBox.Text
        ExtraImagesEditor.CaptionTextBox.Text = CaptionTextBox.Text

    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteEditToolbarButton.Click

        Dim mResults As Object

        Dim vFileName As String = ""

        ' Deleting is refused while a new row is pending or when the list is empty.
        If TextBoxNew.Text = "True" Or ExImagesBindingSource.Count = 0 Then

            Exit Sub

        End If

        Try

            vFileName = ExImagesBindingSource.Current("FileName")

            ' The prompt language follows vLanguage, and any answer but Yes leaves the row
            ' untouched.
            If vLanguage = "Portuguese" Then
                mResults = MsgBox("Tem certeza de que deseja excluir(" & vFileName & _
                                  ") ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                If mResults <> MsgBoxResult.Yes Then Exit Sub

            Else
                mResults = MsgBox("Are you sure you want to delete (" & vFileName & _
                                  ") ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                If mResults <> MsgBoxResult.Yes Then Exit Sub
            End If

            ' DeleteItem removes the current row from the binding source, and the save steps after
            ' it write the removal to the database.
            Me.ExImagesBindingNavigator.DeleteItem.PerformClick()

            Me.Validate()
            Me.ExImagesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

            Application.DoEvents()

            Sound.PlayWaveFile((vAppPath & "\Sounds\Delete.wav"))

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolbarButton.Click

        Me.Close()

    End Sub

    Private Sub ExImagesDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ExImagesDataGridView.CellContentClick

        Dim vFileName As String

        Try

            If ExImagesBindingSource.Count = 0 Then Exit Sub

            ' The file name comes from column 2 of the current row, but only a click in column 1
            ' opens the preview. The image is loaded from the Images folder under vAppPath, and
            ' errors are ignored.
            vFileName = ExImagesDataGridView.Item(2, ExImagesDataGridView.CurrentRow.Index).Value

            If ExImagesDataGridView.CurrentCell.ColumnIndex = 1 Then

                If Trim(vFileName) = "" Then Exit Sub

                ImagePreview.MdiParent = MDIMain
                ImagePreview.Show()
                ImagePreview.BringToFront()
                ImagePreview.PictureBox1.Image = ImageFromFile(vAppPath & "\Images\" & vFileName)

            End If

        Catch

        End Try


    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolbarButton.Click

        Try

            ' This is the same save sequence as the navigator's Save button, with a message on
            ' error and a sound on success. It neither advances the ID counter nor clears the new
            ' flag.
            Me.Validate()
            Me.ExImagesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

            Sound.PlayWaveFile((vAppPath & "\Sounds\Save.wav"))

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Mono's ContainerControl.Validate does nothing, so the boxes are written as .NET's
    ''' Validate and EndEdit would (see Product.WriteBoundValues).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        ' It always returns True, so callers never see a validation failure.
        Product.WriteBoundValues(Me)
        Return True
    End Function

End Class
