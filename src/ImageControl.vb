''' <summary>
''' Maintains the image table through a grid bound to ImagesBindingSource, with New and Edit opening
''' ImageControlEditor and Delete, Save and Print acting on the current row. A counter for the next
''' image ID is seeded on load from the last row's ID plus one, and it advances only when a save
''' follows a New. TextBoxNew holds the string "True" while a new row is unsaved; that blocks
''' another New, Edit, Delete and Print until GoSave sets it back to "False". The editor receives
''' the row's values through its own text boxes, and closing this form closes the editor too.
''' </summary>
Public Class ImageControl

    ''' <summary>
    ''' Next ID handed to a new row; it stays 1 when the table is empty at load.
    ''' </summary>
    Dim vNextImageID As Integer = 1

    Private Sub ImageControl_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Any error from closing the editor is swallowed so this form still closes.
            ImageControlEditor.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ImageControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Product.FollowNewRows(ImagesBindingSource)
        Me.ImagesTableAdapter.Fill(Me.DemoStore6DataSet.Images)
        If ImagesBindingSource.Count > 0 Then
            ' The filter is dropped so MoveLast reaches the last row in the source's order; a last
            ' ID of 41 gives 42, and a non-numeric ID makes Val return 0, giving 1.
            ImagesBindingSource.RemoveFilter()
            ImagesBindingSource.MoveLast()
            vNextImageID = Val(ImagesBindingSource.Current("ID")) + 1
        End If
    End Sub

    Private Sub CloseToolbarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolbarButton.Click
        Me.Close()
    End Sub

    Private Sub SaveToolbarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolbarButton.Click
        GoSave()
    End Sub

    Public Sub GoSave()
        Try
            ' This calls the Shadows Validate below, which pushes child values into the row before
            ' EndEdit commits it.
            Validate()
            Me.ImagesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
            ' This is reached only after UpdateAll succeeds, so a failed save keeps the same ID
            ' for the next attempt.
            If TextBoxNew.Text = "True" Then
                vNextImageID = vNextImageID + 1
                TextBoxNew.Text = "False"
            End If
            Sound.PlayWaveFile(vAppPath & "\Sounds\Save.wav")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ImagesDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ImagesDataGridView.CellContentClick
        Try
            Dim vFileName As String
            If ImagesBindingSource.Count = 0 Then Exit Sub
            ' Column 2 holds the file name; it is read for any clicked cell but used only when
            ' column 1 was clicked.
            vFileName = ImagesDataGridView.Item(2, Me.ImagesDataGridView.CurrentRow.Index).Value
            If ImagesDataGridView.CurrentCell.ColumnIndex = 1 Then
                If Trim(vFileName) = "" Then Exit Sub
                ImagePreview.MdiParent = MDIMain
                ImagePreview.Show()
                ImagePreview.BringToFront()
                ' The path is the application folder plus Images plus the file name; a load
                ' failure is swallowed by the empty Catch.
                ImagePreview.PictureBox1.Image = ImageFromFile(vAppPath & "\Images\" & vFileName)
            End If
        Catch
        End Try
    End Sub

    Private Sub PrintToolbarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolbarButton.Click
        If ImagesBindingSource.Count = 0 Then Exit Sub
        ' A pending new row is not printed until it is saved.
        If TextBoxNew.Text = "True" Then Exit Sub
        PrintDataGridView.Print_DataGridView(ImagesDataGridView)
    End Sub

    Private Sub NewToolbarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolbarButton.Click
        If TextBoxNew.Text = "True" Then Exit Sub
        TextBoxNew.Text = "True"
        ImagesBindingNavigator.AddNewItem.PerformClick()
        ImageControlEditor.MdiParent = MDIMain
        ImageControlEditor.Show()
        ImageControlEditor.BringToFront()
        ' Pending window messages run here so the added row and the shown editor settle before the
        ' fields are filled.
        Application.DoEvents()
        IDTextBox.Text = vNextImageID
        ImageControlEditor.TextBoxNew.Text = TextBoxNew.Text
        ImageControlEditor.IDTextBox.Text = IDTextBox.Text
        ' Every new row starts with the location EXTRA.
        ImageControlEditor.LocationTextBox.Text = "EXTRA"
        ImageControlEditor.ButtonGetImageS.Focus()
    End Sub

    Private Sub EditToolbarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditToolbarButton.Click
        If ImagesBindingSource.Count = 0 Then Exit Sub
        ' A new row not yet saved stays with the editor that New opened for it.
        If TextBoxNew.Text = "True" Then Exit Sub
        ' Rows whose ID is blank or spaces are not opened for editing.
        If Trim(ImagesBindingSource.Current("ID")) = "" Then Exit Sub
        ImageControlEditor.MdiParent = MDIMain
        ImageControlEditor.Show()
        ImageControlEditor.BringToFront()
        ' Marks the editor session as changing an existing row, so GoSave will not advance the ID
        ' counter.
        TextBoxNew.Text = "False"
        ImageControlEditor.TextBoxNew.Text = TextBoxNew.Text
        ImageControlEditor.IDTextBox.Text = Trim(IDTextBox.Text)
        ImageControlEditor.FileNameTextBox.Text = NameTextBox.Text
        ImageControlEditor.LocationTextBox.Text = LocationTextBox.Text
    End Sub

    Private Sub DeleteEditToolbarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteEditToolbarButton.Click
        Dim vSelected As Object
        Dim vName As String = ""
        If TextBoxNew.Text = "True" Or ImagesBindingSource.Count = 0 Then Exit Sub
        Try
            vName = ImagesBindingSource.Current("Name")
            ' Any vLanguage other than "Portuguese" gets the English prompt.
            If vLanguage = "Portuguese" Then
                vSelected = MsgBox("Tem certeza de que deseja excluir (" & vName & ") ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                If vSelected <> MsgBoxResult.Yes Then Exit Sub
            Else
                vSelected = MsgBox("Are you sure you want to delete (" & vName & ") ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                If vSelected <> MsgBoxResult.Yes Then Exit Sub
            End If
            ' The delete is saved at once with the same steps as GoSave, and the sound plays only
            ' if UpdateAll succeeds.
            ImagesBindingNavigator.DeleteItem.PerformClick()
            Me.Validate()
            Me.ImagesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
            Application.DoEvents()
            Sound.PlayWaveFile(vAppPath & "\Sounds\Delete.wav")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mono's ContainerControl.Validate does nothing ("not yet implemented"), so values the editors
    ''' put into this form's bound boxes would never reach the row; every child is validated instead.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        ' Returns True only when no child's validation was cancelled.
        Return ValidateChildren(ValidationConstraints.None)
    End Function

End Class
