' Keeps the ExPages table of site pages and hyperlinks: it loads the rows, lets the user filter,
' reorder, add, delete and save them, and hands the current row to the PageEditor or Hyperlink
' form for editing. Toolbar, menu and grid handlers mostly forward to a few shared routines:
' FilterGrid rebuilds the filter, GoSave writes the data set back, and FixPosition renumbers the
' order. TextBoxNew holds "True" while a freshly added row is unsaved, and most handlers do
' nothing in that state. vNumberID and vLastPosition supply the ID and position of the next new
' row and advance only after such a row is saved. Rows are shown sorted by Position, and closing
' the form drops an unsaved new row, renumbers positions and saves.
Option Explicit On
Imports System.Data.OleDb

Public Class SitePages

#Region " Undo-redo manager "
    ''' <summary>
    ''' Its CanUndoChanged, CanRedoChanged and UndoRedoStacksChanged events are handled near the end
    ''' of the class to drive the main window's undo and redo controls.
    ''' </summary>
    Private WithEvents frmUndoRedoManager As UndoRedoManager


#End Region

    ''' <summary>
    ''' vNumberID is the ID the next new row will get, one above the highest ID found at load;
    ''' vLastPosition is the Position it will get, one past the row count.
    ''' </summary>
    Private vNumberID As Integer = 1, vLastPosition As Integer = 0
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()

    End Sub

    Private Sub ExPagesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ExPagesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

    End Sub

    Private Sub SitePages_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub SitePages_FormClosing(ByVal sender As System.Object, _
                                      ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' An added row that was never saved is the last one in Position order, because new rows
        ' default to Integer.MaxValue, so MoveLast reaches it before the delete.
        If TextBoxNew.Text = "True" Then
            Me.ExPagesBindingSource.MoveLast()
            Me.ExPagesBindingNavigator.DeleteItem.PerformClick()

            TextBoxNew.Text = "False"

        End If


        ' This renumbers the rows 1..n in grid order and saves, so the gaps left by deletes and
        ' the swapped values from the Up and Down buttons are stored as a dense sequence.
        Me.FixPosition()

        ' The two editor forms may already be closed, and any error from closing them is ignored.
        Try
            Hyperlink.Close()
            PageEditor.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SitePages_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Product.BindCheckStates(Me)
        BindIcon(IconPictureBox)
        Product.FollowNewRows(ExPagesBindingSource)
        ' Under Mono a row just added takes its place in the Position order at once, and one without
        ' a position would come first and slip away from the bound boxes being filled; new rows go last.
        Me.DemoStore6DataSet.ExPages.Columns("Position").DefaultValue = Integer.MaxValue
        Me.ExPagesTableAdapter.Fill(Me.DemoStore6DataSet.ExPages)
        ' A temporary sort by ID puts the highest ID last. For example, IDs 1, 2 and 7 leave the
        ' row with ID 7 current, so vNumberID becomes 8.
        Me.ExPagesBindingSource.Sort = "ID"
        If Me.ExPagesBindingSource.Count > 0 Then
            Me.ExPagesBindingSource.MoveLast()
            vNumberID = Val(Me.ExPagesBindingSource.Current("ID")) + 1
        End If
        ' The list is shown in Position order from here on, and the Up and Down buttons and
        ' FixPosition rely on that order.
        Me.ExPagesBindingSource.Sort = "Position"

        Me.lblTolalN.Text = Me.ExPagesBindingSource.Count
        ' With 3 rows loaded, the next new row gets Position 4.
        vLastPosition = Me.ExPagesBindingSource.Count + 1
        Me.TextBoxNew.Text = "False"
    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        Dim vMsg As Object, vTitle As String = ""
        ' No delete is allowed while an unsaved new row is pending.
        If TextBoxNew.Text = "True" Then

            Exit Sub
        End If
        Try
            vTitle = Me.ExPagesBindingSource.Current("Name")
            If vLanguage = "Portuguese" Then
                vMsg = MsgBox("Tem certeza de que deseja excluir (" & vTitle & ") ?", vbQuestion + vbYesNo)
                If vMsg <> vbYes Then Exit Sub
            Else
                vMsg = MsgBox("Are you sure you want to delete (" & vTitle & ") ?", vbQuestion + vbYesNo)
                If vMsg <> vbYes Then Exit Sub
            End If

            ' The delete is written to the database at once rather than waiting for Save. The
            ' total is then read from the grid, which counts only the rows that pass the current
            ' filter.
            Me.ExPagesBindingNavigator.DeleteItem.PerformClick()
            Me.Validate()
            Me.ExPagesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
            lblTolalN.Text = ExPagesDataGridView.RowCount
            Application.DoEvents()
            PlayWaveFile(vAppPath & "\Sounds\Delete.wav")
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub ExPagesBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExPagesBindingNavigatorSaveItem.Click
        GoSave()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        ButtonDelete_Click(sender, e)
    End Sub

    Private Sub _Toolbar1_Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        ButtonPrint_Click(sender, e)
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        FilterGrid()
    End Sub

    Private Sub txtURL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtURL.TextChanged
        FilterGrid()
    End Sub

    ''' <summary>
    ''' The filter is rebuilt from scratch on every call from the name, URL and type boxes, and it
    ''' is skipped while a new row is being added.
    ''' </summary>
    Public Sub FilterGrid()
        Dim SQLStr As String, SQLStrName As String = "", SQLStrType As String = "", SQLStrURL As String = ""
        If TextBoxNew.Text = "True" Then
            Exit Sub
        End If

        Me.ExPagesBindingSource.RemoveFilter()
        ' Mono keeps the position when a filter shortens the list: the filter is applied from the first row.
        Me.ExPagesBindingSource.MoveFirst()

        ' When all three boxes are empty, no filter is set, so the RemoveFilter above leaves every
        ' row visible.
        If Trim(txtName.Text) <> "" Or Trim(txtURL.Text) <> "" Or _
            Trim(ComboBoxType.Text) <> "" Then


            If Trim(txtName.Text) <> "" Then
                ' Single quotes are doubled so the typed text stays inside the quoted literal, and
                ' the trailing % makes the match a prefix match.
                SQLStrName = "Name Like '" & Replace(Trim(txtName.Text), "'", "''") & "%' AND "
            End If

            If Trim(txtURL.Text) <> "" Then
                SQLStrURL = "URL Like '" & Replace(Trim(txtURL.Text), "'", "''") & "%' AND "
            End If

            ' Hyperlink is compared with the strings 'False' and 'True'. Any other type text adds
            ' no type clause.
            If (Trim(ComboBoxType.Text) = "Pages" Or Trim(ComboBoxType.Text) = "Páginas") Then SQLStrType = "Hyperlink = 'False' AND "
            If Trim(ComboBoxType.Text) = "Hyperlinks" Then SQLStrType = "Hyperlink = 'True' AND "


            SQLStr = SQLStrName & SQLStrURL & SQLStrType
            ' Each clause ends in " AND ", and dropping the last four characters removes the final
            ' "AND " but leaves a space. For example, "Name Like 'ab%' AND " becomes "Name Like
            ' 'ab%' ". Math.Max keeps the length at zero when no clause was built, which happens
            ' when only an unknown type text is set; the filter is then empty.
            SQLStr = Mid(SQLStr, 1, Math.Max(0, Len(SQLStr) - 4))

            Me.ExPagesBindingSource.Filter = SQLStr

        End If
        Me.lblTolalN.Text = ExPagesDataGridView.RowCount
    End Sub


    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditToolStripButton.Click
        ButtonEdit_Click(sender, e)
    End Sub

    Private Sub ButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEdit.Click

        ' An open PageEditor is closed before anything is shown, so every edit starts from a fresh
        ' PageEditor set up below.
        If PageEditor.Visible Then PageEditor.Close()


        ' The Hyperlink check box of the current row picks the editor: the Hyperlink form for
        ' links, PageEditor for pages. Either editor gets a copy of the bound box values.
        If HyperlinkCheckBox.Checked = True Then
            Hyperlink.MdiParent = MDIMain
            Hyperlink.Show()
            Hyperlink.BringToFront()

            ' "False" tells the editor that it is editing an existing row, not a new one.
            TextBoxNew.Text = "False"
            IconPictureBox.Image = ImageFromFile(vAppPath & "\Hyperlink.bmp")

            Hyperlink.LinkTypeTextBox.Text = LinkTypeTextBox.Text
            Hyperlink.URLTextBox.Text = URLTextBox.Text
            Hyperlink.TopLinkCheckBox.Checked = TopLinkCheckBox.Checked
            Hyperlink.TextBoxNew.Text = TextBoxNew.Text
            Hyperlink.IDTextBox.Text = Trim(IDTextBox.Text)
            Hyperlink.NameTextBox.Text = NameTextBox.Text
            Hyperlink.DisableLinkCheckBox.Checked = DisableLinkCheckBox.Checked
        Else
            PageEditor.MdiParent = MDIMain
            PageEditor.Show()
            PageEditor.BringToFront()

            TextBoxNew.Text = "False"
            IconPictureBox.Image = ImageFromFile(vAppPath & "\Page.bmp")

            PageEditor.TextBoxNew.Text = TextBoxNew.Text
            PageEditor.NameTextBox.Text = Trim(NameTextBox.Text)
            PageEditor.IDTextBox.Text = Trim(IDTextBox.Text)
            PageEditor.AxHTMLed1.DocumentHTML = Trim(PageTextTextBox.Text)
            PageEditor.DisableLinkCheckBox.Checked = DisableLinkCheckBox.Checked
            PageEditor.URLTextBox.Text = Trim(URLTextBox.Text)
            PageEditor.EmailTextBox.Text = Trim(EmailTextBox.Text)
            PageEditor.SubjectTextBox.Text = Trim(SubjectTextBox.Text)
            PageEditor.ConfirmationTextBox.Text = Trim(ConfURLTextBox.Text)

            PageEditor.AddOnTab.Visible = False
            PageEditor.Products1GroupBox.Visible = False
            PageEditor.Products2GroupBox.Visible = False

            ' These three pages get a taller page panel (Height - 101 instead of Height - 116) and
            ' no extra button.
            If URLTextBox.Text = "checkout.html" Or URLTextBox.Text = "conditions.html" Or URLTextBox.Text = "status.html" Then
                PageEditor.PagePanel.Height = PageEditor.Height - 101
                PageEditor.ExtraButton.Visible = False
            Else
                PageEditor.PagePanel.Height = PageEditor.Height - 116
                PageEditor.ExtraButton.Visible = True
            End If

            ' LinkTypeTextBox values 1 to 4 pick the layout name. Any other value, including an
            ' empty one, keeps the three-column default set first.
            If vLanguage = "Portuguese" Then
                PageEditor.Layout.Text = "3 colunas"
                If LinkTypeTextBox.Text = "1" Then PageEditor.Layout.Text = "1 coluna"
                If LinkTypeTextBox.Text = "2" Then PageEditor.Layout.Text = "2 colunas menu à esquerda"
                If LinkTypeTextBox.Text = "3" Then PageEditor.Layout.Text = "2 colunas menu à direita"
                If LinkTypeTextBox.Text = "4" Then PageEditor.Layout.Text = "3 colunas"

            Else
                PageEditor.Layout.Text = "3 columns"
                If LinkTypeTextBox.Text = "1" Then PageEditor.Layout.Text = "1 column"
                If LinkTypeTextBox.Text = "2" Then PageEditor.Layout.Text = "2 columns left menu"
                If LinkTypeTextBox.Text = "3" Then PageEditor.Layout.Text = "2 columns right menu"
                If LinkTypeTextBox.Text = "4" Then PageEditor.Layout.Text = "3 columns"
            End If

            ' Index 2 is removed before index 0 so that removing the first tab cannot shift the
            ' third one. Any failure here, such as fewer than three tabs, is ignored, and
            ' GoExtraButton is then skipped.
            Try
                If URLTextBox.Text = "startup.html" Then
                    PageEditor.AddOnTab.TabPages.RemoveAt(2)
                ElseIf URLTextBox.Text = "contact.html" Then
                    PageEditor.AddOnTab.TabPages.RemoveAt(0)
                Else
                    PageEditor.AddOnTab.TabPages.RemoveAt(2)
                    PageEditor.AddOnTab.TabPages.RemoveAt(0)
                End If

                If PageEditor.ExtraButton.Visible = True Then PageEditor.GoExtraButton(sender, e)

            Catch ex As Exception
            End Try


        End If

    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        GoSave()
        PlayWaveFile(vAppPath & "\Sounds\Save.wav")
    End Sub

    ''' <summary>
    ''' GoSave ends pending edits on the form and the binding source, then writes every changed
    ''' table through the TableAdapterManager. Failures are only reported in a message box.
    ''' </summary>
    Public Sub GoSave()
        Try
            Me.Validate()
            Me.ExPagesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
            If Create.Visible = True Then Create.Close()

            ' Only a saved new row uses up its ID and position. For example, vNumberID 8 and
            ' vLastPosition 4 become 9 and 5.
            If TextBoxNew.Text = "True" Then
                vNumberID += 1
                vLastPosition += 1
                TextBoxNew.Text = "False"
            End If
            Me.lblTolalN.Text = ExPagesDataGridView.RowCount
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the current row one place down by swapping its Position value with the next row's. The
    ''' change is stored on the next save or when the form closes.
    ''' </summary>
    Private Sub _Toolbar1_Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DownToolStripButton.Click
        Try

            Dim vCurRow As Integer, vCurID As Integer
            Dim vNextID As Integer, vCurPos As Integer
            Dim vNextPos As Integer, vLast As Integer

            vCurRow = Me.ExPagesDataGridView.CurrentRow.Index ' esta é a posição na grid

            vLast = Me.ExPagesDataGridView.RowCount
            vCurID = Me.ExPagesBindingSource.Current("ID")

            vCurPos = Me.ExPagesBindingSource.Current("Position")
            ' On the last row MoveNext stays put, so the "next" values equal the current ones. The
            ' guard below then skips the swap.
            Me.ExPagesBindingSource.MoveNext()
            vNextPos = Me.ExPagesBindingSource.Current("Position")
            vNextID = Me.ExPagesBindingSource.Current("ID")

            If vCurRow < vLast - 1 Then

                ' The binding source is now on the next row, which takes the current row's
                ' Position. For example, A at 2 and B at 3 become A at 3 and B at 2. Since the
                ' list is sorted by Position, rows can move after each assignment, so each row is
                ' found again by ID instead of by index.
                Me.ExPagesBindingSource.Current("Position") = vCurPos
                Me.ExPagesBindingSource.Position = Me.ExPagesBindingSource.Find("ID", vCurID)
                Me.ExPagesBindingSource.Position = Me.ExPagesBindingSource.Find("ID", vCurID)

                Me.ExPagesBindingSource.Current("Position") = vNextPos
                ' The icon is reloaded from the check box of whichever row is current, first the
                ' moved row and then its neighbour.
                If HyperlinkCheckBox.Checked = True Then
                    IconPictureBox.Image = ImageFromFile(vAppPath & "\Hyperlink.bmp")
                Else
                    IconPictureBox.Image = ImageFromFile(vAppPath & "\Page.bmp")
                End If

                Me.ExPagesBindingSource.Position = Me.ExPagesBindingSource.Find("ID", vNextID)
                Me.ExPagesBindingSource.Position = Me.ExPagesBindingSource.Find("ID", vNextID)
                If HyperlinkCheckBox.Checked = True Then
                    IconPictureBox.Image = ImageFromFile(vAppPath & "\Hyperlink.bmp")
                Else
                    IconPictureBox.Image = ImageFromFile(vAppPath & "\Page.bmp")
                End If

                ' The selection ends on the moved row, so repeated clicks keep moving the same
                ' row.
                Me.ExPagesBindingSource.Position = Me.ExPagesBindingSource.Find("ID", vCurID)
                Me.ExPagesBindingSource.Position = Me.ExPagesBindingSource.Find("ID", vCurID)
                PlayWaveFile(vAppPath & "\Sounds\Click.wav")
            End If

        Catch ex As Exception
            ' The message is built from Err rather than from ex.
            MsgBox(Err.Description & " " & Err.Number)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the Down button: it swaps the current row's Position with the previous row's. On the
    ''' first row the swap is skipped.
    ''' </summary>
    Private Sub _Toolbar1_Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpToolStripButton.Click
        Try

            Dim vCurRow As Integer, vCurID As Integer
            Dim vNextID As Integer, vCurPos As Integer
            Dim vNextPos As Integer

            vCurRow = Me.ExPagesDataGridView.CurrentRow.Index ' esta é a posição na grid

            vCurID = Me.ExPagesBindingSource.Current("ID")

            vCurPos = Me.ExPagesBindingSource.Current("Position")
            Me.ExPagesBindingSource.MovePrevious()
            vNextID = Me.ExPagesBindingSource.Current("ID")
            vNextPos = Me.ExPagesBindingSource.Current("Position")

            If vCurRow > 0 Then

                Me.ExPagesBindingSource.Current("Position") = vCurPos
                Me.ExPagesBindingSource.Position = Me.ExPagesBindingSource.Find("ID", vCurID)
                Me.ExPagesBindingSource.Position = Me.ExPagesBindingSource.Find("ID", vCurID)

                Me.ExPagesBindingSource.Current("Position") = vNextPos
                If HyperlinkCheckBox.Checked = True Then
                    IconPictureBox.Image = ImageFromFile(vAppPath & "\Hyperlink.bmp")
                Else
                    IconPictureBox.Image = ImageFromFile(vAppPath & "\Page.bmp")
                End If

                Me.ExPagesBindingSource.Position = Me.ExPagesBindingSource.Find("ID", vNextID)
                Me.ExPagesBindingSource.Position = Me.ExPagesBindingSource.Find("ID", vNextID)

                If HyperlinkCheckBox.Checked = True Then
                    IconPictureBox.Image = ImageFromFile(vAppPath & "\Hyperlink.bmp")
                Else
                    IconPictureBox.Image = ImageFromFile(vAppPath & "\Page.bmp")
                End If

                Me.ExPagesBindingSource.Position = Me.ExPagesBindingSource.Find("ID", vCurID)
                Me.ExPagesBindingSource.Position = Me.ExPagesBindingSource.Find("ID", vCurID)
                PlayWaveFile(vAppPath & "\Sounds\Click.wav")
            End If
        Catch ex As Exception
            MsgBox(Err.Description & " " & Err.Number)
        End Try
    End Sub

    ''' <summary>
    ''' The grid rows are renumbered 1..Count in their shown order and the result is saved. For
    ''' example, positions 2, 5 and 2147483647 become 1, 2 and 3. Only rows passing the current
    ''' filter are counted, and any error is ignored.
    ''' </summary>
    Public Sub FixPosition()
        Dim vIDtoChange As Integer, i As Integer
        Try
            Me.ExPagesBindingSource.MoveFirst()

            ' Count - 1 is the last row index. For example, 5 rows give Count 5
            ' and indices 0..4.
            For i = 0 To Me.ExPagesBindingSource.Count - 1

                ' Grid column 0 is read as the row's ID, and Find then locates that row in the
                ' binding source to set its Position.
                vIDtoChange = Me.ExPagesDataGridView.Item(0, i).Value
                Me.ExPagesBindingSource.Position = Me.ExPagesBindingSource.Find("ID", vIDtoChange)
                Me.ExPagesBindingSource.Current("Position") = i + 1
            Next i

            Me.Validate()
            Me.ExPagesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        ' Printing is blocked while an unsaved new row is pending.
        If TextBoxNew.Text = "True" Then
            Exit Sub
        End If

        PrintDataGridView.Print_DataGridView(ExPagesDataGridView)
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        ButtonSave_Click(sender, e)
    End Sub

    Private Sub ExPagesDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub ExPagesDataGridView_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ButtonEdit_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Undo and redo errors are ignored, so a failing call leaves the form as it was.
    ''' </summary>
    Public Sub GoRedo()
        Try
            Me.frmUndoRedoManager.Redo()
        Catch ex As Exception

        End Try
    End Sub

    Public Sub GoUndo()
        Try
            Me.frmUndoRedoManager.Undo()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the manager's redo state onto the main window's Redo menu item and its matching
    ''' toolbar button.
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
    ''' Each stack text is shown below a leading line break.
    ''' </summary>
    Private Sub frmUndoRedoManager_UndoRedoStacksChanged(ByVal Sender As Object) Handles frmUndoRedoManager.UndoRedoStacksChanged
        Me.txtRedo.Text = vbCrLf & Me.frmUndoRedoManager.GetRedoStack()
        Me.txtUndo.Text = vbCrLf & Me.frmUndoRedoManager.GetUndoStack()
    End Sub

    Private Sub ToolStripSplitButton1_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewToolStripButton.ButtonClick
        Me.NewToolStripButton.ShowDropDown()

    End Sub

    Private Sub AddNewPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewPageToolStripMenuItem.Click

        PageToolStripMenuItem1_Click(sender, e)

    End Sub

    Private Sub AddNewPageToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewPageToolStripMenuItem1.Click
        HyperlinkToolStripMenuItem1_Click(sender, e)

    End Sub

    Private Sub ComboBoxType_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxType.KeyPress
        ' Each typed character is replaced by a null character, so the type can only be set by
        ' choosing from the list.
        e.KeyChar = Chr(0)
    End Sub

    Private Sub ComboBoxType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxType.SelectedIndexChanged
        FilterGrid()
    End Sub

    Private Sub ExPagesDataGridView_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExPagesDataGridView.DoubleClick
        ButtonEdit_Click(sender, e)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripButton.Click
        ' Clearing each box already fires FilterGrid; the final call makes sure the grid is
        ' refreshed even if the boxes were already empty.
        ComboBoxType.Text = ""
        txtName.Text = ""
        txtURL.Text = ""
        FilterGrid()
    End Sub

    ''' <summary>
    ''' Adds a new page row and opens PageEditor on it. Only one unsaved new row can exist at a
    ''' time, guarded by TextBoxNew.
    ''' </summary>
    Private Sub PageToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageToolStripMenuItem1.Click
        If TextBoxNew.Text = "True" Then
            Exit Sub
        End If

        TextBoxNew.Text = "True"

        ' The navigator's Add button adds the row with Position defaulting to Integer.MaxValue,
        ' and the boxes below fill it in once pending events have been processed.
        Me.ExPagesBindingNavigator.AddNewItem.PerformClick()

        PageEditor.MdiParent = MDIMain
        PageEditor.Show()
        PageEditor.BringToFront()

        HTMLCheckBox.Checked = False
        HyperlinkCheckBox.Checked = False
        TopLinkCheckBox.Checked = False
        DisableLinkCheckBox.Checked = False
        Application.DoEvents()
        ' With vNumberID 8 and vLastPosition 4, the new page gets Position 4, type EXTRA8, URL
        ' page8.html and ID 8.
        PositionTextBox.Text = vLastPosition
        TypeTextBox.Text = "EXTRA" & vNumberID
        URLTextBox.Text = "page" & vNumberID & ".html"
        IDTextBox.Text = vNumberID

        IconPictureBox.Image = ImageFromFile(vAppPath & "\Page.bmp")

        PageEditor.TextBoxNew.Text = TextBoxNew.Text
        PageEditor.AxHTMLed1.DocumentHTML = PageTextTextBox.Text
        PageEditor.DisableLinkCheckBox.Checked = DisableLinkCheckBox.Checked
        PageEditor.URLTextBox.Text = Trim(URLTextBox.Text)
        PageEditor.NameTextBox.Text = NameTextBox.Text
        PageEditor.IDTextBox.Text = IDTextBox.Text

        PageEditor.MessagingTab.Visible = False
        PageEditor.Products1GroupBox.Visible = False
        PageEditor.Products2GroupBox.Visible = False
        PageEditor.PagePanel.Height = PageEditor.Height - 116
        PageEditor.ExtraButton.Visible = True

        ' As in ButtonEdit, the third tab is removed before the first, so the first removal does
        ' not shift the second index.
        PageEditor.AddOnTab.TabPages.RemoveAt(2)
        PageEditor.AddOnTab.TabPages.RemoveAt(0)

        If vLanguage = "Portuguese" Then
            PageEditor.Layout.Text = "3 colunas"
        Else
            PageEditor.Layout.Text = "3 columns"
        End If


    End Sub

    ''' <summary>
    ''' Adds a new hyperlink row and opens the Hyperlink form on it. It follows the same rules as a
    ''' new page, but the type is "HYPERLINK" plus the ID, no URL is set, and the Hyperlink check
    ''' box is turned on.
    ''' </summary>
    Private Sub HyperlinkToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HyperlinkToolStripMenuItem1.Click
        If TextBoxNew.Text = "True" Then

            Exit Sub
        End If


        TextBoxNew.Text = "True"

        Me.ExPagesBindingNavigator.AddNewItem.PerformClick()

        Hyperlink.MdiParent = MDIMain
        Hyperlink.Show()
        Hyperlink.BringToFront()

        HTMLCheckBox.Checked = False
        HyperlinkCheckBox.Checked = False
        TopLinkCheckBox.Checked = False
        DisableLinkCheckBox.Checked = False
        Application.DoEvents()
        PositionTextBox.Text = vLastPosition
        TypeTextBox.Text = "HYPERLINK" & vNumberID

        HyperlinkCheckBox.Checked = True
        IDTextBox.Text = vNumberID
        IconPictureBox.Image = ImageFromFile(vAppPath & "\Hyperlink.bmp")

        Hyperlink.TextBoxNew.Text = TextBoxNew.Text
        Hyperlink.DisableLinkCheckBox.Checked = DisableLinkCheckBox.Checked
        Hyperlink.NameTextBox.Text = NameTextBox.Text
        Hyperlink.IDTextBox.Text = IDTextBox.Text
        Hyperlink.LinkTypeTextBox.Text = LinkTypeTextBox.Text
        Hyperlink.TopLinkCheckBox.Checked = TopLinkCheckBox.Checked

    End Sub

    Private Sub NewSplitButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewSplitButton.Click
        ' The menu opens 23 pixels below the button's top-left corner, just under the button.
        NewButtonMenuStrip.Show(NewSplitButton, 0, 23)

    End Sub

    ''' <summary>
    ''' Mono's ContainerControl.Validate does nothing ("not yet implemented"), so values the editors
    ''' put into this form's bound boxes would never reach the row; every child is validated instead.
    ''' Mono does not refresh a box when its row is set directly (FixPosition), so such boxes are read
    ''' again first, lest their old value be written back.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        Product.ReadUnchangedValues(Me)
        ' ValidationConstraints.None validates every child control, including hidden and disabled
        ' ones.
        Return ValidateChildren(ValidationConstraints.None)
    End Function

    ''' <summary>
    ''' Mono's binding and grid turn a stored icon (bytes, or none) into no picture and back; these
    ''' do it, as .NET's image converter does. A page without a readable icon shows an empty one.
    ''' </summary>
    Private Shared ReadOnly vNoIcon As New Bitmap(1, 1)

    ''' <summary>
    ''' The handlers are attached to the PictureBox's first data binding, which must be the icon
    ''' binding. Being Friend and Shared, this can be called for any form's picture box.
    ''' </summary>
    Friend Shared Sub BindIcon(ByVal vPicture As PictureBox)
        AddHandler vPicture.DataBindings(0).Format, AddressOf IconFormat
        AddHandler vPicture.DataBindings(0).Parse, AddressOf IconParse
    End Sub

    ''' <summary>
    ''' The result is Nothing for any value that is not a byte array, such as DBNull, and for bytes
    ''' that no image decoder can read.
    ''' </summary>
    Private Shared Function IconImage(ByVal vValue As Object) As Image
        Try
            If TypeOf vValue Is Byte() Then Return Image.FromStream(New IO.MemoryStream(CType(vValue, Byte())))
        Catch ex As Exception
        End Try
        Return Nothing
    End Function

    Private Shared Sub IconFormat(ByVal sender As Object, ByVal e As ConvertEventArgs)
        e.Value = IconImage(e.Value)
        If e.Value Is Nothing Then e.Value = vNoIcon
    End Sub

    ''' <summary>
    ''' Any real image is stored as PNG bytes, whatever format it was loaded in. The empty picture,
    ''' or no picture, is stored as DBNull, so an unreadable stored icon is cleared when it is
    ''' written back.
    ''' </summary>
    Private Shared Sub IconParse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If e.Value Is Nothing OrElse e.Value Is vNoIcon Then
            e.Value = DBNull.Value
        Else
            Dim vStream As New IO.MemoryStream
            CType(e.Value, Image).Save(vStream, Imaging.ImageFormat.Png)
            e.Value = vStream.ToArray()
        End If
    End Sub

    Private Sub ExPagesDataGridView_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles ExPagesDataGridView.CellFormatting
        ' Unreadable or missing icons fall back to the column's default Image. FormattingApplied
        ' stops the grid from converting the value any further.
        If ExPagesDataGridView.Columns(e.ColumnIndex) Is IconDataGridViewImageColumn Then
            e.Value = IconImage(e.Value)
            If e.Value Is Nothing Then e.Value = IconDataGridViewImageColumn.Image
            e.FormattingApplied = True
        End If
    End Sub

End Class
