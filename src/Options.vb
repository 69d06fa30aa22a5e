''' <summary>
''' Edits the option rows of one product, identified by KeyTextBox, in the Options table. Main
''' options are rows with KeyName '0', and each sub option carries its main option's ID as KeyName
''' plus a price. Each list box has a parallel combo box holding row IDs at the same indexes:
''' MainOptionsList with CurrentMainID, and SubOptionsList with CurrentSubID. Every insert, removal
''' and swap must therefore be done to both. Nearly every action re-filters OptionsBindingSource to
''' the slice it needs, changes rows, then runs Validate, EndEdit and TableAdapterManager.UpdateAll
''' to write them to the database. Selecting a main option reloads its sub options, and edit mode is
''' a button-text state ("Save"/"Cancel") that CancelEdit resets.
''' </summary>
Public Class Options

    ''' <summary>
    ''' ID given to the next added row. Options_Load sets it to the highest stored ID plus one, and
    ''' AddNew advances it only after a successful save, so the add buttons compare it before and
    ''' after the call to tell whether AddNew failed.
    ''' </summary>
    Private vNextOptionID As Integer = 1

    ''' <summary>
    ''' Rebuilds both main lists from the current product's main rows, in Position order. Setting
    ''' SelectedIndex to 0 at the end raises MainOptionsList_SelectedIndexChanged, which syncs
    ''' CurrentMainID and loads that option's sub options; with no rows the sub list is left as it
    ''' was.
    ''' </summary>
    Public Sub LoadMainOptions()
        Dim i As Integer

        OptionsBindingSource.RemoveFilter()
        Application.DoEvents()
        ' Mono keeps the position when a filter shortens the list: the slice is entered from its first row.
        OptionsBindingSource.MoveFirst()
        ' Main options are the rows whose KeyName is '0'; ProductID is matched as text against
        ' KeyTextBox.
        OptionsBindingSource.Filter = "KeyName = '0' And ProductID = '" & KeyTextBox.Text & "'"
        OptionsBindingSource.Sort = "Position"

        OptionsBindingSource.MoveFirst()
        MainOptionsList.Items.Clear()
        CurrentMainID.Items.Clear()
        ' The loop walks the filtered, sorted view with MoveNext, so the i-th name and the i-th ID
        ' land at the same index in both lists.
        For i = 0 To OptionsBindingSource.Count - 1
            MainOptionsList.Items.Add(OptionsBindingSource.Current("OptName"))
            CurrentMainID.Items.Add(OptionsBindingSource.Current("ID"))
            Application.DoEvents()
            OptionsBindingSource.MoveNext()
        Next i

        Application.DoEvents()
        If MainOptionsList.Items.Count = 0 Then Exit Sub
        MainOptionsList.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Rebuilds the sub lists for the main option whose ID is the text of CurrentMainID, so that
    ''' option must be selected first. Each entry shows the name plus the price in brackets, the
    ''' format that ButtonEditS_Click later splits apart.
    ''' </summary>
    Public Sub LoadSubOptions()
        Dim i As Integer
        Dim vSubOpt As String = ""
        Dim vSubOptPrice As String = ""

        OptionsBindingSource.RemoveFilter()
        Application.DoEvents()
        OptionsBindingSource.MoveFirst()
        OptionsBindingSource.Filter = "KeyName = '" & CurrentMainID.Text & "' And ProductID = '" & KeyTextBox.Text & "'"
        OptionsBindingSource.Sort = "Position"

        OptionsBindingSource.MoveFirst()
        SubOptionsList.Items.Clear()
        CurrentSubID.Items.Clear()
        For i = 0 To OptionsBindingSource.Count - 1
            vSubOpt = OptionsBindingSource.Current("OptName")
            vSubOptPrice = OptionsBindingSource.Current("Price")
            ' FormatNumber fixes two decimals, so a stored price of 5 shows as 5.00 and an entry
            ' reads like "Large [5.00]".
            vSubOptPrice = FormatNumber(vSubOptPrice, 2)
            Application.DoEvents()
            SubOptionsList.Items.Add(vSubOpt & " [" & vSubOptPrice & "]")
            CurrentSubID.Items.Add(OptionsBindingSource.Current("ID"))
            OptionsBindingSource.MoveNext()
        Next i

    End Sub

    ''' <summary>
    ''' Adds one row for vOption ("MainOptions" or "SubOptions") and fills the detail boxes that
    ''' Validate writes into it. It then appends the entry to the visible lists and saves at once.
    ''' Only those two vOption values fill name, key and position.
    ''' </summary>
    Public Sub AddNew(ByVal vOption As String)
        Try
            OptionsBindingNavigator.AddNewItem.PerformClick()
            Application.DoEvents()

            IDTextBox.Text = vNextOptionID
            ProductIDTextBox.Text = KeyTextBox.Text

            If vOption = "MainOptions" Then
                OptNameTextBox.Text = MainOption.Text
                KeyNameTextBox.Text = "0"
                ' New rows go to the end: with three main options listed, the new one gets
                ' Position 4.
                PositionTextBox.Text = MainOptionsList.Items.Count + 1
                MainOptionsList.Items.Add(MainOption.Text)
                CurrentMainID.Items.Add(vNextOptionID)
            ElseIf vOption = "SubOptions" Then
                OptNameTextBox.Text = SubOption.Text
                ' A sub option is keyed to the selected main option's ID, the same value
                ' LoadSubOptions filters on.
                KeyNameTextBox.Text = CurrentMainID.Text
                PositionTextBox.Text = SubOptionsList.Items.Count + 1
                PriceTextBox1.Text = PriceTextBox.Text
                SubOptionsList.Items.Add(SubOption.Text & " [" & FormatNumber(PriceTextBox.Text, 2) & "]")
                CurrentSubID.Items.Add(vNextOptionID)
            End If

            Application.DoEvents()
            ' Validate here is this form's shadowed version at the bottom, which writes the bound
            ' boxes into the new row before EndEdit commits it.
            Me.Validate()
            OptionsBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

            ' Advanced only after UpdateAll returns, so a failed save leaves the value unchanged
            ' for the caller's check and reuses the same ID next time.
            vNextOptionID = vNextOptionID + 1

        Catch ex As Exception
            MsgBox(ex.Message)
            ' Drop the unsaved row and its list entries so the next add starts clean.
            OptionsBindingSource.CancelEdit()
            ' The half-built row is found by the ID it was given and marked deleted so it is not
            ' saved later.
            For Each vRow As DataRow In Me.DemoStore6DataSet.Options.Select("ID = " & vNextOptionID)
                vRow.Delete()
            Next
            ' Defaults to the sub lists and switches to the main lists for a main add. The entry
            ' is located by its ID, and because both lists share indexes, the same position
            ' removes the name. If the failure came before the entry was appended, IndexOf gives
            ' -1 and nothing is removed.
            Dim vIDs As ComboBox = CurrentSubID, vNames As ListBox = SubOptionsList
            If vOption = "MainOptions" Then
                vIDs = CurrentMainID
                vNames = MainOptionsList
            End If
            Dim vIndex As Integer = vIDs.Items.IndexOf(vNextOptionID)
            If vIndex > -1 Then
                vIDs.Items.RemoveAt(vIndex)
                vNames.Items.RemoveAt(vIndex)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Writes each row's Position as its index in the on-screen list (0 for the top entry), so the
    ''' stored order matches what the user sees after a swap. It filters to the slice
    ''' LoadMainOptions or LoadSubOptions would show and finds each row by the ID held at that index
    ''' in the parallel combo box.
    ''' </summary>
    Public Sub UpdateOptionsPosition(ByVal vOption As String)
        Try
            Dim i As Integer
            Dim vKey As String = ""

            If vOption = "MainOptions" Then
                vKey = "0"
            ElseIf vOption = "SubOptions" Then
                vKey = CurrentMainID.Text
            Else
                ' Nao faz nada
                Exit Sub
            End If

            Dim vID As String = ""
            OptionsBindingSource.RemoveFilter()
            Application.DoEvents()
            OptionsBindingSource.Filter = "KeyName = '" & vKey & "' And ProductID = '" & KeyTextBox.Text & "'"

            If vOption = "MainOptions" Then
                For i = 0 To MainOptionsList.Items.Count - 1
                    OptionsBindingSource.Position = OptionsBindingSource.Find("ID", Val(CurrentMainID.Items(i)))
                    OptionsBindingSource.Position = OptionsBindingSource.Find("ID", Val(CurrentMainID.Items(i)))
                    OptionsBindingSource.Current("Position") = i
                Next i
            Else
                For i = 0 To SubOptionsList.Items.Count - 1
                    OptionsBindingSource.Position = OptionsBindingSource.Find("ID", Val(CurrentSubID.Items(i)))
                    OptionsBindingSource.Position = OptionsBindingSource.Find("ID", Val(CurrentSubID.Items(i)))
                    OptionsBindingSource.Current("Position") = i
                Next i
            End If

            Me.Validate()
            OptionsBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Leaves edit mode for both the main and sub sections at once, whichever was active. It
    ''' restores button captions and visibility, re-enables everything ButtonEdit_Click or
    ''' ButtonEditS_Click disabled, and clears the inputs, resetting the price to 0.00.
    ''' </summary>
    Public Sub CancelEdit()

        ' Canceling edit on Main Option
        ButtonAdd.Text = "Add"
        ButtonDelete.Text = "Delete"
        ButtonUp.Visible = True
        ButtonDown.Visible = True
        ButtonEdit.Visible = True
        ButtonAdd.Enabled = True
        ButtonDelete.Enabled = True
        ButtonUp.Enabled = True
        ButtonDown.Enabled = True
        ButtonEdit.Enabled = True
        MainOptionsList.Enabled = True
        MainOption.Enabled = True
        MainOption.Text = ""

        ' Canceling edit on Sub Option
        ButtonAddS.Text = "Add"
        ButtonDeleteS.Text = "Delete"
        ButtonUpS.Visible = True
        ButtonDownS.Visible = True
        ButtonEditS.Visible = True
        ButtonAddS.Enabled = True
        ButtonDeleteS.Enabled = True
        ButtonUpS.Enabled = True
        ButtonDownS.Enabled = True
        ButtonEditS.Enabled = True
        SubOptionsList.Enabled = True
        SubOption.Enabled = True
        PriceTextBox.Enabled = True
        SubOption.Text = ""
        PriceTextBox.Text = "0.00"
    End Sub

    ''' <summary>
    ''' Saves the name and price typed in edit mode to the sub row whose ID is CurrentSubID's text;
    ''' an empty name does nothing and stays in edit mode. The list is then reloaded rather than
    ''' patched, since each entry embeds the price, and CancelEdit ends edit mode.
    ''' </summary>
    Public Sub SaveEditedSub()
        Dim vStr As String

        Try
            If Trim(SubOption.Text) = "" Then Exit Sub

            vStr = SubOptionsList.SelectedItem
            vStr = Mid(vStr, 1, InStr(vStr, "[") - 2)

            OptionsBindingSource.RemoveFilter()
            Application.DoEvents()

            OptionsBindingSource.Filter = "KeyName = '" & CurrentMainID.Text & "' And ProductID = '" & KeyTextBox.Text & "'"

            ' Find searches only the filtered slice, so the row must belong to the selected main
            ' option and product. Neither selection can change meanwhile, because
            ' ButtonEditS_Click disabled both lists.
            OptionsBindingSource.Position = OptionsBindingSource.Find("ID", CurrentSubID.Text)

            OptionsBindingSource.Position = OptionsBindingSource.Find("ID", CurrentSubID.Text)
            OptionsBindingSource.Current("OptName") = SubOption.Text
            ' The price is stored as the raw text of PriceTextBox, whose KeyPress handler limits
            ' typing to digits, comma, period and backspace.
            OptionsBindingSource.Current("Price") = PriceTextBox.Text

            Application.DoEvents()
            Me.Validate()
            OptionsBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

            LoadSubOptions()

            CancelEdit()
            PlayWaveFile(vAppPath & "\Sounds\Save.wav")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Renames the main row whose ID is CurrentMainID's text, then leaves edit mode. Before that it
    ''' reloads the main list, which reselects the first entry rather than the edited one.
    ''' </summary>
    Public Sub SaveEditedMain()
        Dim vStr As String

        Try
            If Trim(MainOption.Text) = "" Then Exit Sub

            vStr = MainOptionsList.SelectedItem

            OptionsBindingSource.RemoveFilter()
            Application.DoEvents()

            OptionsBindingSource.Filter = "KeyName = '0' And ProductID = '" & KeyTextBox.Text & "'"

            OptionsBindingSource.Position = OptionsBindingSource.Find("ID", CurrentMainID.Text)

            OptionsBindingSource.Position = OptionsBindingSource.Find("ID", CurrentMainID.Text)
            OptionsBindingSource.Current("OptName") = MainOption.Text

            Application.DoEvents()
            Me.Validate()
            OptionsBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

            LoadMainOptions()

            CancelEdit()
            PlayWaveFile(vAppPath & "\Sounds\Save.wav")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves whatever is pending in the bound source with the same three-step sequence the other
    ''' actions use.
    ''' </summary>
    Private Sub OptionsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsBindingNavigatorSaveItem.Click
        Me.Validate()
        OptionsBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

    End Sub

    ''' <summary>
    ''' Hands the display settings back to the Product form on close: the title check box as is, and
    ''' the layout as 2 when optColumns is checked, otherwise 1.
    ''' </summary>
    Private Sub Options_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Product.OptionTitleCheckBox.Checked = chkTitle.Checked

        If optColumns.Checked = True Then
            Product.DisplayOptTypeTextBox.Text = 2
        Else
            Product.DisplayOptTypeTextBox.Text = 1
        End If

    End Sub

    ''' <summary>
    ''' Loads every option row, not just this product's, so the ID counter is derived from the whole
    ''' table.
    ''' </summary>
    Private Sub Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Product.BindCheckStates(Me)
        Product.FollowNewRows(OptionsBindingSource)
        OptionsTableAdapter.Fill(Me.DemoStore6DataSet.Options)
        OptionsBindingSource.Sort = "ID"

        OptionsBindingSource.RemoveFilter()
        If OptionsBindingSource.Count > 0 Then
            ' With the view sorted by ID and unfiltered, the last row holds the highest ID; for
            ' IDs 1, 4 and 9 the counter becomes 10. An empty table leaves it at 1.
            OptionsBindingSource.MoveLast()
            vNextOptionID = Val(OptionsBindingSource.Current("ID")) + 1
        End If
    End Sub

    ''' <summary>
    ''' Keeps the ID combo box on the same index as the name list, so CurrentMainID.Text is the
    ''' selected row's ID before LoadSubOptions filters on it.
    ''' </summary>
    Private Sub MainOptionsList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainOptionsList.SelectedIndexChanged
        CurrentMainID.SelectedIndex = MainOptionsList.SelectedIndex
        LoadSubOptions()
    End Sub

    ''' <summary>
    ''' Moves the selected main option up one place by swapping it with the entry above in both
    ''' parallel lists, then moves the selection with it and stores the new order. Any exception is
    ''' swallowed without a message.
    ''' </summary>
    Private Sub ButtonUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUp.Click
        Try
            Dim vTmp As String = ""

            ' Exits for the first entry or with no selection, since SelectedIndex - 1 is then
            ' below 0.
            If MainOptionsList.SelectedIndex - 1 < 0 Or MainOptionsList.Items.Count = 0 Then Exit Sub

            vTmp = MainOptionsList.Items(MainOptionsList.SelectedIndex - 1)
            MainOptionsList.Items(MainOptionsList.SelectedIndex - 1) = MainOptionsList.Items(MainOptionsList.SelectedIndex)
            MainOptionsList.Items(MainOptionsList.SelectedIndex) = vTmp

            vTmp = ""
            ' CurrentMainID's SelectedIndex equals the name list's because SelectedIndexChanged
            ' keeps them in step, so the same pair of indexes is swapped.
            vTmp = CurrentMainID.Items(CurrentMainID.SelectedIndex - 1)
            CurrentMainID.Items(CurrentMainID.SelectedIndex - 1) = CurrentMainID.Items(CurrentMainID.SelectedIndex)
            CurrentMainID.Items(CurrentMainID.SelectedIndex) = vTmp

            ' Changing the selection raises SelectedIndexChanged, which re-syncs CurrentMainID and
            ' reloads the sub options for the moved entry.
            MainOptionsList.SelectedIndex = MainOptionsList.SelectedIndex - 1

            UpdateOptionsPosition("MainOptions")

            PlayWaveFile(vAppPath & "\Sounds\Click.wav")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same swap as ButtonUp_Click, applied to the sub lists, which
    ''' SubOptionsList_SelectedIndexChanged keeps in step.
    ''' </summary>
    Private Sub ButtonUpS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpS.Click
        Try
            Dim vTmp As String = ""

            If SubOptionsList.SelectedIndex - 1 < 0 Or SubOptionsList.Items.Count = 0 Then Exit Sub

            vTmp = SubOptionsList.Items(SubOptionsList.SelectedIndex - 1)
            SubOptionsList.Items(SubOptionsList.SelectedIndex - 1) = SubOptionsList.Items(SubOptionsList.SelectedIndex)
            SubOptionsList.Items(SubOptionsList.SelectedIndex) = vTmp

            vTmp = ""
            vTmp = CurrentSubID.Items(CurrentSubID.SelectedIndex - 1)
            CurrentSubID.Items(CurrentSubID.SelectedIndex - 1) = CurrentSubID.Items(CurrentSubID.SelectedIndex)
            CurrentSubID.Items(CurrentSubID.SelectedIndex) = vTmp

            SubOptionsList.SelectedIndex = SubOptionsList.SelectedIndex - 1

            UpdateOptionsPosition("SubOptions")

            PlayWaveFile(vAppPath & "\Sounds\Click.wav")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirror of ButtonUp_Click that moves the selected main option down. It stops at the last
    ''' entry, where Count equals SelectedIndex + 1.
    ''' </summary>
    Private Sub ButtonDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDown.Click
        Try
            Dim vTmp As String = ""

            If MainOptionsList.Items.Count = MainOptionsList.SelectedIndex + 1 Or MainOptionsList.Items.Count = 0 Then Exit Sub

            vTmp = MainOptionsList.Items(MainOptionsList.SelectedIndex + 1)
            MainOptionsList.Items(MainOptionsList.SelectedIndex + 1) = MainOptionsList.Items(MainOptionsList.SelectedIndex)
            MainOptionsList.Items(MainOptionsList.SelectedIndex) = vTmp

            vTmp = ""
            vTmp = CurrentMainID.Items(CurrentMainID.SelectedIndex + 1)
            CurrentMainID.Items(CurrentMainID.SelectedIndex + 1) = CurrentMainID.Items(CurrentMainID.SelectedIndex)
            CurrentMainID.Items(CurrentMainID.SelectedIndex) = vTmp

            MainOptionsList.SelectedIndex = MainOptionsList.SelectedIndex + 1

            UpdateOptionsPosition("MainOptions")

            PlayWaveFile(vAppPath & "\Sounds\Click.wav")

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Sub-option counterpart of ButtonDown_Click, with the same last-entry check.
    ''' </summary>
    Private Sub ButtonDownS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDownS.Click
        Try
            Dim vTmp As String = ""

            If SubOptionsList.Items.Count = SubOptionsList.SelectedIndex + 1 Or SubOptionsList.Items.Count = 0 Then Exit Sub

            vTmp = SubOptionsList.Items(SubOptionsList.SelectedIndex + 1)
            SubOptionsList.Items(SubOptionsList.SelectedIndex + 1) = SubOptionsList.Items(SubOptionsList.SelectedIndex)
            SubOptionsList.Items(SubOptionsList.SelectedIndex) = vTmp

            vTmp = ""
            vTmp = CurrentSubID.Items(CurrentSubID.SelectedIndex + 1)
            CurrentSubID.Items(CurrentSubID.SelectedIndex + 1) = CurrentSubID.Items(CurrentSubID.SelectedIndex)
            CurrentSubID.Items(CurrentSubID.SelectedIndex) = vTmp

            SubOptionsList.SelectedIndex = SubOptionsList.SelectedIndex + 1

            UpdateOptionsPosition("SubOptions")

            PlayWaveFile(vAppPath & "\Sounds\Click.wav")

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Acts as Cancel while a main option is being edited. Otherwise, after a Yes answer in the
    ''' current language, it deletes the selected main row and then the sub rows keyed to its ID. It
    ''' also removes the entry from both lists, saves, and selects the first remaining option.
    ''' </summary>
    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        Dim vResposta As Object
        Dim vStr As String
        Dim i As Integer

        If ButtonDelete.Text = "Cancel" Or ButtonDelete.Text = "Cancelar" Then
            CancelEdit()
            Exit Sub
        End If

        If Trim(MainOptionsList.SelectedItem) = "" Then Exit Sub

        If vLanguage = "Portuguese" Then
            vResposta = MsgBox("Tem certeza de que deseja excluir (" & MainOptionsList.SelectedItem & ") ?", vbYesNo + vbQuestion)
            If vResposta <> vbYes Then
                Exit Sub
            End If
        Else
            vResposta = MsgBox("Are you sure you want to delete (" & MainOptionsList.SelectedItem & ") ?", vbYesNo + vbQuestion)
            If vResposta <> vbYes Then
                Exit Sub
            End If
        End If

        Try

            vStr = MainOptionsList.SelectedItem

            OptionsBindingSource.RemoveFilter()
            Application.DoEvents()
            ' Mono keeps the position when a filter shortens the list: the slice is entered from its first row.
            OptionsBindingSource.MoveFirst()

            OptionsBindingSource.Filter = "KeyName = '0' And ProductID = '" & KeyTextBox.Text & "'"

            ' DeleteItem removes the row at the binding source's current position, so the position
            ' is first set to the row whose ID CurrentMainID holds.
            OptionsBindingSource.Position = OptionsBindingSource.Find("ID", CurrentMainID.Text)

            OptionsBindingSource.Position = OptionsBindingSource.Find("ID", CurrentMainID.Text)
            OptionsBindingNavigator.DeleteItem.PerformClick()

            ' Delete Sub Options
            OptionsBindingSource.RemoveFilter()
            Application.DoEvents()

            ' The filter uses the deleted option's ID, which CurrentMainID still holds because its
            ' entry is only removed further down.
            OptionsBindingSource.Filter = "KeyName = '" & CurrentMainID.Text & "' And ProductID = '" & KeyTextBox.Text & "'"

            For i = 0 To OptionsBindingSource.Count - 1
                OptionsBindingNavigator.DeleteItem.PerformClick()
                OptionsBindingSource.MoveNext()
            Next i

            Application.DoEvents()

            If MainOptionsList.SelectedIndex > -1 Then
                SubOptionsList.Items.Clear()
                ' The ID entry is removed first: both removals index by
                ' MainOptionsList.SelectedIndex, which changes once the name entry is gone.
                CurrentMainID.Items.RemoveAt(MainOptionsList.SelectedIndex)
                MainOptionsList.Items.RemoveAt(MainOptionsList.SelectedIndex)
            End If

            Application.DoEvents()
            Me.Validate()
            OptionsBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

            PlayWaveFile(vAppPath & "\Sounds\Delete.wav")

            Application.DoEvents()
            If MainOptionsList.Items.Count = 0 Then Exit Sub
            ' Selecting the first entry reloads its sub options through SelectedIndexChanged,
            ' refilling the sub list that was cleared above.
            MainOptionsList.SelectedIndex = 0

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected sub row after confirmation, or cancels sub edit mode when the button
    ''' reads Cancel.
    ''' </summary>
    Private Sub ButtonDeleteS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteS.Click
        Dim vResposta As Object
        Dim vStr As String

        If ButtonDeleteS.Text = "Cancel" Then
            CancelEdit()
            Exit Sub
        End If

        If Trim(SubOptionsList.SelectedItem) = "" Then Exit Sub

        If vLanguage = "Portuguese" Then
            vResposta = MsgBox("Tem certeza de que deseja excluir (" & SubOptionsList.SelectedItem & ") ?", vbYesNo + vbQuestion)
            If vResposta <> vbYes Then
                Exit Sub
            End If
        Else
            vResposta = MsgBox("Are you sure you want to delete (" & SubOptionsList.SelectedItem & ") ?", vbYesNo + vbQuestion)
            If vResposta <> vbYes Then
                Exit Sub
            End If
        End If

        Try

            vStr = SubOptionsList.SelectedItem
            vStr = Mid(vStr, 1, InStr(vStr, "[") - 2)

            OptionsBindingSource.RemoveFilter()
            Application.DoEvents()

            OptionsBindingSource.Filter = "KeyName = '" & CurrentMainID.Text & "' And ProductID = '" & KeyTextBox.Text & "'"

            OptionsBindingSource.Position = OptionsBindingSource.Find("ID", CurrentSubID.Text)

            OptionsBindingSource.Position = OptionsBindingSource.Find("ID", CurrentSubID.Text)
            OptionsBindingNavigator.DeleteItem.PerformClick()

            Application.DoEvents()

            If SubOptionsList.SelectedIndex > -1 Then
                ' As in ButtonDelete_Click, the ID goes first because SubOptionsList.SelectedIndex
                ' moves once the name is removed.
                CurrentSubID.Items.RemoveAt(SubOptionsList.SelectedIndex)
                SubOptionsList.Items.RemoveAt(SubOptionsList.SelectedIndex)
            End If

            Application.DoEvents()
            Me.Validate()
            OptionsBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

            PlayWaveFile(vAppPath & "\Sounds\Delete.wav")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' In edit mode the button reads Save and stores the edit. Otherwise a sub option needs a
    ''' selected main option and a name. The inputs are cleared only when AddNew advanced the ID
    ''' counter, so after a failed save the typed values stay for another try.
    ''' </summary>
    Private Sub ButtonAddS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddS.Click

        If ButtonAddS.Text = "Save" Then
            SaveEditedSub()
            Exit Sub
        End If

        If Trim(MainOptionsList.SelectedItem) = "" Then Exit Sub
        If Trim(SubOption.Text) = "" Then Exit Sub

        Dim vID As Integer = vNextOptionID
        AddNew("SubOptions")
        If vNextOptionID = vID Then Exit Sub
        SubOption.Text = ""
        PriceTextBox.Text = "0.00"
        SubOption.Focus()
        Application.DoEvents()
        PlayWaveFile(vAppPath & "\Sounds\Save.wav")
    End Sub

    ''' <summary>
    ''' Main-option counterpart of ButtonAddS_Click, with the same success check on the ID counter.
    ''' </summary>
    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click

        If ButtonAdd.Text = "Save" Then
            SaveEditedMain()
            Exit Sub
        End If

        If Trim(MainOption.Text) = "" Then Exit Sub

        Dim vID As Integer = vNextOptionID
        AddNew("MainOptions")
        If vNextOptionID = vID Then Exit Sub
        MainOption.Text = ""
        MainOption.Focus()
        Application.DoEvents()
        PlayWaveFile(vAppPath & "\Sounds\Save.wav")

    End Sub

    ''' <summary>
    ''' Enters main edit mode: the name goes into MainOption, and Add and Delete become Save and
    ''' Cancel. The main list and the whole sub section are disabled, so CurrentMainID, which
    ''' SaveEditedMain uses to find the row, cannot change before saving.
    ''' </summary>
    Private Sub ButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEdit.Click
        If MainOptionsList.SelectedIndex < 0 Or MainOptionsList.Items.Count = 0 Then Exit Sub
        MainOption.Text = MainOptionsList.SelectedItem
        ButtonAdd.Text = "Save"
        ButtonDelete.Text = "Cancel"
        ButtonUp.Visible = False
        ButtonDown.Visible = False
        ButtonEdit.Visible = False
        SubOption.Enabled = False
        PriceTextBox.Enabled = False
        MainOptionsList.Enabled = False
        ButtonAddS.Enabled = False
        ButtonDeleteS.Enabled = False
        ButtonUpS.Enabled = False
        ButtonDownS.Enabled = False
        ButtonEditS.Enabled = False
        PriceTextBox.Enabled = False
        SubOptionsList.Enabled = False
        MainOption.Focus()
    End Sub

    Private Sub ButtonEditS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEditS.Click
        If SubOptionsList.SelectedIndex < 0 Or SubOptionsList.Items.Count = 0 Then Exit Sub
        Dim vStr As String
        vStr = SubOptionsList.SelectedItem
        Dim vHalfStr As String = SubOptionsList.SelectedItem
        ' Splits an entry such as "Large [12.50]": "[" is at 7, so the name is the first 5
        ' characters, "Large". The price starts at 8 and runs 13 - 7 - 1 = 5 characters, giving
        ' "12.50".
        vStr = Mid(vStr, 1, InStr(vStr, "[") - 2)
        vHalfStr = Mid(vHalfStr, InStr(vHalfStr, "[") + 1, InStr(vHalfStr, "]") - InStr(vHalfStr, "[") - 1)
        SubOption.Text = vStr
        PriceTextBox.Text = vHalfStr
        ButtonAddS.Text = "Save"
        ButtonDeleteS.Text = "Cancel"
        ButtonUpS.Visible = False
        ButtonDownS.Visible = False
        ButtonEditS.Visible = False
        SubOptionsList.Enabled = False
        ' Both lists are locked so CurrentMainID and CurrentSubID, which SaveEditedSub uses to
        ' filter and find the row, stay fixed.
        MainOption.Enabled = False
        ButtonAdd.Enabled = False
        ButtonDelete.Enabled = False
        ButtonUp.Enabled = False
        ButtonDown.Enabled = False
        ButtonEdit.Enabled = False
        MainOptionsList.Enabled = False
        SubOption.Focus()
    End Sub

    Private Sub PriceTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PriceTextBox.KeyPress

        ' Allowed codes are 44 comma, 46 period, 48 to 57 digits and 8 backspace; setting KeyChar
        ' to Chr(0) drops any other typed key.
        Select Case Asc(e.KeyChar)
            Case 44 To 44, 48 To 57, 46 To 46, 8 To 8
                'Do nothing & allow keypress through

            Case Else
                'Block any keypress other than digits, separators and backspace
                e.KeyChar = Chr(0)
        End Select

    End Sub

    ''' <summary>
    ''' Keeps CurrentSubID at the same index, so its text is the selected sub row's ID.
    ''' </summary>
    Private Sub SubOptionsList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubOptionsList.SelectedIndexChanged
        CurrentSubID.SelectedIndex = SubOptionsList.SelectedIndex
    End Sub

    ''' <summary>
    ''' Opens a topic from the help file named by vScsHelp in the application folder, and shows any
    ''' failure in a message box.
    ''' </summary>
    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Try
            HelpProvider1.HelpNamespace = vAppPath & "\" & vScsHelp
            Help.ShowHelp(Me, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "Product Information.htm")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mono's ContainerControl.Validate does nothing, so the boxes are written as .NET's
    ''' Validate and EndEdit would (see Product.WriteBoundValues).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        ' Me.Validate() calls in this form reach this method because Shadows hides the inherited
        ' one. Code holding the form as a ContainerControl still reaches the base method. It
        ' always reports success.
        Product.WriteBoundValues(Me)
        Return True
    End Function

End Class
