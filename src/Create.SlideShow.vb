' Turns the current General and AddOn settings rows into generated site files in the Out folder
' under vAppPath. SetSemdMail strips DomainName down to a bare lowercase host and writes either a
' PHP or an ASP mail script. AddJava builds slide-show script and style markup, puts it in front
' of the HTML it is given, and for the first slide show also writes two stylesheets. Both methods
' use the AuxRichText control as a text buffer and set its Text before each save, so neither
' depends on what the other left in it. GoSave commits pending edits through the shadowed Validate
' and then both binding sources before saving every table. LoadLanguage and HelpButton1_Click
' supply localized strings.
Imports System.IO

Partial Public Class Create
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes the shop's mail script into the Out folder under the app path. PHP gets send_mail.php
    ''' as a straight copy of phpmail.dat; otherwise send_mail.asp is built from aspmail.dat with
    ''' the server and domain filled in. Every exception is caught and its message is shown; a
    ''' missing template produces no file and no message.
    ''' </summary>
    Public Sub SetSemdMail()
        ' The handler below is the only error signal: the method returns normally either way, so a
        ' caller cannot tell whether a script was written.
        Try
            ' vAuxInt holds the length of the host part, which is one less than the position of
            ' the first slash.
            Dim vAuxInt As Integer
            Dim vScript As String = ""
            Dim vServer As String = ""
            Dim varMV As String = ""
            Dim vDNS As String = ""
            Dim vAuxString As String = ""
            ' A DBNull DomainName leaves vAuxString empty. The appended slash is then found at
            ' position 1, the length becomes 0, and Mid returns an empty domain.
            If IsDBNull(GeneralBindingSource.Current("DomainName")) = False Then
                vAuxString = GeneralBindingSource.Current("DomainName")
            End If
            ' Appending a slash guarantees that InStr below finds one, so the cut at the first
            ' slash has an end point even for a bare host such as "shop.com".
            If Not vAuxString.EndsWith("/") Then
                vAuxString = vAuxString & "/"
            End If
            vAuxString = Replace(LCase(vAuxString), "http://www.", "")
            vAuxString = Replace(LCase(vAuxString), "http://", "")
            vAuxString = Replace(LCase(vAuxString), "www.", "")
            ' Example: for "shop.com/store/" the first slash is at position 9, so vAuxInt is 8 and
            ' Mid keeps "shop.com". Any path after the host is dropped.
            vAuxInt = InStr(1, LCase(vAuxString), "/") - 1
            vAuxString = Mid(vAuxString, 1, vAuxInt)
            ' A null ScriptType or ServerName stays an empty string. An empty ScriptType is not
            ' "PHP Script", so it takes the ASP branch, and an empty ServerName is put into the
            ' template as it is.
            If IsDBNull(AddOnBindingSource.Current("ScriptType")) = False Then
                vScript = AddOnBindingSource.Current("ScriptType")
            End If
            If IsDBNull(AddOnBindingSource.Current("ServerName")) = False Then
                vServer = AddOnBindingSource.Current("ServerName")
            End If
            ' This is an exact, case-sensitive match on "PHP Script". Any other value produces the
            ' ASP script.
            If vScript = "PHP Script" Then
                If File.Exists(vAppPath & "\phpmail.dat") = True Then
                    ' Overwrite is True, so a send_mail.php from an earlier run is replaced. The
                    ' PHP template gets no substitution, so the server and domain worked out above
                    ' are not used on this path.
                    File.Copy(vAppPath & "\phpmail.dat", vAppPath & "\Out\send_mail.php", True)
                End If
            Else
                If File.Exists(vAppPath & "\aspmail.dat") = True Then
                    AuxRichText.Text = ""
                    ' The template is loaded as plain text, so its characters pass into the buffer
                    ' unchanged instead of being read as RTF.
                    AuxRichText.LoadFile(vAppPath & "\aspmail.dat", RichTextBoxStreamType.PlainText)
                    AuxRichText.Text = Replace(AuxRichText.Text, "VARI=Server", vServer)
                    AuxRichText.Text = Replace(AuxRichText.Text, "VARI=wwwDomain", "www." & vAuxString)
                    AuxRichText.Text = Replace(AuxRichText.Text, "VARI=Domain", vAuxString)
                    ' Saving as plain text writes the buffer without RTF markup and overwrites any
                    ' existing send_mail.asp. If the Out folder is missing, this throws into the
                    ' handler below.
                    AuxRichText.SaveFile(vAppPath & "\Out\send_mail.asp", RichTextBoxStreamType.PlainText)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' The order matters. Validate first writes the control values into the bound rows, EndEdit
    ''' then commits each source's pending row edit, and only after that does UpdateAll see the
    ''' changes. Running UpdateAll earlier would leave unfinished edits unsaved.
    ''' </summary>
    Public Sub GoSave()
        Try
            ' Me is typed as Create, so this call resolves to the Shadows Validate at the end of
            ' this class, not to Form.Validate.
            Me.Validate()
            ' The General and AddOn settings are bound through separate sources, so each needs its
            ' own EndEdit before the save.
            GeneralBindingSource.EndEdit()
            AddOnBindingSource.EndEdit()
            ' UpdateAll sends the changed rows of DemoStore6DataSet to the database through the
            ' manager's table adapters.
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
        Catch ex As Exception
            ' As in SetSemdMail, the message box is the only sign of failure. GoSave returns
            ' normally either way.
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub LoadLanguage()
        ' Only "Spanish" and "Portuguese" set anything here. Any other combo text, including an
        ' empty one, leaves every field with the value it already had. This method reads the combo
        ' box, while AddJava and HelpButton1_Click read vLanguage.
        If languageComboBox.Text = "Spanish" Then
            vClearViewedList = "Borrar lista vistos"
            vSearchTEXT = "Búsqueda"
            vApply = "Aplicar"
            vSaveTEXT = "Economía:"
            vDescriptionTABS = "Descripción"
            vTabTechnicalSpecs = "Especificaciones técnicas"
            vRelatedProducts = "Productos Relacionados"
            ' Some of these values carry HTML, such as the <br> breaks here and the font tags in
            ' vZipCodeTEXT, so edits must keep that markup well formed.
            vSpecialPromotionCode = "¿Tiene un código promocional especial? <br> Si es así, por favor ingrese a continuación. <br>"
            vShowingTEXT = "Listado"
            vResultsTEXT = "Resultados"
            vOfTEXT = "de"
            vAllManufacturers = "Mostrar Todos"

            vZipCodeTEXT = "<b><font face='Arial' color='#000000' size='2'>Código postal: </font></b>"
        ElseIf languageComboBox.Text = "Portuguese" Then
            vClearViewedList = "Limpar Lista de Vistos"
            vSearchTEXT = "Busca"
            vApply = "Aplicar"
            vSaveTEXT = "Economia:"
            vDescriptionTABS = "Descrição"
            vTabTechnicalSpecs = "Especificações Técnicas"
            vRelatedProducts = "Produtos Relacionados"
            vSpecialPromotionCode = "Você tem um código de promoção especial? <br> Se assim for, por favor digite-o abaixo. <br>"
            vShowingTEXT = "Mostrando"
            vResultsTEXT = "Resultados"
            vOfTEXT = "de"
            vAllManufacturers = "Mostrar Todos"

            ' Unlike the Spanish label, the Portuguese zip-code label adds a smaller-font "(Código
            ' postal)" hint after the bold label.
            vZipCodeTEXT = "<b><font face='Arial' color='#000000' size='2'>" & "Cep: </font></b><font face='Arial' color='#000000' size='1'>(Código postal)</font>"
        End If
    End Sub

    ''' <summary>
    ''' Returns the caller's HTML with the generated slide-show block in front of it. When no slide
    ''' show applies, the block is empty and the result is a line break followed by the input. When
    ''' the first slide show is chosen, the method also writes two stylesheet files.
    ''' </summary>
    Public Function AddJava(ByVal vAuxString As String) As String
        ' The return value is reassigned at the end. There is no exception handling here, so a
        ' failure such as writing the CSS files reaches the caller.
        AddJava = vAuxString
        ' vFlashDefault collects the generated script and style markup and stays empty when
        ' neither slide show is chosen.
        Dim vFlashDefault As String = ""
        Dim vFlashEnableSize As Boolean
        Dim vFlashBgColor As String = ""
        Dim vFlashEnableBgColor As Boolean
        Dim vFlashWidth As String = ""
        Dim vFlashHeight As String = ""
        Dim vFlashName As String = ""

        ' Each setting comes from AddOnBindingSource's current row, and a DBNull keeps the
        ' default: empty strings for the text values and False for the two flags. The flags are
        ' converted late-bound, so a stored value that cannot become a Boolean throws.
        If IsDBNull(AddOnBindingSource.Current("FlashName")) = False Then
            vFlashName = AddOnBindingSource.Current("FlashName")
        End If
        If IsDBNull(AddOnBindingSource.Current("FlashEnableSize")) = False Then
            vFlashEnableSize = AddOnBindingSource.Current("FlashEnableSize")
        End If
        If IsDBNull(AddOnBindingSource.Current("FlashWidth")) = False Then
            vFlashWidth = AddOnBindingSource.Current("FlashWidth")
        End If
        If IsDBNull(AddOnBindingSource.Current("FlashHeight")) = False Then
            vFlashHeight = AddOnBindingSource.Current("FlashHeight")
        End If
        If IsDBNull(AddOnBindingSource.Current("FlashEnableBgColor")) = False Then
            vFlashEnableBgColor = AddOnBindingSource.Current("FlashEnableBgColor")
        End If
        If IsDBNull(AddOnBindingSource.Current("FlashBgColor")) = False Then
            vFlashBgColor = AddOnBindingSource.Current("FlashBgColor")
        End If

        ' Trim tolerates spaces around the name, but the match is otherwise exact. Both slide
        ' shows also require vOnSaleFirstPage_Total above zero. With zero or less, nothing is
        ' generated and no CSS is written.
        If Trim(vFlashName) = "Slide Show 1" And vOnSaleFirstPage_Total > 0 Then
            ' When the colour switch or the size switch is off, fixed defaults replace whatever
            ' the row holds: a white background and 512 by 270.
            If vFlashEnableBgColor = False Then
                vFlashBgColor = "#ffffff"
            End If
            ' If FlashEnableSize is True but width or height is null, that value stays empty. The
            ' CSS then reads "width: px", and Val("") gives 0, so the derived sizes go negative,
            ' for example -77px.
            If vFlashEnableSize = False Then
                vFlashWidth = "512"
                vFlashHeight = "270"
            End If
            Dim vAuxStringGo As String = ""
            Dim vAuxStringStop As String = ""
            ' Only Portuguese gets translated start and stop labels. Spanish and every other
            ' language fall back to "Go" and "Stop".
            If vLanguage = "Portuguese" Then
                vAuxStringGo = "Continue"
                vAuxStringStop = "Pare"
            Else
                vAuxStringGo = "Go"
                vAuxStringStop = "Stop"
            End If
            vFlashDefault += vbCrLf
            ' These scripts, and the images named in the rules below (btn_left.png, arrows.png,
            ' cellshade.png and others), are referenced by relative URL, so they must sit beside
            ' the generated page. This method writes none of them.
            vFlashDefault += "<script type=""text/javascript"" src=""jquery.min.js""></script>" & vbCrLf
            vFlashDefault += "<script type=""text/javascript"" src=""jquery.easing.1.2.js""></script>" & vbCrLf
            vFlashDefault += "<script type=""text/javascript"" src=""jquery.anythingslider.js"" charset=""utf-8""></script>" & vbCrLf
            vFlashDefault += "<script type=""text/javascript"">" & vbCrLf
            ' formatText returns the slide index as a string and is passed to the slider below as
            ' navigationFormatter.
            vFlashDefault += "   function formatText(index, panel) {" & vbCrLf
            vFlashDefault += "		return index + """";" & vbCrLf
            vFlashDefault += "	}" & vbCrLf
            vFlashDefault += "   	$(function () {" & vbCrLf
            vFlashDefault += "        		$('.anythingSlider').anythingSlider({" & vbCrLf
            vFlashDefault += "           	easing: ""easeInOutExpo"",      // Anything other than ""linear"" or ""swing"" requires the easing plugin" & vbCrLf
            vFlashDefault += "           	autoPlay: true,                 // This turns off the entire FUNCTIONALY, not just if it starts running or not." & vbCrLf
            vFlashDefault += "           	delay: 3000,                    // How long between slide transitions in AutoPlay mode" & vbCrLf
            vFlashDefault += "           	startStopped: false,            // If autoPlay is on, this can force it to start stopped" & vbCrLf
            vFlashDefault += "           	animationTime: 600,             // How long the slide transition takes" & vbCrLf
            vFlashDefault += "           	hashTags: true,                 // Should links change the hashtag in the URL?" & vbCrLf
            vFlashDefault += "           	buildNavigation: true,          // If true, builds and list of anchor links to link to each slide" & vbCrLf
            vFlashDefault += "    			pauseOnHover: true,             // If true, and autoPlay is enabled, the show will pause on hover" & vbCrLf
            ' The labels chosen above are inserted here as JavaScript string literals.
            vFlashDefault += "    			startText: """ & vAuxStringGo & """,              // Start text" & vbCrLf
            vFlashDefault += "				stopText: """ & vAuxStringStop & """,             // Stop text" & vbCrLf
            vFlashDefault += "				navigationFormatter: formatText // Details at the top of the file on this use (advanced use)" & vbCrLf
            vFlashDefault += "		});" & vbCrLf
            vFlashDefault += "		$(""#slide-jump"").click(function(){" & vbCrLf
            vFlashDefault += "   		$('.anythingSlider').anythingSlider(6);" & vbCrLf
            vFlashDefault += "		});" & vbCrLf
            vFlashDefault += "	});" & vbCrLf
            vFlashDefault += "</script>" & vbCrLf
            vFlashDefault += vbCrLf
            vFlashDefault += "<style type=""text/css"">" & vbCrLf
            vFlashDefault += ".btn {" & vbCrLf
            vFlashDefault += "	float: left;" & vbCrLf
            vFlashDefault += "	clear: both;" & vbCrLf
            vFlashDefault += "	background: url(btn_left.png) no-repeat;" & vbCrLf
            vFlashDefault += "	padding: 0 0 0 10px;" & vbCrLf
            vFlashDefault += "	margin: 5px 0;" & vbCrLf
            vFlashDefault += "}" & vbCrLf
            vFlashDefault += ".btn a{" & vbCrLf
            vFlashDefault += "	float: left;" & vbCrLf
            vFlashDefault += "	height: 40px;" & vbCrLf
            vFlashDefault += "	background: url(btn_stretch.png) repeat-x left top;" & vbCrLf
            vFlashDefault += "	line-height: 40px;" & vbCrLf
            vFlashDefault += "	padding: 0 10px;" & vbCrLf
            vFlashDefault += "	color: #fff;" & vbCrLf
            vFlashDefault += "	font-size: 1em;" & vbCrLf
            vFlashDefault += "	text-decoration: none;" & vbCrLf
            vFlashDefault += "}" & vbCrLf
            vFlashDefault += ".btn a:hover{" & vbCrLf
            vFlashDefault += "	float: left;" & vbCrLf
            vFlashDefault += "	height: 40px;" & vbCrLf
            vFlashDefault += "	background: url(btn_stretch.png) repeat-x left top;" & vbCrLf
            vFlashDefault += "	line-height: 40px;" & vbCrLf
            vFlashDefault += "	padding: 0 10px;" & vbCrLf
            vFlashDefault += "	color: #fff;" & vbCrLf
            vFlashDefault += "	font-size: 1em;" & vbCrLf
            vFlashDefault += "	text-decoration: none;" & vbCrLf
            vFlashDefault += "}" & vbCrLf
            vFlashDefault += ".btn a:visited{" & vbCrLf
            vFlashDefault += "	float: left;" & vbCrLf
            vFlashDefault += "	height: 40px;" & vbCrLf
            vFlashDefault += "	background: url(btn_stretch.png) repeat-x left top;" & vbCrLf
            vFlashDefault += "	line-height: 40px;" & vbCrLf
            vFlashDefault += "	padding: 0 10px;" & vbCrLf
            vFlashDefault += "	color: #fff;" & vbCrLf
            vFlashDefault += "	font-size: 1em;" & vbCrLf
            vFlashDefault += "	text-decoration: none;" & vbCrLf
            vFlashDefault += "}" & vbCrLf
            vFlashDefault += ".btn span {" & vbCrLf
            vFlashDefault += "	background: url(btn_right.png) no-repeat;" & vbCrLf
            vFlashDefault += "	float: left;" & vbCrLf
            vFlashDefault += "	width: 10px;" & vbCrLf
            vFlashDefault += "	height: 40px;" & vbCrLf
            vFlashDefault += "}" & vbCrLf
            vFlashDefault += ".btn_addtocart { background-color: green; }" & vbCrLf
            vFlashDefault += ".btn_checkout { background-color: red; }" & vbCrLf
            vFlashDefault += ".btn_learnmore { background-color: orange; }" & vbCrLf
            vFlashDefault += ".btn_try { background-color: #002c85; }" & vbCrLf
            vFlashDefault += ".clear {" & vbCrLf
            vFlashDefault += "	clear: both;" & vbCrLf
            vFlashDefault += "}" & vbCrLf
            vFlashDefault += "</style>" & vbCrLf

            vFlashDefault += vbCrLf
            ' The slider's size rules are not inline. This script picks an external stylesheet
            ' when the page loads, based on navigator.appName: SliderIE.css for "Microsoft
            ' Internet Explorer" and SliderFF.css for any other browser. Both files are written
            ' below.
            vFlashDefault += "<SCRIPT language=""JavaScript"">" & vbCrLf
            vFlashDefault += "<!--" & vbCrLf
            vFlashDefault += "var browserName=navigator.appName;" & vbCrLf
            vFlashDefault += "if (browserName==""Microsoft Internet Explorer"")" & vbCrLf
            vFlashDefault += "	{document.write('<link rel=""stylesheet"" href=""SliderIE.css"" type=""text/css"">')}" & vbCrLf
            vFlashDefault += "else" & vbCrLf
            vFlashDefault += "	{document.write('<link rel=""stylesheet"" href=""SliderFF.css"" type=""text/css"">')}" & vbCrLf
            vFlashDefault += "//-->" & vbCrLf
            vFlashDefault += "</SCRIPT>" & vbCrLf
            Dim AuxString As String
            ' Width and height go into the CSS verbatim as text, while the derived sizes are
            ' computed with Val. With the 512 by 270 defaults, the wrapper and slide width is 512
            ' - 77 = 435px, the slide height is 270 - 30 = 240px, and the thumbnail bar and
            ' start-stop button sit at 270 - 25 = 245px.
            AuxString = ".anythingSlider                         { width: " & vFlashWidth & "px; height: " & vFlashHeight & "px; position: relative; margin: 0 auto 15px; }" & vbCrLf
            AuxString += ".anythingSlider .wrapper                { width: " & Val(vFlashWidth) - 77 & "px; overflow: auto; height: " & vFlashHeight & "px; margin: 0 40px; position: absolute; top: 0; left: 0; }" & vbCrLf
            ' The slide list gets a fixed 32700px width so the floated slides can line up in one
            ' row. vFlashBgColor goes in verbatim, so it must be a valid CSS colour.
            AuxString += ".anythingSlider .wrapper ul             { width: 32700px; list-style: none; position: absolute; top: 0; left: 0; background: " & vFlashBgColor & "; border-top: 3px solid #e0a213; border-bottom: 3px solid #e0a213; margin: 0; }" & vbCrLf
            AuxString += ".anythingSlider ul li                   { display: block; float: left; padding: 0; height: " & Val(vFlashHeight) - 30 & "px; width: " & Val(vFlashWidth) - 77 & "px; margin: 0; }" & vbCrLf
            AuxString += ".anythingSlider .arrow                  { display: block; height: 200px; width: 67px; background: url(arrows.png) no-repeat 0 0; text-indent: -9999px; position: absolute; top: 30px; cursor: pointer; }" & vbCrLf
            AuxString += ".anythingSlider .forward                { background-position: 0 0; right: -23px; }" & vbCrLf
            AuxString += ".anythingSlider .back                   { background-position: -67px 0; left: -20px; }" & vbCrLf
            AuxString += ".anythingSlider .forward:hover          { background-position: 0 -200px; }" & vbCrLf
            AuxString += ".anythingSlider .back:hover             { background-position: -67px -200px; }" & vbCrLf
            ' As above, Val reads only the leading digits of FlashHeight for this subtraction.
            AuxString += "#thumbNav                               { position: relative; top: " & Val(vFlashHeight) - 25 & "px; text-align: center; }" & vbCrLf
            AuxString += "#thumbNav a                             { color: black; font: 11px/18px Georgia, Serif; display: inline-block; padding: 2px 8px; height: 18px; margin: 0 5px 0 0; background: #c58b04 url(cellshade.png) repeat-x; text-align: center; -moz-border-radius-bottomleft: 5px; -moz-border-radius-bottomright: 5px; -webkit-border-bottom-right-radius: 5px; -webkit-border-bottom-left-radius: 5px; }" & vbCrLf
            AuxString += "#thumbNav a:hover                       { background-image: none; }" & vbCrLf
            AuxString += "#thumbNav a.cur                         { background: #e0a213; }" & vbCrLf
            AuxString += "#start-stop                             { background: green; background-image: url(cellshade.png); background-repeat: repeat-x; color: white; padding: 2px 5px; width: 40px; text-align: center; position: absolute; right: 45px; top: " & Val(vFlashHeight) - 25 & "px; -moz-border-radius-bottomleft: 5px; -moz-border-radius-bottomright: 5px; -webkit-border-bottom-right-radius: 5px; -webkit-border-bottom-left-radius: 5px; }" & vbCrLf
            AuxString += "#start-stop.playing                     { background-color: red; }" & vbCrLf
            AuxString += "#start-stop:hover                       { background-image: none; }" & vbCrLf
            AuxString += ".anythingSlider .wrapper ul ul          { position: static; margin: 0; background: none; overflow: visible; width: auto; border: 0; }" & vbCrLf
            AuxString += ".anythingSlider .wrapper ul ul li       { float: none; height: auto; width: auto; background: none; }"
            ' AuxRichText is used only as a buffer here. SaveFile overwrites SliderIE.css in the
            ' Out folder, and a missing folder throws to the caller.
            AuxRichText.Text = AuxString
            AuxRichText.SaveFile(vAppPath & "\Out\SliderIE.css", RichTextBoxStreamType.PlainText)

            ' The second stylesheet repeats the first, except that the slide list uses "left: -40"
            ' and the text ends with a line break. Any change to a shared rule must be made in
            ' both copies.
            AuxString = ".anythingSlider                         { width: " & vFlashWidth & "px; height: " & vFlashHeight & "px; position: relative; margin: 0 auto 15px; }" & vbCrLf
            AuxString += ".anythingSlider .wrapper                { width: " & Val(vFlashWidth) - 77 & "px; overflow: auto; height: " & vFlashHeight & "px; margin: 0 40px; position: absolute; top: 0; left: 0; }" & vbCrLf
            AuxString += ".anythingSlider .wrapper ul             { width: 32700px; list-style: none; position: absolute; top: 0; left: -40; background: " & vFlashBgColor & "; border-top: 3px solid #e0a213; border-bottom: 3px solid #e0a213; margin: 0; }" & vbCrLf
            AuxString += ".anythingSlider ul li                   { display: block; float: left; padding: 0; height: " & Val(vFlashHeight) - 30 & "px; width: " & Val(vFlashWidth) - 77 & "px; margin: 0; }" & vbCrLf
            AuxString += ".anythingSlider .arrow                  { display: block; height: 200px; width: 67px; background: url(arrows.png) no-repeat 0 0; text-indent: -9999px; position: absolute; top: 30px; cursor: pointer; }" & vbCrLf
            AuxString += ".anythingSlider .forward                { background-position: 0 0; right: -23px; }" & vbCrLf
            AuxString += ".anythingSlider .back                   { background-position: -67px 0; left: -20px; }" & vbCrLf
            AuxString += ".anythingSlider .forward:hover          { background-position: 0 -200px; }" & vbCrLf
            AuxString += ".anythingSlider .back:hover             { background-position: -67px -200px; }" & vbCrLf
            AuxString += "#thumbNav                               { position: relative; top: " & Val(vFlashHeight) - 25 & "px; text-align: center; }" & vbCrLf
            AuxString += "#thumbNav a                             { color: black; font: 11px/18px Georgia, Serif; display: inline-block; padding: 2px 8px; height: 18px; margin: 0 5px 0 0; background: #c58b04 url(cellshade.png) repeat-x; text-align: center; -moz-border-radius-bottomleft: 5px; -moz-border-radius-bottomright: 5px; -webkit-border-bottom-right-radius: 5px; -webkit-border-bottom-left-radius: 5px; }" & vbCrLf
            AuxString += "#thumbNav a:hover                       { background-image: none; }" & vbCrLf
            AuxString += "#thumbNav a.cur                         { background: #e0a213; }" & vbCrLf
            AuxString += "#start-stop                             { background: green; background-image: url(cellshade.png); background-repeat: repeat-x; color: white; padding: 2px 5px; width: 40px; text-align: center; position: absolute; right: 45px; top: " & Val(vFlashHeight) - 25 & "px; -moz-border-radius-bottomleft: 5px; -moz-border-radius-bottomright: 5px; -webkit-border-bottom-right-radius: 5px; -webkit-border-bottom-left-radius: 5px; }" & vbCrLf
            AuxString += "#start-stop.playing                     { background-color: red; }" & vbCrLf
            AuxString += "#start-stop:hover                       { background-image: none; }" & vbCrLf
            AuxString += ".anythingSlider .wrapper ul ul          { position: static; margin: 0; background: none; overflow: visible; width: auto; border: 0; }" & vbCrLf
            AuxString += ".anythingSlider .wrapper ul ul li       { float: none; height: auto; width: auto; background: none; }" & vbCrLf
            AuxRichText.Text = AuxString
            ' Nothing here deletes these files, so when a later call takes the second branch or
            ' none, SliderIE.css and SliderFF.css from earlier runs stay in the Out folder.
            AuxRichText.SaveFile(vAppPath & "\Out\SliderFF.css", RichTextBoxStreamType.PlainText)
        ElseIf Trim(vFlashName) = "Slide Show 2" And vOnSaleFirstPage_Total > 0 Then
            If vFlashEnableSize = False Then
                ' Without a custom size the gallery height defaults to 350px. With a custom size,
                ' FlashHeight is used as text, so an empty value yields "height:px".
                vFlashHeight = "350"
            End If
            vFlashDefault += vbCrLf
            vFlashDefault += "<script type=""text/javascript"" src=""jquery_slide_show1.js""></script>" & vbCrLf
            vFlashDefault += "<script type=""text/javascript"">" & vbCrLf
            vFlashDefault += "$(document).ready(function() {" & vbCrLf
            vFlashDefault += "	//Execute the slideShow" & vbCrLf
            vFlashDefault += "	slideShow();" & vbCrLf
            vFlashDefault += "});" & vbCrLf
            vFlashDefault += "function slideShow() {" & vbCrLf
            vFlashDefault += "	//Set the opacity of all images to 0" & vbCrLf
            vFlashDefault += "	$('#gallery a').css({opacity: 0.0});" & vbCrLf
            vFlashDefault += "	//Get the first image and display it (set it to full opacity)" & vbCrLf
            vFlashDefault += "	$('#gallery a:first').css({opacity: 1.0});" & vbCrLf
            vFlashDefault += "	//Set the caption background to semi-transparent" & vbCrLf
            vFlashDefault += "	$('#gallery .caption').css({opacity: 0.6});" & vbCrLf
            vFlashDefault += "	//Resize the width of the caption according to the image width" & vbCrLf
            vFlashDefault += "	$('#gallery .caption').css({width: $('#gallery a').find('img').css('width')});" & vbCrLf
            vFlashDefault += "	//Get the caption of the first image from REL attribute and display it" & vbCrLf
            vFlashDefault += "	$('#gallery .content').html($('#gallery a:first').find('img').attr('rel'))" & vbCrLf
            vFlashDefault += "	.animate({opacity: 1.0}, 400);" & vbCrLf
            vFlashDefault += "	//Call the gallery function to run the slideshow, 6000 = change to next image after 6 seconds" & vbCrLf
            ' slideShow hides every gallery anchor except the first, sizes the caption to the
            ' image width, and then calls gallery() every 5000 ms.
            vFlashDefault += "	setInterval('gallery()',5000);" & vbCrLf
            vFlashDefault += "}" & vbCrLf
            ' gallery() moves the show class to the next anchor. It wraps to the first anchor when
            ' there is no next sibling or when the next sibling is the caption. It fills the
            ' caption with that image's rel attribute, so the page must carry each caption in its
            ' img's rel.
            vFlashDefault += "function gallery() {" & vbCrLf
            vFlashDefault += "	//if no IMGs have the show class, grab the first image" & vbCrLf
            vFlashDefault += "	var current = ($('#gallery a.show')?  $('#gallery a.show') : $('#gallery a:first'));" & vbCrLf
            vFlashDefault += "	//Get next image, if it reached the end of the slideshow, rotate it back to the first image" & vbCrLf
            vFlashDefault += "	var next = ((current.next().length) ? ((current.next().hasClass('caption'))? $('#gallery a:first') :current.next()) : $('#gallery a:first'));" & vbCrLf
            vFlashDefault += "	//Get next image caption" & vbCrLf
            vFlashDefault += "	var caption = next.find('img').attr('rel');" & vbCrLf
            vFlashDefault += "	//Set the fade in effect for the next image, show class has higher z-index" & vbCrLf
            vFlashDefault += "	next.css({opacity: 0.0})" & vbCrLf
            vFlashDefault += "	.addClass('show')" & vbCrLf
            vFlashDefault += "	.animate({opacity: 1.0}, 1000);" & vbCrLf
            vFlashDefault += "	//Hide the current image" & vbCrLf
            vFlashDefault += "	current.animate({opacity: 0.0}, 1000)" & vbCrLf
            vFlashDefault += "	.removeClass('show');	" & vbCrLf
            vFlashDefault += "	//Set the opacity to 0 and height to 1px" & vbCrLf
            vFlashDefault += "	$('#gallery .caption').animate({opacity: 0.0}, { queue:false, duration:0 }).animate({height: '1px'}, { queue:true, duration:300 });" & vbCrLf
            vFlashDefault += "	//Animate the caption, opacity to 0.7 and heigth to 100px, a slide up effect" & vbCrLf
            vFlashDefault += "	$('#gallery .caption').animate({opacity: 0.6},100 ).animate({height: '80px'},500 );" & vbCrLf
            vFlashDefault += "	//Display the content" & vbCrLf
            vFlashDefault += "	$('#gallery .content').html(caption);" & vbCrLf
            vFlashDefault += "}" & vbCrLf
            vFlashDefault += "</script>" & vbCrLf
            vFlashDefault += vbCrLf
            vFlashDefault += "<style type=""text/css"">" & vbCrLf
            vFlashDefault += "body{" & vbCrLf
            vFlashDefault += "	font-family:arial" & vbCrLf
            vFlashDefault += "}" & vbCrLf
            vFlashDefault += ".clear {" & vbCrLf
            vFlashDefault += "	clear:both" & vbCrLf
            vFlashDefault += "}" & vbCrLf
            vFlashDefault += "#gallery {" & vbCrLf
            vFlashDefault += "	position:relative;" & vbCrLf
            ' The gallery height is the only value in this style block that depends on the
            ' settings.
            vFlashDefault += "	height:" & vFlashHeight & "px" & vbCrLf
            vFlashDefault += "}" & vbCrLf
            vFlashDefault += "	#gallery a {" & vbCrLf
            vFlashDefault += "		float:left;" & vbCrLf
            vFlashDefault += "		position:absolute;" & vbCrLf
            vFlashDefault += "	}	" & vbCrLf
            vFlashDefault += "	#gallery a img {" & vbCrLf
            vFlashDefault += "		border:none;" & vbCrLf
            vFlashDefault += "	}	" & vbCrLf
            vFlashDefault += "	#gallery a.show {" & vbCrLf
            vFlashDefault += "		z-index:500" & vbCrLf
            vFlashDefault += "	}" & vbCrLf
            vFlashDefault += "	#gallery .caption {" & vbCrLf
            vFlashDefault += "		z-index:600; " & vbCrLf
            vFlashDefault += "		background-color:#000; " & vbCrLf
            vFlashDefault += "		color:#ffffff; " & vbCrLf
            vFlashDefault += "		height:80px; " & vbCrLf
            vFlashDefault += "		width:100%; " & vbCrLf
            vFlashDefault += "		position:absolute;" & vbCrLf
            vFlashDefault += "		bottom:0;" & vbCrLf
            vFlashDefault += "	}" & vbCrLf
            vFlashDefault += "	#gallery .caption .content {" & vbCrLf
            vFlashDefault += "		margin:5px" & vbCrLf
            vFlashDefault += "	}	" & vbCrLf
            vFlashDefault += "	#gallery .caption .content h3 {" & vbCrLf
            vFlashDefault += "		margin:0;" & vbCrLf
            vFlashDefault += "		padding:0;" & vbCrLf
            vFlashDefault += "		color:#FFFF00;" & vbCrLf
            vFlashDefault += "	}" & vbCrLf
            vFlashDefault += "	#gallery .caption .content h4 {" & vbCrLf
            vFlashDefault += "		margin:0;" & vbCrLf
            vFlashDefault += "		padding:0;" & vbCrLf
            vFlashDefault += "		color:#1DCCEF;" & vbCrLf
            vFlashDefault += "	}" & vbCrLf
            vFlashDefault += "</style>" & vbCrLf
        End If
        ' The generated block comes first, then a line break, then the caller's HTML. Example:
        ' with no slide show, "<p>x</p>" comes back as vbCrLf & "<p>x</p>".
        AddJava = vFlashDefault & vbCrLf & vAuxString
    End Function

    ''' <summary>
    ''' Each click reassigns the tooltip text from the current vLanguage, so the text follows the
    ''' language at the latest click. Portuguese gets its own text, and every other language,
    ''' Spanish included, gets the English one.
    ''' </summary>
    Private Sub HelpButton1_Click(sender As System.Object, e As System.EventArgs) Handles HelpButton1.Click
        If vLanguage = "Portuguese" Then
            ToolTip1.SetToolTip(HelpButton1, "Se você não sabe o tipo de script que o seu servidor é compatível. " & vbCrLf & " Ligue para o provedor de hospedagem do seu site. Eles serão capazes de ajudá-lo.")
        Else
            ToolTip1.SetToolTip(HelpButton1, "If you don't know the type of script your server is compatible." & vbCrLf & "Call your internet hosting service provider. They will be able to help you.")
        End If
    End Sub

    ''' <summary>
    ''' Mono's ContainerControl.Validate does nothing, so the boxes are written as .NET's
    ''' Validate and EndEdit would (see Product.WriteBoundValues).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        ' This form is passed as the container whose bound controls are written back.
        Product.WriteBoundValues(Me)
        ' The result is always True, so a caller such as GoSave never sees a validation failure
        ' from here and always goes on to EndEdit and UpdateAll.
        Return True
    End Function

End Class
