' Lets the user link one of three target fields (chosen by the text in TextBoxType:
' FORM_CONFIRMATION, PAYPAL_COMPLETE or PAYPAL_CANCEL) to a site page, either by picking an
' existing page or by generating a new one. On load the ExPages table is filled and filtered.
' SelectOK first switches the form to the page list, then copies the current row's URL into the
' target field. CreateButton instead drives the SitePages form to add, fill and save a new page,
' then writes that page's URL into the same target field. ButtonClear empties the target field.
' Any other TextBoxType value leaves every target field untouched.
Imports System.Resources
Imports System.Data.OleDb


Public Class GetConfirmationPage

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click

        Me.Close()

    End Sub

    Private Sub CreateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateButton.Click

        ' A blank or whitespace-only type skips page creation, but the form still closes.
        If Trim(Me.TextBoxType.Text) <> "" Then
            CreateMissingPage(Me.TextBoxType.Text)
        End If

        Me.Close()

    End Sub

    ''' <summary>
    ''' Derives the new page's ID as the highest existing ID plus one, and its Position as the row
    ''' count plus one. For example, IDs 1 to 5 give vID 6, type EXTRA6 and URL page6.html. With no
    ''' rows, vID keeps its default of 0 and the URL becomes page0.html.
    ''' </summary>
    Sub CreateMissingPage(ByVal vPageName As String)

        ' SitePages is shown as an MDI child first, so its binding source and bound controls are
        ' live before the new record is added and edited.
        SitePages.MdiParent = MDIMain
        SitePages.Show()

        'Order the pages by 'ID' number order
        SitePages.ExPagesBindingSource.Sort = "ID"

        Dim i, vID As Integer

        'Find the latest 'ID' number
        If SitePages.ExPagesBindingSource.Count > 0 Then
            ' With the sort on ID ascending, the last row holds the largest ID. Val turns it into
            ' a number, so a last ID of 12 gives vID 13.
            SitePages.ExPagesBindingSource.MoveLast()
            vID = Val(SitePages.ExPagesBindingSource.Current("ID")) + 1
        End If

        'Select the Position column for the sort
        SitePages.ExPagesBindingSource.Sort = "Position"

        ' The Position number below comes from the row count, not from the last Position value.
        ' With 4 rows, i is 5 whatever positions the rows already hold.
        SitePages.ExPagesBindingSource.MoveLast()

        'Save the latest 'Position' number
        i = SitePages.ExPagesBindingSource.Count + 1

        'Click Add New button
        SitePages.ExPagesBindingNavigator.AddNewItem.PerformClick()

        ' Lets pending UI messages run, so the add-new has taken effect before the following
        ' assignments fill the new row.
        Application.DoEvents()

        'Reset the checkboxes
        SitePages.HTMLCheckBox.Checked = False
        SitePages.HyperlinkCheckBox.Checked = False
        SitePages.TopLinkCheckBox.Checked = False
        SitePages.DisableLinkCheckBox.Checked = False

        'Update the Position box, then the ID box
        SitePages.PositionTextBox.Text = i
        SitePages.IDTextBox.Text = vID

        SitePages.IconPictureBox.Image = ImageFromFile(vAppPath & "\Page.bmp")

        SitePages.PageTextTextBox.Text = ""

        ' After the reset above, DisableLink is the only checkbox left checked on every generated
        ' page.
        SitePages.DisableLinkCheckBox.Checked = True

        ' Each branch sets the type EXTRA plus vID and the URL page plus vID .html. It then writes
        ' that URL into the same target field that SelectOK_Click and ButtonClear_Click use for
        ' this name. An unrecognised name still adds and saves a row with only ID, Position, icon
        ' and empty text.
        If vPageName = "FORM_CONFIRMATION" Then
            ' Only the exact value Portuguese selects Portuguese text; any other language gets
            ' English.
            If vLanguage = "Portuguese" Then
                SitePages.NameTextBox.Text = "Confirmação"
                SitePages.TypeTextBox.Text = "EXTRA" & vID
                SitePages.URLTextBox.Text = "page" & vID & ".html"
                SitePages.PageTextTextBox.Text = "<p align=" & Chr(34) & "center" & Chr(34) & "><font face=" & Chr(34) & "Verdana" & Chr(34) & "><br>Sua mensagem foi enviada com sucesso!</font><br><br><font size=" & Chr(34) & "2" & Chr(34) & ">Agradecemos o seu inquérito e nós estaremos em contato em breve.</font></p>"
            Else
                SitePages.NameTextBox.Text = "Confirmation"
                SitePages.TypeTextBox.Text = "EXTRA" & vID
                SitePages.URLTextBox.Text = "page" & vID & ".html"
                SitePages.PageTextTextBox.Text = "<p align=" & Chr(34) & "center" & Chr(34) & "><font face=" & Chr(34) & "Verdana" & Chr(34) & "><br>Your message has been successfully sent!</font><br><br><font size=" & Chr(34) & "2" & Chr(34) & ">We appreciate your inquiry and we’ll be in touch soon.</font></p>"
            End If

            ' The form confirmation URL goes to PageEditor, mirroring the FORM_CONFIRMATION branch
            ' in SelectOK_Click.
            PageEditor.ConfirmationTextBox.Text = "page" & vID & ".html"

        ElseIf vPageName = "PAYPAL_COMPLETE" Then

            If vLanguage = "Portuguese" Then
                SitePages.NameTextBox.Text = "Confirmação de Pagamento"
                SitePages.TypeTextBox.Text = "EXTRA" & vID
                SitePages.URLTextBox.Text = "page" & vID & ".html"
                SitePages.PageTextTextBox.Text = "<p align=" & Chr(34) & "center" & Chr(34) & "><font face=" & Chr(34) & "Verdana" & Chr(34) & "><br>Seu pagamento foi enviado com sucesso!<br></font></p>"
            Else
                SitePages.NameTextBox.Text = "Payment Confirmation"
                SitePages.TypeTextBox.Text = "EXTRA" & vID
                SitePages.URLTextBox.Text = "page" & vID & ".html"
                SitePages.PageTextTextBox.Text = "<p align=" & Chr(34) & "center" & Chr(34) & "><font face=" & Chr(34) & "Verdana" & Chr(34) & "><br>Your payment has been sent successfully!<br></font></p>"
            End If

            Application.DoEvents()

            ' The PayPal return page URL is stored in GroupName2TextBox; the cancel page uses
            ' GroupName3TextBox.
            GeneralInformation.GroupName2TextBox.Text = "page" & vID & ".html"

            Application.DoEvents()

            ' Raises GeneralInformation above the SitePages form shown earlier, so the updated
            ' field is visible.
            GeneralInformation.BringToFront()

        ElseIf vPageName = "PAYPAL_CANCEL" Then

            If vLanguage = "Portuguese" Then
                SitePages.NameTextBox.Text = "Confirmação de Cancelamento"
                SitePages.TypeTextBox.Text = "EXTRA" & vID
                SitePages.URLTextBox.Text = "page" & vID & ".html"
                ' The link runs history.go(-1), sending the browser back one page from the cancel
                ' page.
                SitePages.PageTextTextBox.Text = "<p align=" & Chr(34) & "center" & Chr(34) & "><font face=" & Chr(34) & "Verdana" & Chr(34) & "><br>Seu pagamento foi cancelado com sucesso!</font><br><br><a href=" & Chr(34) & "#" & Chr(34) & " OnClick=" & Chr(34) & "history.go(-1)" & Chr(34) & ">Se você clicou em cancelar por engano, apenas clique aqui para voltar ao Paypal.</a></p>"
            Else
                SitePages.NameTextBox.Text = "Cancel Confirmation"
                SitePages.TypeTextBox.Text = "EXTRA" & vID
                SitePages.URLTextBox.Text = "page" & vID & ".html"
                SitePages.PageTextTextBox.Text = "<p align=" & Chr(34) & "center" & Chr(34) & "><font face=" & Chr(34) & "Verdana" & Chr(34) & "><br>Your payment has been canceled successfully!</font><br><br><a href=" & Chr(34) & "#" & Chr(34) & " OnClick=" & Chr(34) & "history.go(-1)" & Chr(34) & ">If you click on cancel by mistake, just click here to go back to Paypal.</a></p>"
            End If

            Application.DoEvents()

            GeneralInformation.GroupName3TextBox.Text = "page" & vID & ".html"

            Application.DoEvents()

            GeneralInformation.BringToFront()

        End If

        ' Hands the filled record to SitePages.GoSave for saving.
        SitePages.GoSave()

        Application.DoEvents()

    End Sub

    Private Sub ExPagesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ExPagesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

    End Sub

    Private Sub GetConfirmationPage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ExPagesTableAdapter.Fill(Me.DemoStore6DataSet.ExPages)

        ' Only pages whose Hyperlink value is False are offered in the list.
        Me.ExPagesBindingSource.Filter = "Hyperlink = False"
        GroupBox1.Visible = True
        GroupBox2.Visible = False
    End Sub

    ''' <summary>
    ''' The button works in two stages. While its text is not Insert, it swaps to the list group,
    ''' hides CreateButton and relabels itself. Once it reads Insert, it copies the selected URL and
    ''' closes.
    ''' </summary>
    Private Sub SelectOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectOK.Click
        Dim vURL As String

        If SelectOK.Text = "Insert" Then 'Select Button
            ' With no selected row, nothing is copied and the form stays open.
            If Me.ExPagesBindingSource.Current Is Nothing Then Exit Sub
            vURL = ""

            ' A null URL is written as an empty string, which clears the target field.
            If Not IsDBNull(Me.ExPagesBindingSource.Current("URL")) Then
                vURL = Me.ExPagesBindingSource.Current("URL")
            End If

            If TextBoxType.Text = "PAYPAL_COMPLETE" Then 'Return Page
                GeneralInformation.GroupName2TextBox.Text = vURL
            ElseIf TextBoxType.Text = "PAYPAL_CANCEL" Then 'Cancel Page
                GeneralInformation.GroupName3TextBox.Text = vURL
            ElseIf TextBoxType.Text = "FORM_CONFIRMATION" Then 'Back Page
                PageEditor.ConfirmationTextBox.Text = vURL
            End If

            Me.Close()
        Else
            SelectOK.Text = "Insert"
            CreateButton.Visible = False
            GroupBox1.Visible = False
            GroupBox2.Visible = True

            ' Resizes the form to fit the list group shown in place of the first group.
            Me.Height = 315
        End If
    End Sub

    Private Sub ExPagesDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExPagesDataGridView.DoubleClick
        ' Runs the same two-stage logic, so a double-click inserts only once the button reads
        ' Insert.
        SelectOK_Click(sender, e)
    End Sub

    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        ' Empties the field that matches the current type, then closes; any other type just
        ' closes.
        If TextBoxType.Text = "FORM_CONFIRMATION" Then 'Back Page
            PageEditor.ConfirmationTextBox.Text = ""
        ElseIf TextBoxType.Text = "PAYPAL_COMPLETE" Then 'Return Page
            GeneralInformation.GroupName2TextBox.Text = ""
        ElseIf TextBoxType.Text = "PAYPAL_CANCEL" Then 'Cancel Page
            GeneralInformation.GroupName3TextBox.Text = ""
        End If

        Me.Close()
    End Sub

End Class
