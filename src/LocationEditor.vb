''' <summary>
''' Dialog for editing one location: a required name, five Met values and three Tax values. OK
''' checks the name, fills blank number boxes with 0, copies every value into the matching controls
''' on the Locations form and calls its GoSave before closing. Closing the dialog any other way
''' while the local TextBoxNew flag reads "True" deletes the last row in Locations' binding source.
''' OK therefore sets that flag to "False" before Close, so a saved row is kept. Each number box
''' filters keystrokes down to digits, comma, period and backspace.
''' </summary>
Public Class LocationEditor

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' A blank or space-only name stops the save. The message follows vLanguage: Portuguese,
        ' otherwise English. Focus returns to the name box and nothing is copied or closed.
        If Trim(LocationTextBox.Text) = "" Then
            If vLanguage = "Portuguese" Then
                MsgBox("Você deve digitar um Lugar de Envio.")
            Else
                MsgBox("You must enter a Location Name.")
            End If
            LocationTextBox.Focus()
            Return
        End If
        ' Blank number boxes become 0, shown as "0", so no empty value is copied to Locations. The
        ' same check runs for all eight boxes.
        If Trim(Met_1TextBox.Text) = "" Then
            Met_1TextBox.Text = 0
        End If
        If Trim(Met_2TextBox.Text) = "" Then
            Met_2TextBox.Text = 0
        End If
        If Trim(Met_3TextBox.Text) = "" Then
            Met_3TextBox.Text = 0
        End If
        If Trim(Met_4TextBox.Text) = "" Then
            Met_4TextBox.Text = 0
        End If
        If Trim(Met_5TextBox.Text) = "" Then
            Met_5TextBox.Text = 0
        End If
        If Trim(Tax_1TextBox.Text) = "" Then
            Tax_1TextBox.Text = 0
        End If
        If Trim(Tax_2TextBox.Text) = "" Then
            Tax_2TextBox.Text = 0
        End If
        If Trim(Tax_3TextBox.Text) = "" Then
            Tax_3TextBox.Text = 0
        End If

        ' This must be set before Me.Close, because the FormClosing handler deletes the last
        ' Locations row whenever this flag reads "True".
        TextBoxNew.Text = "False"

        ' Values are copied into Locations' controls before GoSave is called, so GoSave runs after
        ' every field is in place.
        Locations.LocationTextBox.Text = LocationTextBox.Text
        Locations.Met_1TextBox.Text = Met_1TextBox.Text
        Locations.Met_2TextBox.Text = Met_2TextBox.Text
        Locations.Met_3TextBox.Text = Met_3TextBox.Text
        Locations.Met_4TextBox.Text = Met_4TextBox.Text
        Locations.Met_5TextBox.Text = Met_5TextBox.Text
        Locations.Tax_1TextBox.Text = Tax_1TextBox.Text
        Locations.Tax_2TextBox.Text = Tax_2TextBox.Text
        Locations.Tax_3TextBox.Text = Tax_3TextBox.Text

        Locations.GoSave()
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' TextBoxNew is left as it is, so if it reads "True" the FormClosing handler removes the
        ' pending row.
        Me.Close()
    End Sub

    Private Sub LocationEditor_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This relies on the pending new row being the last one in LocationsBindingSource. The
        ' navigator's delete button removes whichever row is current. Locations' own flag is then
        ' reset to "False".
        If TextBoxNew.Text = "True" Then
            Locations.LocationsBindingSource.MoveLast()
            Locations.LocationsBindingNavigator.DeleteItem.PerformClick()
            Locations.TextBoxNew.Text = "False"
        End If
    End Sub

    Private Sub Met_1TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Met_1TextBox.KeyPress
        ' A key is kept only if it is a comma (44), a digit (48–57), a period (46) or backspace
        ' (8). Any other key is replaced with Chr(0). For example, "a" (97) matches none of these
        ' and is replaced, while "," passes the first test and is kept. Both separators are
        ' allowed, so "1,5" and "1.5" can both be typed.
        Dim iKeyAscii As Short = Asc(e.KeyChar)
        If ((iKeyAscii < 44 Or iKeyAscii > 44) And (iKeyAscii < 48 Or iKeyAscii > 57)) And iKeyAscii <> 46 And iKeyAscii <> 8 Then
            iKeyAscii = 0
            e.KeyChar = Chr(iKeyAscii)
        End If
    End Sub

    ''' <summary>
    ''' This is the same key filter as the Met_1 box, repeated unchanged for each number box.
    ''' </summary>
    Private Sub Met_2TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Met_2TextBox.KeyPress
        Dim iKeyAscii As Short = Asc(e.KeyChar)
        If ((iKeyAscii < 44 Or iKeyAscii > 44) And (iKeyAscii < 48 Or iKeyAscii > 57)) And iKeyAscii <> 46 And iKeyAscii <> 8 Then
            iKeyAscii = 0
            e.KeyChar = Chr(iKeyAscii)
        End If
    End Sub

    Private Sub Met_3TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Met_3TextBox.KeyPress
        Dim iKeyAscii As Short = Asc(e.KeyChar)
        If ((iKeyAscii < 44 Or iKeyAscii > 44) And (iKeyAscii < 48 Or iKeyAscii > 57)) And iKeyAscii <> 46 And iKeyAscii <> 8 Then
            iKeyAscii = 0
            e.KeyChar = Chr(iKeyAscii)
        End If
    End Sub

    Private Sub Met_4TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Met_4TextBox.KeyPress
        Dim iKeyAscii As Short = Asc(e.KeyChar)
        If ((iKeyAscii < 44 Or iKeyAscii > 44) And (iKeyAscii < 48 Or iKeyAscii > 57)) And iKeyAscii <> 46 And iKeyAscii <> 8 Then
            iKeyAscii = 0
            e.KeyChar = Chr(iKeyAscii)
        End If
    End Sub

    Private Sub Met_5TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Met_5TextBox.KeyPress
        Dim iKeyAscii As Short = Asc(e.KeyChar)
        If ((iKeyAscii < 44 Or iKeyAscii > 44) And (iKeyAscii < 48 Or iKeyAscii > 57)) And iKeyAscii <> 46 And iKeyAscii <> 8 Then
            iKeyAscii = 0
            e.KeyChar = Chr(iKeyAscii)
        End If
    End Sub

    Private Sub Tax_1TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tax_1TextBox.KeyPress
        Dim iKeyAscii As Short = Asc(e.KeyChar)
        If ((iKeyAscii < 44 Or iKeyAscii > 44) And (iKeyAscii < 48 Or iKeyAscii > 57)) And iKeyAscii <> 46 And iKeyAscii <> 8 Then
            iKeyAscii = 0
            e.KeyChar = Chr(iKeyAscii)
        End If
    End Sub

    Private Sub Tax_2TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tax_2TextBox.KeyPress
        Dim iKeyAscii As Short = Asc(e.KeyChar)
        If ((iKeyAscii < 44 Or iKeyAscii > 44) And (iKeyAscii < 48 Or iKeyAscii > 57)) And iKeyAscii <> 46 And iKeyAscii <> 8 Then
            iKeyAscii = 0
            e.KeyChar = Chr(iKeyAscii)
        End If
    End Sub

    Private Sub Tax_3TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tax_3TextBox.KeyPress
        Dim iKeyAscii As Short = Asc(e.KeyChar)
        If ((iKeyAscii < 44 Or iKeyAscii > 44) And (iKeyAscii < 48 Or iKeyAscii > 57)) And iKeyAscii <> 46 And iKeyAscii <> 8 Then
            iKeyAscii = 0
            e.KeyChar = Chr(iKeyAscii)
        End If
    End Sub

    ''' <summary>
    ''' The Load handler has no steps, so the controls are not filled here.
    ''' </summary>
    Private Sub LocationEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
