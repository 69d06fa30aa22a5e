' Part of the Create form. It restores the form's controls from the per-user settings store,
' builds previous/next arrow links for product pages, prepares the shopping-cart HTML fragments
' and rewrites locale-formatted amounts in US form. Every setting is read with GetSetting under
' the application title and the "Settings" section. Product navigation re-sorts
' ProductsBindingSource, moves its current row to find neighbours, then sets the sort back to
' "Position". GetCartInfo stores its markup in the form-level fields vCartInfo and vCartFirstPage
' rather than returning it.
Imports System.Data.SqlClient

Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.Core
Imports System.Drawing.Printing

Partial Public Class Create
    Inherits Form

#Region "Settings"
    ''' <summary>
    ''' Restores each control from its saved string. Check boxes change only when the stored value
    ''' is exactly "True" or "False", and any other value leaves the state set in the designer. Text
    ''' settings fall back to a fixed default when nothing is stored. The key for each control
    ''' usually matches its name, and the values are re-read with GetSetting in each branch instead
    ''' of being cached.
    ''' </summary>
    Public Sub LoadingSettings()
        'Settings
        If GetSetting(My.Application.Info.Title, "Settings", "ckOptimizeSearch") = "True" Then
            ckOptimizeSearch.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "ckOptimizeSearch") = "False" Then
            ckOptimizeSearch.Checked = False
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "ckDisableToolbar") = "True" Then
            ckDisableToolbar.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "ckDisableToolbar") = "False" Then
            ckDisableToolbar.Checked = False
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "chkCategoriesName") = "True" Then
            chkCategoriesName.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "chkCategoriesName") = "False" Then
            chkCategoriesName.Checked = False
        End If

        If GetSetting(My.Application.Info.Title, "Settings", "chkStretchLogo") = "True" Then
            chkStretchLogo.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "chkStretchLogo") = "False" Then
            chkStretchLogo.Checked = False
        End If

        If GetSetting(My.Application.Info.Title, "Settings", "ckCategoryName") = "True" Then
            ckCategoryName.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "ckCategoryName") = "False" Then
            ckCategoryName.Checked = False
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "ckTotalProCategory") = "True" Then
            ckTotalProCategory.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "ckTotalProCategory") = "False" Then
            ckTotalProCategory.Checked = False
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "chkItem") = "True" Then
            chkItem.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "chkItem") = "False" Then
            chkItem.Checked = False
        End If

        If GetSetting(My.Application.Info.Title, "Settings", "chkName") = "True" Then
            chkName.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "chkName") = "False" Then
            chkName.Checked = False
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "chkMsrp") = "True" Then
            chkMsrp.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "chkMsrp") = "False" Then
            chkMsrp.Checked = False
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "chkSales") = "True" Then
            chkSales.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "chkSales") = "False" Then
            chkSales.Checked = False
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "chkGeneralTotal") = "True" Then
            chkGeneralTotal.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "chkGeneralTotal") = "False" Then
            chkGeneralTotal.Checked = False
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "chkTotal") = "True" Then
            chkTotal.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "chkTotal") = "False" Then
            chkTotal.Checked = False
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "chkCategory") = "True" Then
            chkCategory.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "chkCategory") = "False" Then
            chkCategory.Checked = False
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "chkSmallFont") = "True" Then
            chkSmallFont.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "chkSmallFont") = "False" Then
            chkSmallFont.Checked = False
        End If

        ' An empty value means nothing is stored, so the menu style defaults to "Tree View Menu".
        ' Otherwise the stored text is assigned unchanged.
        If GetSetting(My.Application.Info.Title, "Settings", "StyleMenuComboBox") = "" Then
            StyleMenuComboBox.Text = "Tree View Menu"
        Else
            StyleMenuComboBox.Text = GetSetting(My.Application.Info.Title, "Settings", "StyleMenuComboBox")
        End If

        If GetSetting(My.Application.Info.Title, "Settings", "DropDownInsertSubChk") = "True" Then
            DropDownInsertSubChk.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "DropDownInsertSubChk") = "False" Then
            DropDownInsertSubChk.Checked = False
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "DropDownBold") = "True" Then
            DropDownBold.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "DropDownBold") = "False" Then
            DropDownBold.Checked = False
        End If

        ' The font-size defaults are strings in the same "level (points)" form the combo boxes
        ' display, for example "2 (10pt)".
        If GetSetting(My.Application.Info.Title, "Settings", "DropDownFontSize") = "" Then
            DropDownFontSize.Text = "2 (10pt)"
        Else
            DropDownFontSize.Text = GetSetting(My.Application.Info.Title, "Settings", "DropDownFontSize")
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "MenuTitleDropDown") = "" Then
            MenuTitleDropDown.Text = "Select a Category"
        Else
            MenuTitleDropDown.Text = GetSetting(My.Application.Info.Title, "Settings", "MenuTitleDropDown")
        End If

        If GetSetting(My.Application.Info.Title, "Settings", "CloseOpenCheckBox") = "True" Then
            CloseOpenCheckBox.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "CloseOpenCheckBox") = "False" Then
            CloseOpenCheckBox.Checked = False
        End If

        If GetSetting(My.Application.Info.Title, "Settings", "RolloverMenuColor") = "" Then
            RolloverMenuColor.Text = "Template Color"
        Else
            RolloverMenuColor.Text = GetSetting(My.Application.Info.Title, "Settings", "RolloverMenuColor")
        End If

        ' The speed and height settings are kept and restored as text, so no numeric check happens
        ' here.
        If GetSetting(My.Application.Info.Title, "Settings", "PulldownSpeed") = "" Then
            PulldownSpeed.Text = "5"
        Else
            PulldownSpeed.Text = GetSetting(My.Application.Info.Title, "Settings", "PulldownSpeed")
        End If

        If GetSetting(My.Application.Info.Title, "Settings", "CloseOpenCheckPulldown") = "True" Then
            CloseOpenCheckPulldown.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "CloseOpenCheckPulldown") = "False" Then
            CloseOpenCheckPulldown.Checked = False
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "PulldownMenuColor") = "" Then
            PulldownMenuColor.Text = "Template Color"
        Else
            PulldownMenuColor.Text = GetSetting(My.Application.Info.Title, "Settings", "PulldownMenuColor")
        End If

        ' The value is read under the key MenuTitleTextBox, not the control's name
        ' TreeViewMenuTitle. Code that stores this title has to use that key for it to come back.
        If GetSetting(My.Application.Info.Title, "Settings", "MenuTitleTextBox") = "" Then
            TreeViewMenuTitle.Text = "Products Categories"
        Else
            TreeViewMenuTitle.Text = GetSetting(My.Application.Info.Title, "Settings", "MenuTitleTextBox")
        End If

        If GetSetting(My.Application.Info.Title, "Settings", "TreeViewFontSize") = "" Then
            TreeViewFontSize.Text = "3 (12pt)"
        Else
            TreeViewFontSize.Text = GetSetting(My.Application.Info.Title, "Settings", "TreeViewFontSize")
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "TreeViewBold") = "True" Then
            TreeViewBold.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "TreeViewBold") = "False" Then
            TreeViewBold.Checked = False
        End If


        If GetSetting(My.Application.Info.Title, "Settings", "RolloverFontSize") = "" Then
            RolloverFontSize.Text = "3 (12pt)"
        Else
            RolloverFontSize.Text = GetSetting(My.Application.Info.Title, "Settings", "RolloverFontSize")
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "RolloverHeight") = "" Then
            RolloverHeight.Text = "5"
        Else

            RolloverHeight.Text = GetSetting(My.Application.Info.Title, "Settings", "RolloverHeight")
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "RolloverBold") = "True" Then
            RolloverBold.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "RolloverBold") = "False" Then
            RolloverBold.Checked = False
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "StandardFontSize") = "" Then
            StandardFontSize.Text = "2 (10pt)"
        Else
            StandardFontSize.Text = GetSetting(My.Application.Info.Title, "Settings", "StandardFontSize")
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "StandardHeight") = "" Then
            StandardHeight.Text = "0"
        Else
            StandardHeight.Text = GetSetting(My.Application.Info.Title, "Settings", "StandardHeight")
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "StandardBold") = "True" Then
            StandardBold.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "StandardBold") = "False" Then
            StandardBold.Checked = False
        End If
        If GetSetting(My.Application.Info.Title, "Settings", "StandardMenuColor") = "" Then
            StandardMenuColor.Text = "Template Color"
        Else
            StandardMenuColor.Text = GetSetting(My.Application.Info.Title, "Settings", "StandardMenuColor")
        End If

        ' With no stored language the combo box shows "English". vLanguage, which GetCartInfo
        ' tests for "Portuguese", is not set here.
        If GetSetting(My.Application.Info.Title, "Settings", "languageComboBox") = "" Then
            languageComboBox.Text = "English"
        Else
            languageComboBox.Text = GetSetting(My.Application.Info.Title, "Settings", "languageComboBox")
        End If

        ' Preview is checked first as the fallback. The If chain then checks only the first of the
        ' five keys whose stored value is "True", in the order UploadNew, UploadAll, Prview,
        ' CloseProgram, DoNothig, so when none is "True" Preview stays checked.
        PrviewRadioButton.Checked = True
        If GetSetting(My.Application.Info.Title, "Settings", "UploadNewRadioButton") = "True" Then
            UploadNewRadioButton.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "UploadAllRadioButton") = "True" Then
            UploadAllRadioButton.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "PrviewRadioButton") = "True" Then
            PrviewRadioButton.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "CloseProgramRadioButton") = "True" Then
            CloseProgramRadioButton.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "DoNothigRadioButton") = "True" Then
            DoNothigRadioButton.Checked = True
        End If

    End Sub
#End Region

#Region "Product Navigation"
    ''' <summary>
    ''' Returns an HTML fragment with a left arrow linking to the previous product's page and a
    ''' right arrow linking to the next one, in "CatCtrl, Position" order. Pages are named
    ''' "&lt;ID&gt;.html". For sorted IDs 7, 12, 9 and vProductID 12, the result is the left-arrow
    ''' link to 7.html, a "|" separator, then the right-arrow link to 9.html. If anything throws,
    ''' the partly built string is returned and the sort set at the start stays in place.
    ''' </summary>
    Public Function GetNextProductURL(ByVal vProductID As Integer, ByVal vCatCtrl As Integer) As String
        GetNextProductURL = ""
        Dim vLinkBack As String
        Dim vProductIDnext As String = ""
        Dim vProductIDback As String = ""
        ' The separator goes between the two arrows. It is cleared when there is no back link, so
        ' a first product gets only the right arrow with no leading bar.
        vLinkBack = "<font size=""2"" face=""Verdana"">|</font>"
        Try
            ' The sort is applied before Find, so the position returned refers to the row's place
            ' in this ordering.
            ProductsBindingSource.Sort = "CatCtrl, Position"
            ProductsBindingSource.Position = ProductsBindingSource.Find("ID", vProductID)
            ProductsBindingSource.Position = ProductsBindingSource.Find("ID", vProductID)
            ' On the first row MovePrevious does not move, so Current is still the same product.
            ' The comparison below detects this, and no back link is made.
            ProductsBindingSource.MovePrevious()
            If Not IsDBNull(ProductsBindingSource.Current("ID")) Then
                vProductIDback = ProductsBindingSource.Current("ID")
            End If
            ' Val turns the stored ID string back into a number for comparison with the integer
            ' argument.
            If Val(vProductIDback) <> vProductID Then
                GetNextProductURL = "<a href=""" & vProductIDback & ".html""><img border=""0"" src=""arrows_left.gif""></a>"
            Else
                vLinkBack = ""
            End If
            ' The product is located again because MovePrevious moved the current row away from
            ' it.
            ProductsBindingSource.Position = ProductsBindingSource.Find("ID", vProductID)
            ProductsBindingSource.Position = ProductsBindingSource.Find("ID", vProductID)
            ' On the last row MoveNext stays put, the IDs match, and the right arrow is left out.
            ProductsBindingSource.MoveNext()
            If Not IsDBNull(ProductsBindingSource.Current("ID")) Then
                vProductIDnext = ProductsBindingSource.Current("ID")
            End If
            If Val(vProductIDnext) <> vProductID Then
                GetNextProductURL = GetNextProductURL & vLinkBack & "<a href=""" & vProductIDnext & ".html""><img border=""0"" src=""arrows_right.gif""></a>"
            End If
            ' The filter is cleared and the sort returns to "Position", the ordering other code on
            ' this binding source works with.
            ProductsBindingSource.RemoveFilter()
            ProductsBindingSource.Sort = "Position"
        Catch ex As Exception

        End Try
    End Function
