' Builds the pieces of the generated web site that depend on the form's options: the HTML header
' of a product list, the menu's stylesheet and script tags, a zipped copy of the database, and
' saved user settings. GetListHead reads checkbox state and the first product record and returns
' an HTML fragment. StyleMenuJavascrip appends link and script tags to a page head it is given and
' writes the chosen menu's CSS file into the Out folder under vAppPath. BackupDataBase zips the
' file at vDataPath into that same Out folder. SavingSettings stores control values so they can be
' read back under the same keys.
Imports System.IO

Partial Public Class Create
    Inherits System.Windows.Forms.Form

#Region "Web Site Setup"
    ''' <summary>
    ''' Returns HTML for the list header: a title paragraph, a row with the date, a grey rule, then
    ''' a table of column captions and a row of spacer cells that fixes each column's width. The
    ''' fragment ends inside an open div and center element, so the caller must append the list rows
    ''' and close them. It clears ProductsBindingSource's filter and moves it to the first record,
    ''' which changes the position seen by any other code using that source.
    ''' </summary>
    Function GetListHead() As String
        Dim vFontSize As String
        Dim vCategoryFont As String
        Dim vText As String
        Dim vPrice As String
        Dim vSale As String
        Dim vMenu As String
        Dim vAux As String

        vAux = "<br>"
        vPrice = ""
        vSale = ""
        vFontSize = ""
        vCategoryFont = ""

        ' Small font gives 8pt and font size 1; otherwise 10pt and size 2. Only vCategoryFont is
        ' used in the markup below.
        If chkSmallFont.Checked = True Then
            vFontSize = "8pt"
            vCategoryFont = "size='1'"
        Else
            vFontSize = "10pt"
            vCategoryFont = "size='2'"
        End If

        ' The captions for the price columns come from the first record with no filter applied, so
        ' every list gets the same captions whatever filter was active.
        ProductsBindingSource.RemoveFilter()
        ProductsBindingSource.MoveFirst()

        ' A DBNull column leaves the caption empty, and the defaults below then apply.
        If Not IsDBNull(ProductsBindingSource.Current("txtRegular")) Then
            vPrice = ProductsBindingSource.Current("txtRegular")

        End If
        If Not IsDBNull(ProductsBindingSource.Current("txtSales")) Then
            vSale = ProductsBindingSource.Current("txtSales")

        End If

        ' Colons are stripped, so a stored caption such as "Regular:" shows as "Regular". A
        ' caption made only of colons becomes empty and falls back to the default.
        vPrice = Replace(vPrice, ":", "")
        vSale = Replace(vSale, ":", "")
        If vPrice = "" Then vPrice = "MSRP"
        If vSale = "" Then vSale = "Price"


        vMenu = "Shopping Cart System v" & String.Format(CStr(My.Application.Info.Version.Major), My.Application.Info.Version.Minor)
        vMenu = ""

        vText = ""

        ' The date cell uses Now converted to a string, so its format follows the machine's
        ' current culture settings.
        GetListHead = vAux & _
        "<p align='center'><strong><font face='Verdana' size='3' color='#000080'>" & vMenu & _
        "</font></strong></p> " & vbCrLf & _
        "<div align='center'><center> " & vbCrLf & _
        "<table border='0' width='100%' cellspacing='0' cellpadding='0'> " & vbCrLf & _
        "<tr><td width='50%'><font face='Arial' " & vCategoryFont & ">" & vText & _
        "</font></td> " & vbCrLf & _
        "<td width='50%'><p align='right'><font face='Arial' " & vCategoryFont & ">Date: " & Now & _
        "</font></td> " & vbCrLf & _
        "</tr><tr><td width='100%' colspan='2' bgcolor='#C0C0C0'><font face='Arial' " & vCategoryFont & "><img " & vbCrLf & _
        "src='spac.gif' width='31' height='1'></font></td> " & vbCrLf & _
        "</tr> " & vbCrLf & _
        "</table>" & vbCrLf & _
        "</center></div><div align='center'><center> " & vbCrLf & _
        "<table border='0' width='100%' cellspacing='0' cellpadding='0' height='0' background='orderline1.gif'> " & vbCrLf & _
        "<tr>"

        ' When chkCategory is checked, no caption cells are written at all, so both rows of the
        ' header table stay empty.
        If chkCategory.Checked = False Then

            If chkItem.Checked = True Then
                GetListHead = GetListHead & "<td><strong><font face='Arial' size='2'>" & _
                "Item" & _
                "</font></strong></td> " & vbCrLf
            End If

            If chkName.Checked = True Then
                GetListHead = GetListHead & "<td><strong><font face='Arial' size='2'> Name" & _
                "</font></strong></td> " & vbCrLf
            End If

            ' Each caption is added only if its checkbox is set, so the column order is fixed:
            ' Item, Name, MSRP caption, Sale caption.
            If chkMsrp.Checked = True Then
                GetListHead = GetListHead & "<td><p align='right'><strong><font face='Arial' size='2'>" & _
                vPrice & "</font></strong></td> " & vbCrLf
            End If

            ' An empty cell is written before the sale caption, so this option adds two cells to
            ' the caption row.
            If chkSales.Checked = True Then
                GetListHead = GetListHead & "<td></td><td><p align='right'><strong><font face='Arial' size='2'>" & _
                vSale & "</font></strong></td> " & vbCrLf
            End If
        End If
        GetListHead = GetListHead & _
        "</tr><tr>"

        ' The spacer row uses the same checkboxes as the caption row. A 1-pixel-high image of
        ' fixed width sets each column's minimum width: 100 for Item, 280 for Name, and 72 plus an
        ' 8-pixel gap for each price.
        If chkCategory.Checked = False Then

            If chkItem.Checked = True Then
                GetListHead = GetListHead & "<td bgcolor='#C0C0C0'><img src='spac.gif' width='100' height='1'></td>" & vbCrLf
            End If

            If chkName.Checked = True Then
                GetListHead = GetListHead & "<td bgcolor='#C0C0C0'><img src='spac.gif' width='280' height='1'></td>" & vbCrLf
            End If

            If chkMsrp.Checked = True Then
                GetListHead = GetListHead & "<td bgcolor='#C0C0C0'><img src='spac.gif' width='72' height='1'></td>" & vbCrLf & _
                "<td bgcolor='#C0C0C0'><img src='spac.gif' width='8' height='1'></td>" & vbCrLf
            End If

            If chkSales.Checked = True Then
                GetListHead = GetListHead & "<td bgcolor='#C0C0C0'><img src='spac.gif' width='72' height='1'></td>" & vbCrLf & _
                "<td bgcolor='#C0C0C0'><img src='spac.gif' width='8' height='1'></td>" & vbCrLf
            End If
        End If
        ' Closes the header table and opens the centred block that the list content goes into.
        GetListHead = GetListHead & "</tr> " & vbCrLf & _
        "</table> " & vbCrLf & _
        "</center></div>" & _
        "<div align='center'><center>" & vbCrLf

    End Function

    ''' <summary>
    ''' Returns vScripJava with the menu's stylesheet and script tags appended, and for Tree View,
    ''' Rollover and Pulldown also writes the matching CSS file (s3menu.css, s4menu.css or
    ''' s5menu.css) to the Out folder under vAppPath. For Standard Menu, Drop-Down Menu or any other
    ''' text, the input comes back unchanged and no file is written.
    ''' </summary>
    Function StyleMenuJavascrip(vScripJava As String) As String
        StyleMenuJavascrip = vScripJava
        Dim vMyLength As Integer
        Dim vText As String
        Dim vColorMenu1 As String
        Dim vColorMenu2 As String
        Dim vFontSize As String
        Dim vBold As String
        Dim vHeight As String

        '-------------Menu Public
        vMyLength = 150
        ' The menu width in pixels comes from the current GeneralBindingSource row. It stays 150
        ' when that column is DBNull.
        If Not IsDBNull(GeneralBindingSource.Current("MenuWidth")) Then
            vMyLength = GeneralBindingSource.Current("MenuWidth")
        End If

        ' Selects the pair of background images for the normal and hover states. Green is kept
        ' when RolloverMenuColor holds none of the listed names. Only the Rollover and Pulldown
        ' stylesheets use these images.
        vColorMenu1 = "greenmenu1.gif"
        vColorMenu2 = "greenmenu2.gif"
        If RolloverMenuColor.Text = "Template Color" Then
            vColorMenu1 = "colormenu1.gif"
            vColorMenu2 = "colormenu2.gif"
        End If
        If RolloverMenuColor.Text = "Glossy Green" Then
            vColorMenu1 = "greenmenu1.gif"
            vColorMenu2 = "greenmenu2.gif"
        End If
        If RolloverMenuColor.Text = "Glossy Blue" Then
            vColorMenu1 = "bluenmenu1.gif"
            vColorMenu2 = "bluenmenu2.gif"
        End If
        If RolloverMenuColor.Text = "Glossy Black" Then
            vColorMenu1 = "blackmenu1.gif"
            vColorMenu2 = "blackmenu2.gif"
        End If
        vFontSize = ""
        vBold = ""
        vHeight = ""
        ' Standard Menu leaves early, before any tag is appended.
        If StyleMenuComboBox.Text = "Standard Menu" Then
            Exit Function
        End If

        ' For Tree View, the head gets the s3menu.css and s3menu.js references. The CSS written
        ' here sets font size and weight on the tree and all of its node link states.
        If StyleMenuComboBox.Text = "Tree View Menu" Then
            StyleMenuJavascrip = StyleMenuJavascrip & vbCrLf & _
            "<link rel=""StyleSheet"" href=""s3menu.css"" type=""text/css"" />" & vbCrLf & _
            "<script type=""text/javascript"" src=""s3menu.js""></script>"

            If TreeViewBold.Checked = True Then
                vBold = "bold"
            Else
                vBold = "normal"
            End If
            ' Extracts the number from a caption such as "Medium (12pt)". "(" is found at position
            ' 8, Mid takes 13 - 8 = 5 characters from position 9 to give "12pt)", and the Replace
            ' leaves "12". Text with no "(" makes InStr return 0, so the whole text is kept, apart
            ' from any "pt)".
            vFontSize = TreeViewFontSize.Text
            vFontSize = Mid(TreeViewFontSize.Text, InStr(vFontSize, "(") + 1, Len(vFontSize) - InStr(vFontSize, "("))
            vFontSize = Replace(vFontSize, "pt)", "")

            vText = "/*--------------------------------------------------|" & vbCrLf & _
            "| dTree 2.05 | www.destroydrop.com/javascript/tree/ |" & vbCrLf & _
            "|---------------------------------------------------|" & vbCrLf & _
            "| Copyright (c) 2002-2003 Geir Landrö               |" & vbCrLf & _
            "|--------------------------------------------------*/" & vbCrLf & _
            ".dtree {" & vbCrLf & _
            vbTab & "font-family: Verdana, Geneva, Arial, Helvetica, sans-serif;" & vbCrLf & _
            vbTab & "font-size: " & vFontSize & "px;" & vbCrLf & _
            vbTab & "font-weight: " & vBold & ";" & vbCrLf & _
            vbTab & "color: #666;" & vbCrLf & _
            vbTab & "white-space: nowrap;" & vbCrLf & _
            "}" & vbCrLf & _
            ".dtree img {" & vbCrLf & _
            vbTab & "border: 0px;" & vbCrLf & _
            vbTab & "vertical-align: middle;" & vbCrLf & _
            "}" & vbCrLf & _
            ".dtree a {" & vbCrLf & _
            vbTab & "color: #333;" & vbCrLf & _
            vbTab & "text-decoration: none;" & vbCrLf & _
            "}" & vbCrLf & _
            ".dtree a.node, .dtree a.nodeSel {" & vbCrLf & _
            vbTab & "font-size: " & vFontSize & "px;" & vbCrLf & _
            vbTab & "font-weight: " & vBold & ";" & vbCrLf & _
            vbTab & "white-space: nowrap;" & vbCrLf & _
            vbTab & "padding: 1px 2px 1px 2px;" & vbCrLf & _
            "}" & vbCrLf & _
            "            .dtree a.node:link, .dtree a.nodeSel:link {" & vbCrLf & _
            vbTab & "font-size: " & vFontSize & "px;" & vbCrLf & _
            vbTab & "font-weight: " & vBold & ";" & vbCrLf & _
            "}" & vbCrLf & _
            ".dtree a.node:visited, .dtree a.nodeSel:link {" & vbCrLf & _
            vbTab & "font-size: " & vFontSize & "px;" & vbCrLf & _
            vbTab & "font-weight: " & vBold & ";" & vbCrLf & _
            "}" & vbCrLf & _
            ".dtree a.node:hover, .dtree a.nodeSel:hover {" & vbCrLf & _
            vbTab & "font-size: " & vFontSize & "px;" & vbCrLf & _
            vbTab & "font-weight: " & vBold & ";" & vbCrLf & _
            vbTab & "color: #333;" & vbCrLf & _
            vbTab & "text-decoration: underline;" & vbCrLf & _
            "}" & vbCrLf & _
            ".dtree a.nodeSel:visited, .dtree a.nodeSel:link {" & vbCrLf & _
            vbTab & "font-size: " & vFontSize & "px;" & vbCrLf & _
            vbTab & "font-weight: " & vBold & ";" & vbCrLf & _
            "}" & vbCrLf & _
            ".dtree a.nodeSel {" & vbCrLf & _
            vbTab & "background-color: #c0d2ec;" & vbCrLf & _
            "}" & vbCrLf & _
            ".dtree .clip {" & vbCrLf & _
            vbTab & "overflow: hidden;" & vbCrLf & _
            "}" & vbCrLf

            ' AuxRichText is used only to write plain text to disk. SaveFile overwrites the file,
            ' and the control is then cleared so the CSS text does not stay in it.
            AuxRichText.Text = vText
            AuxRichText.SaveFile(vAppPath & "\Out\s3menu.css", RichTextBoxStreamType.PlainText)
            AuxRichText.Text = ""

        End If

        ' Tree View also reaches this check and the ones after it, which do not match, so it
        ' returns with only its own tags added.
        If StyleMenuComboBox.Text = "Drop-Down Menu" Then
            Exit Function
        End If

        ' For Rollover, the head gets the s4menu.css and s4menu.js references. The stylesheet uses
        ' the menu width, the two glossy images, a vertical padding taken from RolloverHeight, and
        ' the font size parsed as for Tree View.
        If StyleMenuComboBox.Text = "Rollover Menu" Then
            StyleMenuJavascrip = StyleMenuJavascrip & vbCrLf & _
            "<link rel=""stylesheet"" type=""text/css"" href=""s4menu.css"" />" & vbCrLf & _
            "<script type=""text/javascript"" src=""s4menu.js""></script>"

            vHeight = RolloverHeight.Text
            vFontSize = RolloverFontSize.Text
            vFontSize = Mid(RolloverFontSize.Text, InStr(vFontSize, "(") + 1, Len(vFontSize) - InStr(vFontSize, "("))
            vFontSize = Replace(vFontSize, "pt)", "")
            ' "Bold " keeps its trailing space so the CSS font shorthand reads "Bold 12px
            ' Verdana". When the box is unchecked, vBold stays empty and the value starts with the
            ' size.
            If RolloverBold.Checked = True Then vBold = "Bold "

            ' Submenus are placed with the width minus one pixel, so the default width of 150
            ' gives "left: 149px".
            vText = ".glossymenu, .glossymenu li ul{" & vbCrLf & _
            "list-style-type: none;" & vbCrLf & _
            "margin: 0;" & vbCrLf & _
            "padding: 0;" & vbCrLf & _
            "width: " & vMyLength & "px; /*WIDTH OF MAIN MENU ITEMS*/" & vbCrLf & _
            "border: 0px solid black;" & vbCrLf & _
            "}" & vbCrLf & _
            ".glossymenu li{" & vbCrLf & _
            "position: relative;" & vbCrLf & _
            "}" & vbCrLf & _
            ".glossymenu li a{" & vbCrLf & _
            "background: white url(" & vColorMenu1 & ") repeat-x bottom left;" & vbCrLf & _
            "font: " & vBold & vFontSize & "px Verdana, Helvetica, sans-serif;" & vbCrLf & _
            "color: white;" & vbCrLf & _
            "display: block;" & vbCrLf & _
            "width: auto;" & vbCrLf & _
            "/*width: " & vMyLength & ";*/" & vbCrLf & _
            "padding: " & vHeight & "px 0;" & vbCrLf & _
            "padding-left: 5px;" & vbCrLf & _
            "text-decoration: none;" & vbCrLf & _
            "}" & vbCrLf & _
            ".glossymenu li ul{ /*SUB MENU STYLE*/" & vbCrLf & _
            "position: absolute;" & vbCrLf & _
            "left: " & vMyLength - 1 & "px;" & vbCrLf & _
            "width: " & vMyLength & "px; /*WIDTH OF SUB MENU ITEMS*/" & vbCrLf & _
            "left: 0;" & vbCrLf & _
            "top: 0;" & vbCrLf & _
            "display: none;" & vbCrLf & _
            "}" & vbCrLf & _
            ".glossymenu li ul li{" & vbCrLf & _
            "float: left;" & vbCrLf & _
            "left: " & vMyLength - 1 & "px;" & vbCrLf & _
            "}" & vbCrLf & _
            ".glossymenu li ul a{" & vbCrLf & _
            "/*width: 180px; /*WIDTH OF SUB MENU ITEMS - 10px padding-left for A elements */" & vbCrLf & _
            "width: auto;" & vbCrLf & _
            "}" & vbCrLf & _
            ".glossymenu .arrowdiv{" & vbCrLf & _
            "position: absolute;" & vbCrLf & _
            "right: 2px;" & vbCrLf & _
            "background: transparent url(arrow.gif) no-repeat center right;" & vbCrLf & _
            "}" & vbCrLf & _
            ".glossymenu li a:visited, .glossymenu li a:active{" & vbCrLf & _
            "font: " & vBold & vFontSize & "px Verdana, Helvetica, sans-serif;" & vbCrLf & _
            "color: white;" & vbCrLf & _
            "}" & vbCrLf & _
            ".glossymenu li a:hover{" & vbCrLf & _
            "background-image: url(" & vColorMenu2 & ");" & vbCrLf & _
            "font: " & vBold & vFontSize & "px Verdana, Helvetica, sans-serif;" & vbCrLf & _
            "}" & vbCrLf & _
            "/* Holly Hack for IE \*/" & vbCrLf & _
            "* html .glossymenu li { float: left; height: 1%; }" & vbCrLf & _
            "* html .glossymenu li a { height: 1%; }" & vbCrLf & _
            "/* End */"

            ' Each menu style returns right after writing its own file, so only one of these
            ' branches ever runs per call.
            AuxRichText.Text = vText
            AuxRichText.SaveFile(vAppPath & "\Out\s4menu.css", RichTextBoxStreamType.PlainText)
            AuxRichText.Text = ""

            Exit Function
        End If

        ' For Pulldown, the tags are indented with a tab and end with a line break. Its stylesheet
        ' uses only the menu width and the first colour image, and keeps fixed fonts and colours.
        If StyleMenuComboBox.Text = "Pulldown Menu" Then
            StyleMenuJavascrip = StyleMenuJavascrip & vbCrLf & _
            vbTab & "<link rel=""stylesheet"" type=""text/css"" href=""s5menu.css"" />" & vbCrLf & _
            vbTab & "<script type=""text/javascript"" src=""s5menu.js""></script>" & vbCrLf

            vText = "ul#menu {" & vbCrLf & _
            "  width: " & vMyLength & "px;" & vbCrLf & _
            "  list-style-type: none;" & vbCrLf & _
            "  border-top: solid 1px #b9a894;" & vbCrLf & _
            "  margin: 0;" & vbCrLf & _
            "  padding: 0;" & vbCrLf & _
            "}" & vbCrLf & _
            "ul#menu ol {" & vbCrLf & _
            "  display: none;" & vbCrLf & _
            "  text-align: right;" & vbCrLf & _
            "  list-style-type: none;" & vbCrLf & _
            "  margin: 0;" & vbCrLf & _
            "  padding: 5px;" & vbCrLf & _
            "}" & vbCrLf & _
            "ul#menu li, " & vbCrLf & _
            "  ul#menu a {" & vbCrLf & _
            "  font-family: verdana, sans-serif;" & vbCrLf & _
            "  font-size: 11px;" & vbCrLf & _
            "  color: #785a3c;" & vbCrLf & _
            "  background-image: url(" & vColorMenu1 & "); //New" & vbCrLf & _
            "}" & vbCrLf & _
            "ul#menu li {" & vbCrLf & _
            "  border-bottom: solid 1px #b9a894;" & vbCrLf & _
            "  line-height: 15px;" & vbCrLf & _
            "}" & vbCrLf & _
            "ul#menu ol li {" & vbCrLf & _
            "  border-bottom: none;" & vbCrLf & _
            "}" & vbCrLf & _
            "ul#menu ol li:before {" & vbCrLf & _
            "  content: ""-"";" & vbCrLf & _
            "}" & vbCrLf & _
            "ul#menu a {" & vbCrLf & _
            "  text-decoration: none;" & vbCrLf & _
            "  outline: none;" & vbCrLf & _
            "}" & vbCrLf & _
            "ul#menu a:hover {" & vbCrLf & _
            "  color: #539dbc;" & vbCrLf & _
            "}" & vbCrLf & _
            "ul#menu a.active {" & vbCrLf & _
            "  color: #be5028;" & vbCrLf & _
            "}" & vbCrLf

            AuxRichText.Text = vText
            AuxRichText.SaveFile(vAppPath & "\Out\s5menu.css", RichTextBoxStreamType.PlainText)
            AuxRichText.Text = ""

            Exit Function
        End If

    End Function

    ''' <summary>
    ''' Updates the status bar in Portuguese or English, shows vDataPath in LabelNames, then zips
    ''' the database file into backdata.bak in the Out folder under vAppPath.
    ''' </summary>
    Sub BackupDataBase()

        Try

            If vLanguage = "Portuguese" Then
                StatusStrip1.Items("Status").Text = "Criando um arquivo de backup do banco de dados"
            Else
                StatusStrip1.Items("Status").Text = "Creating a dataBase backup file"
            End If
            LabelNames.Text = vDataPath

            ' Lets the form repaint the new status text before the zip work blocks the UI thread.
            Application.DoEvents()

            Dim oZip As ZipHelper
            Dim vPath As String
            Dim vFileNameBack As String

            vFileNameBack = vAppPath & "\Out\backdata.bak"
            vPath = ""


            vPath = vDataPath
            oZip = New ZipHelper()
            ' vDataPath is split into its folder and file name, so only that single file is added
            ' to the archive. The False argument and the password string are passed to
            ' AddFilesToZip as they are.
            oZip.AddFilesToZip(vFileNameBack, Path.GetDirectoryName(vPath), Path.GetFileName(vPath), False, "ZIP_PASSWORD_PLACEHOLDER")

        Catch ex As Exception

        End Try

    End Sub


#End Region


    ''' <summary>
    ''' Writes each option under the application's title and a "Settings" section with SaveSetting,
    ''' which keeps the values per user in the registry. Checkbox states are saved as their Boolean
    ''' text, so any reader must convert them back.
    ''' </summary>
    Sub SavingSettings()
        SaveSetting(My.Application.Info.Title, "Settings", "ckOptimizeSearch", ckOptimizeSearch.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "ckDisableToolbar", ckDisableToolbar.Checked)

        SaveSetting(My.Application.Info.Title, "Settings", "chkCategoriesName", chkCategoriesName.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "chkStretchLogo", chkStretchLogo.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "ckCategoryName", ckCategoryName.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "ckTotalProCategory", ckTotalProCategory.Checked)

        SaveSetting(My.Application.Info.Title, "Settings", "chkItem", chkItem.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "chkName", chkName.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "chkMsrp", chkMsrp.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "chkSales", chkSales.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "chkGeneralTotal", chkGeneralTotal.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "chkTotal", chkTotal.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "chkCategory", chkCategory.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "chkSmallFont", chkSmallFont.Checked)

        SaveSetting(My.Application.Info.Title, "Settings", "StyleMenuComboBox", StyleMenuComboBox.Text)
        SaveSetting(My.Application.Info.Title, "Settings", "DropDownInsertSubChk", DropDownInsertSubChk.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "DropDownBold", DropDownBold.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "DropDownFontSize", DropDownFontSize.Text)
        SaveSetting(My.Application.Info.Title, "Settings", "MenuTitleDropDown", MenuTitleDropDown.Text)

        SaveSetting(My.Application.Info.Title, "Settings", "CloseOpenCheckBox", CloseOpenCheckBox.Checked)
        ' The key is named MenuTitleTextBox but holds TreeViewMenuTitle's text, so the code that
        ' reads it back must use this key name, not the control's name.
        SaveSetting(My.Application.Info.Title, "Settings", "MenuTitleTextBox", TreeViewMenuTitle.Text)

        SaveSetting(My.Application.Info.Title, "Settings", "RolloverMenuColor", RolloverMenuColor.Text)
        SaveSetting(My.Application.Info.Title, "Settings", "RolloverBold", RolloverBold.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "RolloverHeight", RolloverHeight.Text)
        SaveSetting(My.Application.Info.Title, "Settings", "RolloverFontSize", RolloverFontSize.Text)

        SaveSetting(My.Application.Info.Title, "Settings", "PulldownSpeed", PulldownSpeed.Text)
        SaveSetting(My.Application.Info.Title, "Settings", "CloseOpenCheckPulldown", CloseOpenCheckPulldown.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "PulldownMenuColor", PulldownMenuColor.Text)

        SaveSetting(My.Application.Info.Title, "Settings", "TreeViewFontSize", TreeViewFontSize.Text)
        SaveSetting(My.Application.Info.Title, "Settings", "TreeViewBold", TreeViewBold.Checked)

        SaveSetting(My.Application.Info.Title, "Settings", "StandardMenuColor", StandardMenuColor.Text)
        SaveSetting(My.Application.Info.Title, "Settings", "StandardBold", StandardBold.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "StandardHeight", StandardHeight.Text)
        SaveSetting(My.Application.Info.Title, "Settings", "StandardFontSize", StandardFontSize.Text)

        ' The language choice is saved with the rest. The radio button states that follow are each
        ' stored as their own key, rather than as one selected value.
        SaveSetting(My.Application.Info.Title, "Settings", "languageComboBox", languageComboBox.Text)
        SaveSetting(My.Application.Info.Title, "Settings", "UploadNewRadioButton", UploadNewRadioButton.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "UploadAllRadioButton", UploadAllRadioButton.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "PrviewRadioButton", PrviewRadioButton.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "CloseProgramRadioButton", CloseProgramRadioButton.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "DoNothigRadioButton", DoNothigRadioButton.Checked)
    End Sub

End Class
