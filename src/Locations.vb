''' <summary>
''' Lists store locations in a grid bound to LocationsBindingSource, loaded from and saved back
''' through the table adapters, with a user-maintained Position order. On load, the form computes
''' the next free ID and Position from the data. Adding a row uses those counters and opens
''' LocationEditor. A save advances them once the new row is stored. The Up and Down buttons swap
''' Position values between neighbouring rows while the list is sorted by Position. On first
''' activation, FixPosition renumbers Position 1..n in grid order.
''' </summary>
Public Class Locations

  ''' <summary>
  ''' Guards the one-time FixPosition call. Activated fires on every focus return, but Position is
  ''' renumbered only the first time.
  ''' </summary>
  Dim vFormLoaded As Boolean = False
  ''' <summary>
  ''' Counter for the next new row's ID, seeded from the highest ID on load. It stays 1 when the
  ''' table is empty.
  ''' </summary>
  Dim NextLocationID As Integer = 1
  ''' <summary>
  ''' Counter for the next new row's Position, seeded from the highest Position on load.
  ''' </summary>
  Dim NextPositionID As Integer = 1

  Private Sub Locations_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
    If Not vFormLoaded Then
      FixPosition()
    End If
    vFormLoaded = True
  End Sub

  ''' <summary>
  ''' The two sorts are needed because the last row under each sort holds that column's maximum. For
  ''' example, IDs 1, 2, 5 give NextLocationID = 6. The list is left sorted by Position, which the
  ''' Up and Down buttons depend on.
  ''' </summary>
  Private Sub Locations_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    Product.BindCheckStates(Me)
    Product.FollowNewRows(LocationsBindingSource)
    LocationsTableAdapter.Fill(DemoStore6DataSet.Locations)
    LocationsBindingSource.Sort = "ID"
    If LocationsBindingSource.Count > 0 Then
      LocationsBindingSource.MoveLast()
      Me.NextLocationID = LocationsBindingSource.Current("ID") + 1
    End If

    LocationsBindingSource.Sort = "Position"
    If LocationsBindingSource.Count > 0 Then
      LocationsBindingSource.MoveLast()
      Me.NextPositionID = LocationsBindingSource.Current("Position") + 1
    End If

    ' With shipping choice index 3, columns 2 to 6 show as percentages, and the "%" format
    ' multiplies by 100. A stored value of 0.05 displays as 5.00%.
    If GeneralInformation.ComboBoxShipping.SelectedIndex = 3 Then
      Me.LocationsDataGridView.Columns(2).DefaultCellStyle.Format = "0.00%"
      Me.LocationsDataGridView.Columns(3).DefaultCellStyle.Format = "0.00%"
      Me.LocationsDataGridView.Columns(4).DefaultCellStyle.Format = "0.00%"
      Me.LocationsDataGridView.Columns(5).DefaultCellStyle.Format = "0.00%"
      Me.LocationsDataGridView.Columns(6).DefaultCellStyle.Format = "0.00%"
    End If

    Me.LocationsBindingSource.MoveFirst()
  End Sub

  Private Sub ButtonCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
    Me.Close()
  End Sub

  Private Sub ButtonSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
    Me.GoSave()
  End Sub

  ''' <summary>
  ''' Writes the boxes, commits the current edit and saves every table in the dataset. The counters
  ''' advance only when the saved row was started by AddButton, which sets TextBoxNew to "True". An
  ''' exception skips both the counter update and the sound, and it is shown in a message box.
  ''' </summary>
  Sub GoSave()

    Try
      Me.Validate()
      Me.LocationsBindingSource.EndEdit()
      Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
      If Me.TextBoxNew.Text = "True" Then
        Me.NextLocationID = Me.NextLocationID + 1
        Me.NextPositionID = Me.NextPositionID + 1
        Me.TextBoxNew.Text = "False"
      End If

      PlayWaveFile(vAppPath & "\Sounds\Save.wav")

    Catch ex As Exception
      MsgBox(ex.Message)
    End Try

  End Sub

  ''' <summary>
  ''' Refills the table and recomputes both counters the same way Load does. It ends with the list
  ''' sorted by Position.
  ''' </summary>
  Sub ReloadData()
    LocationsTableAdapter.Fill(DemoStore6DataSet.Locations)
    LocationsBindingSource.Sort = "ID"
    If LocationsBindingSource.Count > 0 Then
      LocationsBindingSource.MoveLast()
      Me.NextLocationID = LocationsBindingSource.Current("ID") + 1
    End If

    LocationsBindingSource.Sort = "Position"
    If LocationsBindingSource.Count > 0 Then
      LocationsBindingSource.MoveLast()
      Me.NextPositionID = LocationsBindingSource.Current("Position") + 1
    End If
  End Sub

  ''' <summary>
  ''' Asks for confirmation in Portuguese or English, depending on vLanguage, before removing the
  ''' current row. It then saves immediately, so the delete reaches the database without pressing
  ''' Save.
  ''' </summary>
  Private Sub ButtonDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
    Dim vLocationName As String = ""
    Try
      If LocationsBindingSource.Count = 0 Then
        Exit Sub
      End If

      vLocationName = LocationsBindingSource.Current("Location")

      If vLanguage = "Portuguese" Then
        Dim pmethod = MsgBox("Tem certeza de que deseja excluir o local (" & vLocationName & ") ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If Not pmethod = MsgBoxResult.Yes Then Exit Sub
      Else
        Dim pmethod = MsgBox("Are you sure you want to delete the Location (" & vLocationName & ") ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If Not pmethod = MsgBoxResult.Yes Then Exit Sub
      End If

      LocationsBindingNavigator.DeleteItem.PerformClick()
      Me.Validate()
      Me.LocationsBindingSource.EndEdit()
      Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
      Application.DoEvents()
      PlayWaveFile(vAppPath & "\Sounds\Delete.wav")
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  Private Sub ButtonPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
    If LocationsBindingSource.Count = 0 Then
      Exit Sub
    End If
    PrintDataGridView.Print_DataGridView(LocationsDataGridView)
  End Sub

  ''' <summary>
  ''' Swaps Position with the previous row. For example, with row A at Position 2 and current row B
  ''' at Position 3, A gets 3 and B gets 2. The Find calls by ID relocate rows after each change
  ''' re-sorts the list, so the cursor ends on B.
  ''' </summary>
  Private Sub UpButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpButton.Click
    Dim vCorregeID, vCorregePosition, vSeguinteID, vSeguintePosition As Integer
    Try

      If LocationsBindingSource.Count = 0 Then Exit Sub

      vCorregeID = LocationsBindingSource.Current("ID")
      vCorregePosition = LocationsBindingSource.Current("Position")

      LocationsBindingSource.MovePrevious()
      Application.DoEvents()

      vSeguinteID = LocationsBindingSource.Current("ID")
      vSeguintePosition = LocationsBindingSource.Current("Position")

      ' At Position 1 there is no row above, and nothing is changed.
      If vCorregePosition > 1 Then
        ' The cursor now sits on the previous row, so this gives that row the current row's
        ' Position.
        LocationsBindingSource.Current("Position") = vCorregePosition
        LocationsBindingSource.Position = LocationsBindingSource.Find("ID", vCorregeID) 'Corrige a posicao
        LocationsBindingSource.Position = LocationsBindingSource.Find("ID", vCorregeID) 'Corrige a posicao
        LocationsBindingSource.Current("Position") = vSeguintePosition
        Application.DoEvents()
        LocationsBindingSource.Position = LocationsBindingSource.Find("ID", vSeguinteID) 'Corrige a posicao
        LocationsBindingSource.Position = LocationsBindingSource.Find("ID", vSeguinteID) 'Corrige a posicao

        LocationsBindingSource.Position = LocationsBindingSource.Find("ID", vCorregeID) 'Corrige a posicao
        LocationsBindingSource.Position = LocationsBindingSource.Find("ID", vCorregeID) 'Corrige a posicao
        PlayWaveFile(vAppPath & "\Sounds\Click.wav")
      End If

    Catch
      MsgBox(Err.Description & " " & Err.Number)
    End Try
  End Sub

  ''' <summary>
  ''' Mirror of UpButton. It swaps Position with the next row and stops when the current Position
  ''' has reached the grid's row count.
  ''' </summary>
  Private Sub DownButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DownButton.Click
    Dim vCorregeID, vCorregePosition, vSeguinteID, vSeguintePosition, vQtdItens As Integer
    Try

      If LocationsBindingSource.Count = 0 Then Exit Sub
      vQtdItens = LocationsDataGridView.RowCount

      vCorregeID = LocationsBindingSource.Current("ID")
      vCorregePosition = LocationsBindingSource.Current("Position")

      LocationsBindingSource.MoveNext()
      Application.DoEvents()

      vSeguintePosition = LocationsBindingSource.Current("Position")
      vSeguinteID = LocationsBindingSource.Current("ID")

      If vCorregePosition < vQtdItens Then
        LocationsBindingSource.Current("Position") = vCorregePosition

        LocationsBindingSource.Position = LocationsBindingSource.Find("ID", vCorregeID) 'Corrige a posicao
        LocationsBindingSource.Position = LocationsBindingSource.Find("ID", vCorregeID) 'Corrige a posicao

        LocationsBindingSource.Current("Position") = vSeguintePosition
        LocationsBindingSource.Position = LocationsBindingSource.Find("ID", vSeguinteID) 'Corrige a posicao
        LocationsBindingSource.Position = LocationsBindingSource.Find("ID", vSeguinteID) 'Corrige a posicao

        LocationsBindingSource.Position = LocationsBindingSource.Find("ID", vCorregeID) 'Corrige a posicao
        LocationsBindingSource.Position = LocationsBindingSource.Find("ID", vCorregeID) 'Corrige a posicao

        PlayWaveFile(vAppPath & "\Sounds\Click.wav")

      End If

    Catch
      MsgBox(Err.Description & " " & Err.Number)
    End Try
  End Sub

  ''' <summary>
  ''' Gives each grid row, in display order, Position = row index + 1, so rows shown as 7, 9, 12
  ''' become 1, 2, 3. Column 0 is read as the ID used to find the bound row. Any exception ends the
  ''' loop without a message.
  ''' </summary>
  Sub FixPosition()
    Dim vID As Integer
    Try

      LocationsBindingSource.MoveFirst()

      For Indice As Integer = 0 To LocationsDataGridView.Rows.Count - 1
        vID = LocationsDataGridView.Item(0, Indice).Value
        LocationsBindingSource.Position = LocationsBindingSource.Find("ID", vID)
        LocationsBindingSource.Current("Position") = Indice + 1
      Next

    Catch
    End Try
  End Sub

  ''' <summary>
  ''' Starts a new row filled from the counters, with zeroed amounts. It then opens LocationEditor
  ''' as an MDI child and copies those values into it.
  ''' </summary>
  Private Sub AddButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddButton.Click
    Try
      Me.LocationsBindingNavigator.AddNewItem.PerformClick()
      Me.TextBoxNew.Text = "True"
      Me.IDTextBox.Text = Me.NextLocationID

      Me.PositionTextBox.Text = Me.NextPositionID

      Me.Met_1TextBox.Text = "0.00"
      Me.Met_2TextBox.Text = "0.00"
      Me.Met_3TextBox.Text = "0.00"
      Me.Met_4TextBox.Text = "0.00"
      Me.Met_5TextBox.Text = "0.00"
      Me.Tax_1TextBox.Text = "0.00"
      Me.Tax_2TextBox.Text = "0.00"
      Me.Tax_3TextBox.Text = "0.00"

      LocationEditor.MdiParent = MDIMain
      LocationEditor.Show()
      LocationEditor.BringToFront()

      LocationEditor.TextBoxNew.Text = Me.TextBoxNew.Text
      LocationEditor.Met_1TextBox.Text = Me.Met_1TextBox.Text
      LocationEditor.Met_2TextBox.Text = Me.Met_2TextBox.Text
      LocationEditor.Met_3TextBox.Text = Me.Met_3TextBox.Text
      LocationEditor.Met_4TextBox.Text = Me.Met_4TextBox.Text
      LocationEditor.Met_5TextBox.Text = Me.Met_5TextBox.Text
      LocationEditor.Tax_1TextBox.Text = Me.Tax_1TextBox.Text
      LocationEditor.Tax_2TextBox.Text = Me.Tax_2TextBox.Text
      LocationEditor.Tax_3TextBox.Text = Me.Tax_3TextBox.Text

      ' The editor's panels follow which grid columns are visible: column 2 for the method amounts
      ' and column 7 for tax. When both columns are visible, the editor's panels are left as they
      ' are.
      If Me.LocationsDataGridView.Columns(2).Visible = True And Me.LocationsDataGridView.Columns(7).Visible = False Then
        LocationEditor.MethodPanel.Visible = True
        LocationEditor.TaxPanel.Visible = False
      ElseIf Me.LocationsDataGridView.Columns(2).Visible = False And Me.LocationsDataGridView.Columns(7).Visible = True Then
        LocationEditor.MethodPanel.Visible = False
        LocationEditor.TaxPanel.Visible = True
      ElseIf Me.LocationsDataGridView.Columns(2).Visible = False And Me.LocationsDataGridView.Columns(7).Visible = False Then
        LocationEditor.MethodPanel.Visible = False
        LocationEditor.TaxPanel.Visible = False
      End If
    Catch ex As Exception


    End Try
  End Sub

  ''' <summary>
  ''' Mono's ContainerControl.Validate does nothing, so the boxes are written as .NET's
  ''' Validate and EndEdit would (see Product.WriteBoundValues).
  ''' </summary>
  Public Shadows Function Validate() As Boolean
    Product.WriteBoundValues(Me)
    ' Always reports success, since WriteBoundValues returns nothing to check.
    Return True
  End Function
End Class