#End Region

    ''' <summary>
    ''' Fills vCartInfo with a script that writes the cart table when the page loads, and
    ''' vCartFirstPage with a static table showing a zero total. When CreateType's selected index is
    ''' 1, both fields are set to empty strings so no cart markup is produced.
    ''' </summary>
    Public Sub GetCartInfo()
        If CreateType.SelectedIndex = 1 Then
            vCartInfo = ""
            vCartFirstPage = ""
            Exit Sub
        End If
        ' The script reads the cart from arrays in the parent frame. bill_ix is the item count,
        ' bill_arr1 holds names cut to 15 characters, bill_arr2 holds prices and bill_arr3 holds
        ' quantities. Each line total is price times quantity, passed through the parent's
        ' round_amount and formatCurrency. A row whose bill_item_ix entry is null gets an empty
        ' cell instead of a delete icon.
        vCartInfo = "<script language=""JavaScript"">" & vbCrLf & _
        "<!--" & vbCrLf & _
        "document.write(""<div align='center'>"");" & vbCrLf & _
        "document.write(""	<table border='0' width='200' id='table1' cellpadding='0'>"");" & vbCrLf & _
        "for(var i = 0; i < parent.bill_ix; i++)" & vbCrLf & _
        "{" & vbCrLf & _
        "document.write(""		<tr>"");" & vbCrLf & _
        "document.write(""			<td><font style='font-size: 11px;' face='Arial' color='#FFFFFF'>""+parent.bill_arr3[i]+""x</font></td>"");" & vbCrLf & _
        "document.write(""			<td><b><font face='Arial' style='font-size: 11px;' color='#FFFFFF'>""+parent.bill_arr1[i].substring(0,15)+""...</font></b></td>"");" & vbCrLf & _
        "document.write(""			<td align='right'><font face='Arial' style='font-size: 11px;' color='#FFFFFF'>""+parent.formatCurrency(parent.round_amount(parent.bill_arr2[i]*parent.bill_arr3[i]))+""</font></td>"");" & vbCrLf & _
        "	if (parent.bill_item_ix[i] == null){" & vbCrLf & _
        "		document.write(""			<td></td>"");" & vbCrLf & _
        "	}else{" & vbCrLf & _
        "		document.write(""			<td align='right'><a onClick=parent.delete_cart(""+parent.bill_item_ix[i]+"") href='#'><img border='0' src='del.gif' width='11' height='13'></a></td>"");" & vbCrLf & _
        "	}" & vbCrLf & _
        "	document.write(""		</tr>"");" & vbCrLf & _
        "}" & vbCrLf & _
        "document.write(""		<tr>"");" & vbCrLf & _
        "document.write(""			<td colspan='4' bgcolor='#FFFFFF'>"");" & vbCrLf & _
        "document.write(""			<img border='0' src='spac.gif' width='69' height='1'></td>"");" & vbCrLf & _
        "document.write(""		</tr>"");" & vbCrLf & _
        "document.write(""		<tr>"");" & vbCrLf & _
        "document.write(""			<td colspan='2'><font style='font-size: 11px;' face='Arial' color='#FFFFFF'>Total</font></td>"");" & vbCrLf & _
        "document.write(""			<td align='right'><b><font face='Arial' style='font-size: 11px;' color='#FFFFFF'>""+parent.formatCurrency(parent.round_amount(parent.total_price))+""</font></b></td>"");" & vbCrLf & _
        "document.write(""			<td>&nbsp;</td>"");" & vbCrLf & _
        "document.write(""		</tr>"");" & vbCrLf & _
        "document.write(""	</table>"");" & vbCrLf & _
        "document.write(""</div>"");" & vbCrLf & _
        "// -->" & vbCrLf & _
        "</script>" & vbCrLf

        ' The zero placeholder for the first-page total uses a decimal comma for Portuguese
        ' ("0,00") and a dot ("0.00") otherwise.
        Dim vMoneyFormat As String = "0.00"
        If vLanguage = "Portuguese" Then vMoneyFormat = "0,00"

        ' Static markup shows the empty-cart total before any script runs. It keeps the 200-pixel
        ' table width and the white spacer row used in vCartInfo.
        vCartFirstPage = "<table id=""table1"" border=""0"" cellPadding=""0"" width=""200"">" & vbCrLf & _
        "	<tr>" & vbCrLf & _
        "		<td bgColor=""#ffffff"" colSpan=""3"" style=""font-style: normal; font-variant: normal; font-weight: normal; font-size: 12.5pt"">" & vbCrLf & _
        "		<img border=""0"" src=""spac.gif"" width=""69"" height=""1""></td>" & vbCrLf & _
        "	</tr>" & vbCrLf & _
        "	<tr>" & vbCrLf & _
        "		<td style=""font-style: normal; font-variant: normal; font-weight: normal; font-size: 12.5pt"">" & vbCrLf & _
        "		<font style=""FONT-SIZE: 11px"" color=""#ffffff"" face=""Arial"">Total</font></td>" & vbCrLf & _
        "		<td align=""right"" style=""font-style: normal; font-variant: normal; font-weight: normal; font-size: 12.5pt"">" & vbCrLf & _
        "		<b><font style=""FONT-SIZE: 11px"" color=""#ffffff"" face=""Arial"">" & vMoneyFormat & "</font></b></td>" & vbCrLf & _
        "		<td style=""font-style: normal; font-variant: normal; font-weight: normal; font-size: 12.5pt"">" & vbCrLf & _
        "		&nbsp;</td>" & vbCrLf & _
        "	</tr>" & vbCrLf & _
        "</table>" & vbCrLf

    End Sub

    ''' <summary>
    ''' Assumes the last three characters are a decimal separator followed by two cent digits. The
    ''' part before them has its grouping characters stripped, and the separator becomes a dot. For
    ''' example, "1.234,56" splits into "1.234" and ",56" and returns "1234.56", while "1 234-50"
    ''' returns "1234.50". Input shorter than three characters gives Mid a negative length, which
    ''' raises an exception.
    ''' </summary>
    Public Function FixToUsNumer(ByVal NumberString As String) As String
        Dim NumberDec As String = Mid(NumberString, 1, Len(NumberString) - 3)
        Dim CurrencyCents As String = Mid(NumberString, Len(NumberString) - 2, 3)

        ' Removes comma, dot, space and apostrophe thousands separators, so both "1,234" and
        ' "1'234" become "1234".
        NumberDec = Replace(NumberDec, ",", "")
        NumberDec = Replace(NumberDec, ".", "")
        NumberDec = Replace(NumberDec, " ", "")
        NumberDec = Replace(NumberDec, "'", "")

        ' Only the separator inside the last three characters is rewritten as a dot. A dot already
        ' there is kept, and digits are unchanged.
        CurrencyCents = Replace(CurrencyCents, ",", ".")
        CurrencyCents = Replace(CurrencyCents, "/", ".")
        CurrencyCents = Replace(CurrencyCents, "-", ".")

        Return NumberDec & CurrencyCents
    End Function


End Class
