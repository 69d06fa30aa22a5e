' Builds a ready-made HTML form from a template picked by its display text and inserts it into the
' page being edited, as one more part of the PageEditor form. A click on AddFormButton reads
' FormTemplate.Text and matches it against ten literal names: five layouts (contact v1, contact
' v2, return request, retailer registration, testimonial), each with an English and a Portuguese
' version. The matching branch assigns one long concatenated markup string. That string goes to
' AxHTMLed1 at the cursor, and focus then returns to FormTemplate. Nothing is kept between clicks
' and nothing is read back from the edited page, so each click is independent.
Partial Public Class PageEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Click handler wired through Handles AddFormButton.Click; sender and e are not read. The
    ''' result depends only on FormTemplate.Text at the moment of the click, and each click inserts
    ''' a fresh copy of the chosen markup. Clicking twice with the same template puts two forms in
    ''' the page that share the same table id (for example two elements with id table1), since the
    ''' id is a fixed literal in each branch. Each of the ten branches reproduces the same shell: an
    ''' outer frame table, the WEB-START/WEB-END marker comments, and an inner table with bgcolor
    ''' #F7F5F2 and cellspacing 5. A change to that shell has to be repeated in every branch.
    ''' </summary>
    Private Sub AddFormButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddFormButton.Click
        ' Starts as an empty string so that formcode holds a defined value on every path. If
        ' FormTemplate.Text matches none of the ten literals below, no branch assigns it, and this
        ' initial value is still passed to InsertAtCursor at the end of the method.
        Dim formcode As String = ""

        ' The If/ElseIf chain compares the whole Text of FormTemplate with each literal using =,
        ' and the first equal literal wins. A template name must therefore match character for
        ' character, including the space before "v1" or "v2". Renaming an entry in FormTemplate
        ' without renaming the literal here makes that entry fall through to the unassigned path.
        ' The English and Portuguese versions of a layout use the same table id (table1 to
        ' table5), so the id identifies the layout, not the language.
        If FormTemplate.Text = "Contact Us v1" Then

            ' English contact form, layout 1: a centred heading row spanning both columns (colspan
            ' 2, font size 4), then labelled rows for name and email (text inputs of size 26) and
            ' a Message textarea (class form_2, 6 rows by 33 columns). A last right-aligned row
            ' holds submit B1 and reset B2. Every concatenated piece ends with vbCrLf, so the 30
            ' pieces here become 30 lines of markup in the page source. The vbTab prefixes only
            ' indent that source and do not change how it renders.
            formcode = "<TABLE class=frame cellSpacing=0 cellPadding=0 border=0><tr><td>" & vbCrLf & _
                        "<!--WEB-START-FORM-SCS-->" & vbCrLf & _
                        "<table border=""0"" id=""table1"" cellspacing=""5"" bgcolor=""#F7F5F2"">" & vbCrLf & _
                        "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" valign=""top"">" & vbCrLf & _
                        vbTab & vbTab & "<p align=""center""><font face=""Verdana"" size=""4"">Contact Us</font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Your Name:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""name"" type=""text"" size=""26""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">E-mail Address:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""email"" type=""text"" size=""26""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Message:</font><p>&nbsp;</td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<textarea name=""Message"" class=""form_2"" rows=""6"" cols=""33""></textarea></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" align=""right""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""submit"" value=""Submit"" name=""B1"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""reset"" value=""Reset"" name=""B2""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        "</table>" & vbCrLf & _
                        "<!--WEB-END-FORM-SCS-->" & vbCrLf & _
                        "</td></tr></table>" & vbCrLf

        ElseIf FormTemplate.Text = "Fale Conosco v1" Then

            ' Portuguese copy of layout 1, with the same table id (table1), sizes and structure as
            ' the English branch above; only visible text and some field names change. The
            ' submitted keys become nome and Mensagem instead of name and Message, while email, B1
            ' and B2 keep the same names. Anything that reads submissions from both language
            ' versions therefore sees different keys for the same fields. The button captions
            ' change to Enviar and Resetar, but their name attributes stay B1 and B2.
            formcode = "<TABLE class=frame cellSpacing=0 cellPadding=0 border=0><tr><td>" & vbCrLf & _
                        "<!--WEB-START-FORM-SCS-->" & vbCrLf & _
                        "<table border=""0"" id=""table1"" cellspacing=""5"" bgcolor=""#F7F5F2"">" & vbCrLf & _
                        "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" valign=""top"">" & vbCrLf & _
                        vbTab & vbTab & "<p align=""center""><font face=""Verdana"" size=""4"">Fale Conosco</font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Seu Nome:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""nome"" type=""text"" size=""26""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Endereço de E-mail:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""email"" type=""text"" size=""26""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Mensagem:</font><p>&nbsp;</td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<textarea name=""Mensagem"" class=""form_2"" rows=""6"" cols=""33""></textarea></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" align=""right""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""submit"" value=""Enviar"" name=""B1"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""reset"" value=""Resetar"" name=""B2""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        "</table>" & vbCrLf & _
                        "<!--WEB-END-FORM-SCS-->" & vbCrLf & _
                        "</td></tr></table>" & vbCrLf

        ElseIf FormTemplate.Text = "Contact Us v2" Then

            ' English contact form, layout 2 (table id table2). It adds two rows to layout 1: a
            ' Company text input of size 26 and a Purpose drop-down. Because the select has
            ' size="1", the browser shows it as a one-line drop-down. Its four option elements
            ' have no value attribute, so the browser submits the option text itself; choosing the
            ' third option sends Purpose=Sales. The name label reads "Name:" here rather than
            ' "Your Name:". The email input and the Message textarea match layout 1.
            formcode = "<TABLE class=frame cellSpacing=0 cellPadding=0 border=0><tr><td>" & vbCrLf & _
                        "<!--WEB-START-FORM-SCS-->" & vbCrLf & _
                        "<table border=""0"" id=""table2"" cellspacing=""5"" bgcolor=""#F7F5F2"">" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" valign=""top"">" & vbCrLf & _
                        vbTab & vbTab & "<p align=""center""><font face=""Verdana"" size=""4"">Contact Us</font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Name:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""name"" type=""text"" size=""26""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Company:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Company"" type=""text"" size=""26""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">E-mail Address:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""email"" type=""text"" size=""26""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Contact purpose:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><select size=""1"" name=""Purpose"">" & vbCrLf & _
                        vbTab & vbTab & "<option>Feedback</option>" & vbCrLf & _
                        vbTab & vbTab & "<option>Support</option>" & vbCrLf & _
                        vbTab & vbTab & "<option>Sales</option>" & vbCrLf & _
                        vbTab & vbTab & "<option>Other</option>" & vbCrLf & _
                        vbTab & vbTab & "</select></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Message:</font><p>&nbsp;</td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<textarea name=""Message"" class=""form_2"" rows=""6"" cols=""33""></textarea></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" align=""right""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""submit"" value=""Submit"" name=""B1"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""reset"" value=""Reset"" name=""B2""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        "</table>" & vbCrLf & _
                        "<!--WEB-END-FORM-SCS-->" & vbCrLf & _
                        "</td></tr></table>" & vbCrLf

        ElseIf FormTemplate.Text = "Fale Conosco v2" Then

            ' Portuguese copy of layout 2, sharing id table2, with keys nome, Empresa, email,
            ' Motivo and Mensagem. As in the English version, the Motivo options carry no value
            ' attribute, so the Portuguese option text is exactly what gets submitted. Editing an
            ' option's wording therefore also changes the submitted value. The E-mail label string
            ' ends with a trailing space inside the font tag, unlike the other branches; it
            ' renders as collapsed whitespace.
            formcode = "<TABLE class=frame cellSpacing=0 cellPadding=0 border=0><tr><td>" & vbCrLf & _
                        "<!--WEB-START-FORM-SCS-->" & vbCrLf & _
                        "<table border=""0"" id=""table2"" cellspacing=""5"" bgcolor=""#F7F5F2"">" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" valign=""top"">" & vbCrLf & _
                        vbTab & vbTab & "<p align=""center""><font face=""Verdana"" size=""4"">Fale Conosco</font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Nome:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""nome"" type=""text"" size=""26""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Empresa:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Empresa"" type=""text"" size=""26""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Endereço de E-mail: </font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""email"" type=""text"" size=""26""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Motivo do Contato:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><select size=""1"" name=""Motivo"">" & vbCrLf & _
                        vbTab & vbTab & "<option>Sugestões</option>" & vbCrLf & _
                        vbTab & vbTab & "<option>Supporte</option>" & vbCrLf & _
                        vbTab & vbTab & "<option>Venda</option>" & vbCrLf & _
                        vbTab & vbTab & "<option>Outro</option>" & vbCrLf & _
                        vbTab & vbTab & "</select></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Mensagem:</font><p>&nbsp;</td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<textarea name=""Mensagem"" class=""form_2"" rows=""6"" cols=""33""></textarea></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" align=""right""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""submit"" value=""Enviar"" name=""B1"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""reset"" value=""Resetar"" name=""B2""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        "</table>" & vbCrLf & _
                        "<!--WEB-END-FORM-SCS-->" & vbCrLf & _
                        "</td></tr></table>" & vbCrLf

        ElseIf FormTemplate.Text = "RMA Request" Then

            ' English return-request form (table id table3). It collects name, OrderNumber,
            ' Amount, Address, City, State, ZipCode, Phone and email, then a Reasons textarea.
            ' Input widths follow a pattern: free-text fields such as name, Address and City use
            ' size 36; short codes and numbers such as OrderNumber, Amount, State, ZipCode and
            ' Phone use size 12; email keeps the shared 26. State and ZipCode share one table
            ' cell, separated by a second label, so the row stays two columns wide. The textarea
            ' label is split across two source lines with a br tag, giving two visible lines.
            formcode = "<TABLE class=frame cellSpacing=0 cellPadding=0 border=0><tr><td>" & vbCrLf & _
                        "<!--WEB-START-FORM-SCS-->" & vbCrLf & _
                        "<table border=""0"" id=""table3"" cellspacing=""5"" bgcolor=""#F7F5F2"">" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" valign=""top"">" & vbCrLf & _
                        vbTab & vbTab & "<p align=""center""><font face=""Verdana"" size=""4"">RMA Return Authorization</font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Name:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""name"" type=""text"" size=""36""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Order Number:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""OrderNumber"" type=""text"" size=""12""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Amount:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Amount"" type=""text"" size=""12""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Address</font><font face=""Verdana"" size=""2"">:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Address"" type=""text"" size=""36""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">City:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""City"" type=""text"" size=""36""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">State:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""State"" type=""text"" size=""12""> </font><font face=""Verdana"" size=""2"">Zip Code: </font>" & vbCrLf & _
                        vbTab & vbTab & "<font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""ZipCode"" type=""text"" size=""12""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Phone:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Phone"" type=""text"" size=""12""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">E-mail Address:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""email"" type=""text"" size=""26""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Describe why you are<br>" & vbCrLf & _
                        vbTab & vbTab & "sending back the item:</font><p>&nbsp;</td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<textarea name=""Reasons"" class=""form_2"" rows=""6"" cols=""33""></textarea></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" align=""right""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""submit"" value=""Submit"" name=""B1"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""reset"" value=""Reset"" name=""B2""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        "</table>" & vbCrLf & _
                        "<!--WEB-END-FORM-SCS-->" & vbCrLf & _
                        "</td></tr></table>" & vbCrLf


        ElseIf FormTemplate.Text = "Pedido de Retorno" Then

            ' Portuguese return-request form, sharing id table3 and the same widths as the English
            ' branch. Submitted keys are Nome, Pedido, Valor, Address, Cidade, Estado, CEP,
            ' Telefone, email and Motivo. Key case differs between templates: Nome here, but nome
            ' in the Portuguese contact forms. Code that reads these keys must match each
            ' template's exact spelling. As in the English version, Estado and CEP sit in one
            ' cell, and the reason label is broken onto two lines with br.
            formcode = "<TABLE class=frame cellSpacing=0 cellPadding=0 border=0><tr><td>" & vbCrLf & _
                        "<!--WEB-START-FORM-SCS-->" & vbCrLf & _
                        "<table border=""0"" id=""table3"" cellspacing=""5"" bgcolor=""#F7F5F2"">" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" valign=""top"">" & vbCrLf & _
                        vbTab & vbTab & "<p align=""center""><font face=""Verdana"" size=""4"">Autorização de Retorno</font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Nome:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Nome"" type=""text"" size=""36""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Número do Pedido:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Pedido"" type=""text"" size=""12""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Valor:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Valor"" type=""text"" size=""12""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Endereço:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Address"" type=""text"" size=""36""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Cidade:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Cidade"" type=""text"" size=""36""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Estado:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Estado"" type=""text"" size=""12""> </font><font face=""Verdana"" size=""2"">CEP: </font>" & vbCrLf & _
                        vbTab & vbTab & "<font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""CEP"" type=""text"" size=""12""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Telefone:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Telefone"" type=""text"" size=""12""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Endereço de E-mail:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""email"" type=""text"" size=""26""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Descreva por que você<br>" & vbCrLf & _
                        vbTab & vbTab & "está retornando a item:</font><p>&nbsp;</td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<textarea name=""Motivo"" class=""form_2"" rows=""6"" cols=""33""></textarea></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" align=""right""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""submit"" value=""Enviar"" name=""B1"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""reset"" value=""Resetar"" name=""B2""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        "</table>" & vbCrLf & _
                        "<!--WEB-END-FORM-SCS-->" & vbCrLf & _
                        "</td></tr></table>" & vbCrLf

        ElseIf FormTemplate.Text = "Retailer Sign In" Then

            ' English retailer registration form (table id table4). It has no street address row;
            ' it collects Company and name (size 36), TaxID (size 18), City, State with ZipCode in
            ' one cell, BusinessPhone, YourMainBusiness, NumberStores, email, and a Comment
            ' textarea. Several labels are split across concatenated pieces, for example "Number
            ' of " then vbCrLf and tabs then "stores:". The browser collapses that line break and
            ' indentation into a single space, so the label renders as "Number of stores:".
            ' "Business" and "Phone" are split the same way and render as one phrase.
            formcode = "<TABLE class=frame cellSpacing=0 cellPadding=0 border=0><tr><td>" & vbCrLf & _
                        "<!--WEB-START-FORM-SCS-->" & vbCrLf & _
                        "<table border=""0"" id=""table4"" cellspacing=""5"" bgcolor=""#F7F5F2"">" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" valign=""top"">" & vbCrLf & _
                        vbTab & vbTab & "<p align=""center""><font face=""Verdana"" size=""4"">Retailer Sign In</font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Company:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Company"" type=""text"" size=""36""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Name:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""name"" type=""text"" size=""36""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Tax ID Number:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""TaxID"" type=""text"" size=""18""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">City:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""City"" type=""text"" size=""36""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">State:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""State"" type=""text"" size=""12""> </font><font face=""Verdana"" size=""2"">Zip Code: </font>" & vbCrLf & _
                        vbTab & vbTab & "<font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""ZipCode"" type=""text"" size=""12""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Business" & vbCrLf & _
                        vbTab & vbTab & "</font><font face=""Verdana"" size=""2"">Phone:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""BusinessPhone"" type=""text"" size=""12""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Your Main " & vbCrLf & _
                        vbTab & vbTab & "Business</font><font face=""Verdana"" size=""2"">:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""YourMainBusiness"" type=""text"" size=""36""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Number of " & vbCrLf & _
                        vbTab & vbTab & "stores:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""NumberStores"" type=""text"" size=""12""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">E-mail Address:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""email"" type=""text"" size=""26""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Comment:</font><p>&nbsp;</td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<textarea name=""Comment"" class=""form_2"" rows=""6"" cols=""33""></textarea></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" align=""right""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""submit"" value=""Submit"" name=""B1"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""reset"" value=""Reset"" name=""B2""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        "</table>" & vbCrLf & _
                        "<!--WEB-END-FORM-SCS-->" & vbCrLf & _
                        "</td></tr></table>" & vbCrLf

        ElseIf FormTemplate.Text = "Revendedores Registro" Then

            ' Portuguese retailer registration form, sharing id table4 and the same widths, with
            ' the tax field under the key CGC at size 18. Keys are Empresa, Nome, CGC, Cidade,
            ' Estado, CEP, Telefone, Negocio, NumeroLojas, email and Comentario. Unlike the
            ' English branch, every label fits in a single concatenated piece. Key names leave out
            ' the accents shown in the visible labels (Negocio and Comentario, against the labels
            ' with ó and á), so the accented text appears only on the page, not in the submitted
            ' field names.
            formcode = "<TABLE class=frame cellSpacing=0 cellPadding=0 border=0><tr><td>" & vbCrLf & _
                        "<!--WEB-START-FORM-SCS-->" & vbCrLf & _
                        "<table border=""0"" id=""table4"" cellspacing=""5"" bgcolor=""#F7F5F2"">" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" valign=""top"">" & vbCrLf & _
                        vbTab & vbTab & "<p align=""center""><font face=""Verdana"" size=""4"">Registro de Revendedores</font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Empresa:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Empresa"" type=""text"" size=""36""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Nome:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Nome"" type=""text"" size=""36""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Número do CGC:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""CGC"" type=""text"" size=""18""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Cidade:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Cidade"" type=""text"" size=""36""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Estado:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Estado"" type=""text"" size=""12""> </font><font face=""Verdana"" size=""2"">CEP: </font>" & vbCrLf & _
                        vbTab & vbTab & "<font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""CEP"" type=""text"" size=""12""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Telefone Comercial:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Telefone"" type=""text"" size=""12""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Seu negócio principal</font><font face=""Verdana"" size=""2"">:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Negocio"" type=""text"" size=""36""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Número de Lojas:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""NumeroLojas"" type=""text"" size=""12""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Endereço de E-mail:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""email"" type=""text"" size=""26""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Comentário:</font><p>&nbsp;</td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<textarea name=""Comentario"" class=""form_2"" rows=""6"" cols=""33""></textarea></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" align=""right""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""submit"" value=""Enviar"" name=""B1"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""reset"" value=""Resetar"" name=""B2""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        "</table>" & vbCrLf & _
                        "<!--WEB-END-FORM-SCS-->" & vbCrLf & _
                        "</td></tr></table>" & vbCrLf


        ElseIf FormTemplate.Text = "Send Testimonial" Then

            ' English testimonial form (table id table5). It reuses the shell of contact layout 1
            ' exactly: heading row, name and email inputs of size 26, one textarea of 6 by 33, and
            ' buttons B1 and B2. The only differences are the heading text and the textarea, which
            ' is named Testimonial instead of Message. Like layout 1, its first row tag is emitted
            ' without a leading tab, which affects only source indentation.
            formcode = "<TABLE class=frame cellSpacing=0 cellPadding=0 border=0><tr><td>" & vbCrLf & _
                        "<!--WEB-START-FORM-SCS-->" & vbCrLf & _
                        "<table border=""0"" id=""table5"" cellspacing=""5"" bgcolor=""#F7F5F2"">" & vbCrLf & _
                        "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" valign=""top"">" & vbCrLf & _
                        vbTab & vbTab & "<p align=""center""><font face=""Verdana"" size=""4"">Testimonial</font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Your Name:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""name"" type=""text"" size=""26""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">E-mail Address:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""email"" type=""text"" size=""26""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Testimonial:</font><p>&nbsp;</td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<textarea name=""Testimonial"" class=""form_2"" rows=""6"" cols=""33""></textarea></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" align=""right""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""submit"" value=""Submit"" name=""B1"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""reset"" value=""Reset"" name=""B2""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        "</table>" & vbCrLf & _
                        "<!--WEB-END-FORM-SCS-->" & vbCrLf & _
                        "</td></tr></table>" & vbCrLf

        ElseIf FormTemplate.Text = "Enviar Depoimento" Then

            ' Portuguese testimonial form, sharing id table5, with keys Nome, email and
            ' Depoimento. Its heading reads "Enviar Depoimento", matching the template name, while
            ' the English heading is just "Testimonial". The heading and labels are the only text
            ' that differs besides the field names and button captions; the layout, sizes and
            ' marker comments match the English branch.
            formcode = "<TABLE class=frame cellSpacing=0 cellPadding=0 border=0><tr><td>" & vbCrLf & _
                        "<!--WEB-START-FORM-SCS-->" & vbCrLf & _
                        "<table border=""0"" id=""table5"" cellspacing=""5"" bgcolor=""#F7F5F2"">" & vbCrLf & _
                        "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" valign=""top"">" & vbCrLf & _
                        vbTab & vbTab & "<p align=""center""><font face=""Verdana"" size=""4"">Enviar Depoimento</font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Seu Nome:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""Nome"" type=""text"" size=""26""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Endereço de E-mail:</font></td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<input name=""email"" type=""text"" size=""26""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"" size=""2"">Depoimento:</font><p>&nbsp;</td>" & vbCrLf & _
                        vbTab & vbTab & "<td valign=""top""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & "<textarea name=""Depoimento"" class=""form_2"" rows=""6"" cols=""33""></textarea></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        vbTab & "<tr>" & vbCrLf & _
                        vbTab & vbTab & "<td colspan=""2"" align=""right""><font face=""Verdana"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""submit"" value=""Enviar"" name=""B1"">" & vbCrLf & _
                        vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "<input type=""reset"" value=""Resetar"" name=""B2""></font></td>" & vbCrLf & _
                        vbTab & "</tr>" & vbCrLf & _
                        "</table>" & vbCrLf & _
                        "<!--WEB-END-FORM-SCS-->" & vbCrLf & _
                        "</td></tr></table>" & vbCrLf

        End If

        ' Hands the assembled markup to the AxHTMLed1 editor control at its current cursor
        ' position, with the insert type rmpHTML.ed_InsertType.rmp_InsertHTML. This call is
        ' reached after every click, whichever branch ran or if none ran, so the inserted content
        ' always comes from formcode as left by the chain above. Where the form lands in the page
        ' depends entirely on where the editor's cursor was before the button was pressed.
        AxHTMLed1.InsertAtCursor(formcode, rmpHTML.ed_InsertType.rmp_InsertHTML)
        ' Moves keyboard focus back to the FormTemplate control once the insert has run. The user
        ' can then pick another template and press the button again without first clicking back
        ' into the selector.
        FormTemplate.Focus()
    End Sub
End Class
