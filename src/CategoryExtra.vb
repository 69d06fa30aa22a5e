''' <summary>
''' Lets the user attach extra categories to the product open in the Product form, and remove them,
''' with each link stored as a CatExt row. On load it fills the Category and CatExt tables, works
''' out the next CatExt ID and builds a category tree with LoadTree. TabSelection turns DeleteButton
''' into an Insert button while the tree tab is shown. DeleteButton_Click branches on that caption
''' to either add a row for the selected tree node or delete the current grid row. Each change is
''' saved straight away through Validate, EndEdit and TableAdapterManager.UpdateAll.
''' </summary>
Public Class CategoryExtra

    ''' <summary>
    ''' Holds the next ID to give a new CatExt row. It stays 1 for an empty table, is set to the
    ''' highest existing ID plus one on load, and goes up by one after each successful insert.
    ''' </summary>
    Private vNumberCatExtID As Integer = 1

    Private Sub CatExtBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CatExtBindingNavigatorSaveItem.Click
        ' The order matters: the shadowed Validate copies the box values into the row, EndEdit
        ' commits the row to the table, and UpdateAll then writes all pending changes to the
        ' database.
        Me.Validate()
        Me.CatExtBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

    End Sub

    Private Sub CategoryExtra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Product.BindCheckStates(Me)
        Product.FollowNewRows(CatExtBindingSource)
        Me.CategoryTableAdapter.Fill(Me.DemoStore6DataSet.Category)
        Me.CatExtTableAdapter.Fill(Me.DemoStore6DataSet.CatExt)
        ' Sorting by ID makes MoveLast land on the highest ID, so with IDs 3, 5 and 7 the next ID
        ' becomes 8.
        Me.CatExtBindingSource.Sort = "ID"
        If Me.CatExtBindingSource.Count > 0 Then
            Me.CatExtBindingSource.MoveLast()
            vNumberCatExtID = Me.CatExtBindingSource.Current("ID") + 1

        End If
        Me.CategoryBindingSource.Sort = "Category"

        LoadTree()

    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Me.Close()
    End Sub


    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click

        Try

            ' The caption acts as the mode flag set by TabSelection: "Insert" while the tree tab
            ' is shown, and delete otherwise, so changing this text changes the behaviour.
            If DeleteButton.Text = "Insert" Then

                ' Any exception in this block, such as having no selected node, ends in the
                ' "select a category" message rather than the exception text.
                Try
                    If TreeView1.SelectedNode.Name = "Root" Then
                        If vLanguage = "Portuguese" Then
                            MsgBox("Por favor, selecione uma categoria antes de continuar.", MsgBoxStyle.Information)
                        Else
                            MsgBox("Please select a category first.", MsgBoxStyle.Information)
                        End If

                        Exit Sub
                    End If

                    Try

                        ' Besides checking for a duplicate, CatExists also puts the grid filter
                        ' back to the current product.
                        If CatExists() Then
                            If vLanguage = "Portuguese" Then
                                MsgBox("Esta categoria já existe na lista.", MsgBoxStyle.Information)
                            Else
                                MsgBox("This category already exists on the list.", MsgBoxStyle.Information)
                            End If

                            Exit Sub
                        End If

                        Dim CurrentCat As String = ""
                        Dim CurrentProduct As String = ""
                        If TreeView1.SelectedNode.Name <> Nothing Then
                            CurrentCat = TreeView1.SelectedNode.Name
                            CurrentProduct = Product.IDTextBox.Text
                            If CurrentCat <> "Root" Then
                                ' AddNew makes the new row current, and DoEvents lets pending
                                ' window messages run before the boxes are filled.
                                CatExtBindingSource.AddNew()
                                Application.DoEvents()
                                Dim CatFullPath As String = TreeView1.SelectedNode.FullPath
                                ' The root node's text is Menu, so only its first occurrence is
                                ' replaced: Menu\Clothing\Shoes becomes Category\Clothing\Shoes.
                                CatFullPath = Replace(CatFullPath, "Menu", "Category", 1, 1)
                                CatPathTextBox.Text = CatFullPath
                                IDTextBox.Text = vNumberCatExtID
                                ProductIDTextBox.Text = CurrentProduct
                                CategoryIDTextBox.Text = CurrentCat

                                ' The new row is saved at once. The ID counter only goes up when
                                ' the save did not throw, because an exception skips to the Catch
                                ' below.
                                Me.Validate()
                                Me.CatExtBindingSource.EndEdit()
                                Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
                                vNumberCatExtID = vNumberCatExtID + 1
                                Sound.PlayWaveFile(vAppPath + "\Sounds\Save.wav")

                            End If
                        End If

                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try

                    ' Switching to the grid tab for a second and then back shows the new row
                    ' before the tree returns; the DoEvents calls let each switch paint.
                    TabControl1.SelectTab(0)
                    Application.DoEvents()
                    System.Threading.Thread.Sleep(1000)
                    Application.DoEvents()
                    TabControl1.SelectTab(1)
                Catch ex As Exception
                    If vLanguage = "Portuguese" Then
                        MsgBox("Por favor, selecione uma categoria antes de continuar.", MsgBoxStyle.Information)
                    Else
                        MsgBox("Please select a category first.", MsgBoxStyle.Information)
                    End If
                End Try

                ' Restores the Insert caption and the tree focus after the tab switches, which
                ' were made without going through TabSelection.
                TabSelection()
                Exit Sub

            End If

            ' With no rows there is no current row to read, so the delete path stops here.
            If CatExtBindingSource.Count = 0 Then Exit Sub

            Dim CurrentCatPath As String = ""
            CurrentCatPath = CatExtBindingSource.Current("CatPath")
            ' A row whose path equals the product's main category text is refused, so the main
            ' category can't be removed from this form.
            If CurrentCatPath = Product.CategoryTextBox.Text Then
                If vLanguage = "Portuguese" Then

                    MsgBox("Você não pode excluir uma categoria principal", MsgBoxStyle.Exclamation)
                Else
                    MsgBox("You cannot delete main category", MsgBoxStyle.Exclamation)

                End If

                Exit Sub
            End If

            Dim MsgAnswer
            If vLanguage = "Portuguese" Then

                MsgAnswer = MsgBox("Tem certeza de que deseja excluir (" + CurrentCatPath + ") ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                If MsgAnswer <> MsgBoxResult.Yes Then Exit Sub
            Else

                MsgAnswer = MsgBox("Are you sure you want to delete (" + CurrentCatPath + ") ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                If MsgAnswer <> MsgBoxResult.Yes Then Exit Sub
            End If

            ' Clicking the navigator's delete item removes the current row from the binding
            ' source, and the save below then sends the deletion to the database.
            CatExtBindingNavigator.DeleteItem.PerformClick()
            Me.Validate()
            Me.CatExtBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
            Sound.PlayWaveFile(vAppPath + "\Sounds\Delete.wav")

        Catch ex As Exception

            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the tree from the Category rows. A row with TreeID "0" goes under the Root node,
    ''' any other row goes under the node whose key equals its TreeID, and each node is keyed by its
    ''' CatCtrl. The lookup on CatCtrl keeps a node from being added twice across passes.
    ''' </summary>
    Private Sub LoadTree()
        Try

            Dim CategoryDesc As String = ""
            Dim TreeKey As String = ""
            Dim CategoryKey As String = ""
            Dim C1 As Integer = 0
            Dim C2 As Integer = 0
            Dim NodeCount1 As Integer = 0
            Dim NodeCount2 As Integer = 0
            Dim DoSearch As Boolean = True
            Dim LastNodeCount As Integer = -1

            NodeCount2 = CategoryBindingSource.Count
            TreeView1.BeginUpdate()
            TreeView1.Nodes.Clear()
            TreeView1.Nodes.Add("Root", "Menu", 4, 4)

            CategoryBindingSource.Sort = "TreeID, Position"
            CategoryBindingSource.MoveFirst()
            ' The loop runs one step past the last row, and that extra step is where the rescan
            ' check happens.
            For i As Integer = 0 To NodeCount2


                If i < NodeCount2 Then

                    CategoryKey = CategoryBindingSource.Current("CatCtrl")
                    TreeKey = CategoryBindingSource.Current("TreeID")
                    CategoryDesc = CategoryBindingSource.Current("Category")

                    ' DoSearch is true only on the first pass. On rescans, rows with TreeID "0"
                    ' take the Else branch and look for a parent keyed "0".
                    If TreeKey = "0" And DoSearch = True Then
                        Dim oNodes() As System.Windows.Forms.TreeNode = TreeView1.Nodes.Find("Root", True)
                        Dim oNodes2() As System.Windows.Forms.TreeNode = TreeView1.Nodes.Find(CategoryKey, True)
                        ' Find searches every level. A child whose parent is not yet in the tree
                        ' is skipped on this pass.
                        If oNodes.Count > 0 And oNodes2.Count = 0 Then
                            oNodes(0).Nodes.Add(CategoryKey, CategoryDesc, 0, 0) 'Create Parent node

                        End If
                    Else
                        Dim oNodes() As System.Windows.Forms.TreeNode = TreeView1.Nodes.Find(TreeKey, True)
                        Dim oNodes2() As System.Windows.Forms.TreeNode = TreeView1.Nodes.Find(CategoryKey, True)
                        If oNodes.Count > 0 And oNodes2.Count = 0 Then
                            oNodes(0).Nodes.Add(CategoryKey, CategoryDesc, 0, 0) 'Create Child node

                        End If
                    End If

                End If

                ' For example, with three rows, a first pass that places two gives 3 nodes, which
                ' is not above 3, so a second pass runs. The loop ends once all four nodes exist,
                ' or after a pass that adds nothing.
                NodeCount1 = TreeView1.GetNodeCount(True)

                ' The node count includes the root, so a complete tree has one node more than
                ' there are category rows. A rescan restarts while any row is still unplaced and
                ' the previous pass added nodes, so children whose parent came later in the sort
                ' order can attach on a later pass.
                If i = NodeCount2 And NodeCount1 <= NodeCount2 And NodeCount1 <> LastNodeCount Then
                    LastNodeCount = NodeCount1
                    DoSearch = False
                    CategoryBindingSource.MoveFirst()
                    ' After i is reset to 0, the Next step and the MoveNext below both bring it to
                    ' 1, so i keeps matching the current row position.
                    i = 0
                End If
                Application.DoEvents()
                CategoryBindingSource.MoveNext()


            Next
            TreeView1.EndUpdate()
            TreeView1.ExpandAll()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Going to the tree tab puts the form in insert mode.
    ''' </summary>
    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        TabControl1.SelectTab(1)
        TabSelection()
    End Sub

    Private Sub TabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        TabSelection()
    End Sub

    Public Sub TabSelection()
        ' Tab 1 holds the tree and tab 0 the grid. The caption set here is what DeleteButton_Click
        ' branches on.
        If TabControl1.SelectedIndex = 1 Then
            TreeView1.Focus()
            TreeView1.SelectedImageIndex = 0
            AddButton.Visible = False
            DeleteButton.Text = "Insert"
        Else
            CatExtDataGridView.Focus()
            AddButton.Visible = True
            DeleteButton.Text = "Delete"
        End If
    End Sub

    ''' <summary>
    ''' Returns True when a CatExt row already links the current product to the selected node, found
    ''' by filtering the binding source on both IDs and counting the matches. A selected node with
    ''' no Name counts as not existing.
    ''' </summary>
    Function CatExists() As Boolean
        Dim CurrentCat As String = ""
        Dim CurrentProduct As String = ""
        If TreeView1.SelectedNode.Name <> Nothing Then
            CurrentCat = TreeView1.SelectedNode.Name
            CurrentProduct = Product.IDTextBox.Text
            CatExtBindingSource.Filter = "ProductID='" & CurrentProduct & "' And CategoryID='" & CurrentCat & "'"
            If CatExtBindingSource.Count > 0 Then
                CatExists = True
            Else
                CatExists = False
            End If
        Else
            CatExists = False
        End If
        ' The filter is put back to the current product's rows on every path, so after the check
        ' the grid still shows only that product's categories.
        CatExtBindingSource.RemoveFilter()
        CatExtBindingSource.Filter = "ProductID=" & Product.IDTextBox.Text
    End Function

    ''' <summary>
    ''' Mono's ContainerControl.Validate does nothing, so the boxes are written as .NET's
    ''' Validate and EndEdit would (see Product.WriteBoundValues).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        Product.WriteBoundValues(Me)
        Return True
    End Function

End Class
