Partial Public Class Product

    ''' <summary>
    ''' Product is opened from ProductBrowser, whose category and discount rows fill the lists.
    ''' </summary>
    Private Sub Product_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindCheckStates(Me)
        FollowNewRows(ProductsBindingSource)
        Me.GeneralTableAdapter.Fill(Me.DemoStore6DataSet.General)
        Me.ProductsTableAdapter.Fill(Me.DemoStore6DataSet.Products)
        ProductBrowser.PopulateProductCategoryDiscount()
        frmUndoRedoManager = New UndoRedoManager(Me, txtRedo, txtUndo)
        Dim vInventory As Boolean = False
        If GeneralBindingSource.Count > 0 AndAlso Not IsDBNull(GeneralBindingSource.Current("EnableInventory")) Then vInventory = GeneralBindingSource.Current("EnableInventory")
        InventoryLabel.Enabled = vInventory
        InventoryTextBox.Enabled = vInventory
        Button1.Enabled = vInventory
        ShowImage()
        vFormOpen = True
    End Sub

    Private Sub Product_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ShowImage()
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        GoSave()
    End Sub

    ''' <summary>
    ''' Model: Category.GoSave. The saved row stays in this form's data set (the duplicate in
    ''' ProductBrowser reads it back); a failure is shown and the form stays open.
    ''' </summary>
    Public Sub GoSave()
        Try
            If ValField() = False Then Exit Sub
            Dim vID As Integer = Val(IDTextBox.Text)
            Me.Validate()
            ProductsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
            If TextBoxNew.Text = "True" Then
                TextBoxNew.Text = "False"
                ButtonNew.Enabled = True
                ButtonDelete.Enabled = True
                ButtonPrevious.Enabled = True
                ButtonNext.Enabled = True
                ButtonSearch.Enabled = True
            End If
            ProductBrowser.ReloadProductsData()
            ProductsBindingSource.Position = ProductsBindingSource.Find("ID", vID)
            If Application.OpenForms("Create") IsNot Nothing Then Create.Close()
            PlayWaveFile(vAppPath & "\Sounds\Save.wav")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' As Category.ButtonNew: pending edits are saved, then a blank row gets the next ID and
    ''' position (highest plus one), the current category and the defaults; navigation stays off
    ''' until it is saved.
    ''' </summary>
    Private Sub ButtonNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNew.Click
        Try
            Me.Validate()
            ProductsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
            vNewProductID = Val(Me.DemoStore6DataSet.Products.Compute("Max(ID)", "").ToString) + 1
            vNewProductPosition = Val(Me.DemoStore6DataSet.Products.Compute("Max(Position)", "").ToString) + 1
            Dim vCategory As String = CategoryTextBox.Text, vCatCtrl As String = CatCtrlTextBox.Text
            ProductsBindingNavigator.AddNewItem.PerformClick()
            Application.DoEvents()
            ResetingProductCheckBox()
            IDTextBox.Text = vNewProductID
            PositionTextBox.Text = vNewProductPosition
            CatCtrlTextBox.Text = vCatCtrl
            CategoryTextBox.Text = vCategory
            ImageTextBox.Text = "blank.gif"
            LImageTextBox.Text = "blank.gif"
            InventoryTextBox.Text = 1000
            TextBoxNew.Text = "True"
            ButtonNew.Enabled = False
            ButtonDelete.Enabled = False
            ButtonPrevious.Enabled = False
            ButtonNext.Enabled = False
            ButtonSearch.Enabled = False
            ShowImage()
            NameTextBox.Focus()
        Catch
            MsgBox(Err.Description, vbInformation)
        End Try
    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        If ProductsBindingSource.Count = 0 Then Exit Sub
        If ProductBrowser.DeleteProduct(Val(IDTextBox.Text), NameTextBox.Text) Then
            Me.ProductsTableAdapter.Fill(Me.DemoStore6DataSet.Products)
            ShowImage()
        End If
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        ProductsBindingSource.MoveNext()
        ShowImage()
    End Sub

    Private Sub ButtonPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrevious.Click
        ProductsBindingSource.MovePrevious()
        ShowImage()
    End Sub

    ''' <summary>
    ''' The editors write back into DescriptionTextBox and LDescriptionTextBox, which take no typing.
    ''' </summary>
    Private Sub ButtonDescription_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDescription.Click
        ProductDescription.MdiParent = MDIMain
        ProductDescription.Show()
        ProductDescription.BringToFront()
        ProductDescription.AxHTMLed1.DocumentHTML = DescriptionTextBox.Text
        ProductDescription.AxHTMLed2.DocumentHTML = LDescriptionTextBox.Text
        ProductDescription.AxHTMLed1.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, Button3.Click
        Try
            ImagePreview.MdiParent = MDIMain
            ImagePreview.Show()
            ImagePreview.BringToFront()
            ' Button2 previews the small image, Button3 the large one; a missing file is ignored.
            If sender Is Button3 Then
                ImagePreview.PictureBox1.Image = ImageFromFile(vAppPath & "\Images\" & LImageTextBox.Text)
            Else
                ImagePreview.PictureBox1.Image = ImageFromFile(vAppPath & "\Images\" & ImageTextBox.Text)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' As Category.ResizeAndSaveImage: draws PictureBox1.Image, which the caller has just loaded, at
    ''' the given size and saves it as .jpg, .gif or .png (lower-case extension; others save nothing).
    ''' </summary>
    Public Sub ResizeAndSaveImage(ByVal Extension As String, ByVal DestinationPath As String, ByVal ImageWidth As Integer, ByVal ImageHeight As Integer)
        Try
            Dim bmNewSize As New Bitmap(ImageWidth, ImageHeight)
            Dim grNewSize As Graphics = Graphics.FromImage(bmNewSize)
            grNewSize.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            grNewSize.DrawImage(PictureBox1.Image, New Rectangle(0, 0, ImageWidth, ImageHeight))
            grNewSize.Dispose()
            If Extension = ".jpg" Then
                bmNewSize.Save(Replace(DestinationPath, "\", "/"), System.Drawing.Imaging.ImageFormat.Jpeg)
            ElseIf Extension = ".gif" Then
                bmNewSize.Save(Replace(DestinationPath, "\", "/"), System.Drawing.Imaging.ImageFormat.Gif)
            ElseIf Extension = ".png" Then
                bmNewSize.Save(Replace(DestinationPath, "\", "/"), System.Drawing.Imaging.ImageFormat.Png)
            End If
            bmNewSize.Dispose()
        Catch ex As Exception
            MsgBox("Local-9:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' .NET's Validate and EndEdit write the bound boxes into the row; Mono's ContainerControl.Validate
    ''' does nothing ("not yet implemented"), so the values the code puts into the boxes would be lost.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        WriteBoundValues(Me)
        Return True
    End Function

    ''' <summary>
    ''' Mono's stand-in fixes for the bound forms, called from their Load before any Fill. The designers
    ''' bind check boxes' CheckState to Boolean columns, a conversion Mono's Binding cannot make (it
    ''' throws on the first row): True/False become Checked/Unchecked, DBNull Indeterminate, and back.
    ''' Nor can it put DBNull into a number property (a NumericUpDown's Value): it shows 0 instead.
    ''' What every binding puts into its box, or writes from it, is also kept, for WriteBoundValues.
    ''' </summary>
    Friend Shared Sub BindCheckStates(ByVal vParent As Control)
        For Each vControl As Control In vParent.Controls
            For Each vBinding As Binding In vControl.DataBindings
                AddHandler vBinding.Parse, AddressOf RememberShown
                If vBinding.PropertyName = "CheckState" Then
                    AddHandler vBinding.Format, AddressOf FormatCheckState
                    AddHandler vBinding.Parse, AddressOf ParseCheckState
                End If
                AddHandler vBinding.Format, AddressOf FormatNull
                AddHandler vBinding.Format, AddressOf RememberShown
            Next
            BindCheckStates(vControl)
        Next
    End Sub

    Private Shared Sub FormatCheckState(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is Boolean Then e.Value = IIf(e.Value, CheckState.Checked, CheckState.Unchecked) Else e.Value = CheckState.Indeterminate
    End Sub

    Private Shared Sub FormatNull(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If IsDBNull(e.Value) AndAlso e.DesiredType.IsValueType Then e.Value = Activator.CreateInstance(e.DesiredType)
    End Sub

    Private Shared Sub ParseCheckState(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If e.Value = CheckState.Indeterminate Then e.Value = DBNull.Value Else e.Value = (e.Value = CheckState.Checked)
    End Sub

    Private Shared ReadOnly vShown As New Dictionary(Of Binding, Object)

    Private Shared Sub RememberShown(ByVal sender As Object, ByVal e As ConvertEventArgs)
        vShown(sender) = e.Value
    End Sub

    ''' <summary>
    ''' Writes into the current rows the boxes whose value is no longer what their binding last put
    ''' there or wrote from it (nothing, if neither yet): set by the code, typed or picked, as .NET
    ''' writes the boxes whose value changed. The others are left alone: Mono does not refresh a box when its
    ''' row is changed directly, so they must not undo such changes. A value that cannot be read
    ''' (a number box holding text) is left out, and so is a list that holds no value (SelectedValue
    ''' of a list without a data source), which nobody picked, and a picture the binding shows.
    ''' A new row has shown nothing of its own (Mono may leave the previous row's values in its boxes,
    ''' or show an empty yes/no as unchecked): it gets every value its boxes hold.
    ''' </summary>
    Friend Shared Sub WriteBoundValues(ByVal vParent As Control)
        For Each vControl As Control In vParent.Controls
            For Each vBinding As Binding In vControl.DataBindings
                Dim vValue As Object = ""
                Dim vNow As Object = CallByName(vControl, vBinding.PropertyName, CallType.Get)
                Dim vSource As BindingSource = TryCast(vBinding.DataSource, BindingSource)
                If vSource Is Nothing OrElse Not TypeOf vSource.Current Is DataRowView OrElse Not vSource.Current.IsNew Then vShown.TryGetValue(vBinding, vValue)
                If vNow IsNot Nothing AndAlso Not TypeOf vNow Is Image AndAlso CStr(vNow & "") <> CStr(vValue & "") Then
                    Try
                        If vBinding.IsBinding Then
                            vBinding.WriteValue()
                        ElseIf vSource IsNot Nothing AndAlso vSource.Count > 0 Then
                            ' Mono fills a box that was never shown (or bound while its list was
                            ' empty) but does not read it back: the value is put into the row.
                            If TypeOf vNow Is CheckState Then vNow = IIf(vNow = CheckState.Indeterminate, "", vNow = CheckState.Checked)
                            If CStr(vNow & "") = "" Then vNow = DBNull.Value
                            vSource.Current(vBinding.BindingMemberInfo.BindingField) = vNow
                            vShown(vBinding) = CallByName(vControl, vBinding.PropertyName, CallType.Get)
                        End If
                    Catch ex As ArgumentException
                    End Try
                End If
            Next
            WriteBoundValues(vControl)
        Next
    End Sub

    ''' <summary>
    ''' Reads again from the current rows the boxes that still show what their binding put there, as
    ''' .NET refreshes them when a row is changed directly; boxes set by the code or typed are left.
    ''' </summary>
    Friend Shared Sub ReadUnchangedValues(ByVal vParent As Control)
        For Each vControl As Control In vParent.Controls
            For Each vBinding As Binding In vControl.DataBindings
                Dim vValue As Object = Nothing, vNow As Object = CallByName(vControl, vBinding.PropertyName, CallType.Get)
                If vShown.TryGetValue(vBinding, vValue) AndAlso TypeOf vNow Is String AndAlso vNow = CStr(vValue & "") Then vBinding.ReadValue()
            Next
            ReadUnchangedValues(vControl)
        Next
    End Sub

    ''' <summary>
    ''' Mono's Add New leaves the binding source on the row it was on, where .NET moves to the new
    ''' row the code then fills; and when a saved row moves in a sorted list, Mono stays at the old
    ''' index. These sources follow the new or moved row instead.
    ''' </summary>
    Friend Shared Sub FollowNewRows(ByVal ParamArray vSources() As BindingSource)
        For Each vSource As BindingSource In vSources
            AddHandler vSource.ListChanged, AddressOf FollowNewRow
        Next
    End Sub

    Private Shared Sub FollowNewRow(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        Dim vSource As BindingSource = sender
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso e.NewIndex >= 0 AndAlso e.NewIndex < vSource.Count AndAlso vSource(e.NewIndex).IsNew Then
            vSource.Position = e.NewIndex
        ElseIf e.ListChangedType = System.ComponentModel.ListChangedType.ItemMoved AndAlso e.OldIndex = vSource.Position Then
            vSource.Position = e.NewIndex
        End If
    End Sub

End Class
