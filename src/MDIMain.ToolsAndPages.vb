Imports System.IO.Directory
Imports Microsoft.Win32
Imports System
Imports System.Math
Imports System.Data.OleDb
Imports System.Net.Mail
Imports Microsoft.VisualBasic
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Runtime.Serialization.Formatters.Binary

Partial Public Class MDIMain
    Inherits System.Windows.Forms.Form

    Public WithEvents Toolbar1 As System.Windows.Forms.ToolStrip

    Private Sub ToolBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolBarToolStripMenuItem.Click
        ' The toolbar follows the item's Checked state as it stands when the click is handled.
        If ToolBarToolStripMenuItem.Checked = True Then
            ToolBarToolStripMenuItem.Checked = True
            Toolbar1.Visible = True
        Else
            ToolBarToolStripMenuItem.Checked = False
            Toolbar1.Visible = False
        End If
    End Sub

    Private Sub OnlineUpdateToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OnlineUpdateToolStripMenuItem.Click
        OnLineUpdate.MdiParent = Me
        OnLineUpdate.Show()
        OnLineUpdate.BringToFront()
        ' The update date is saved whenever the update window is opened, whether or not an update
        ' then runs. SaveSetting writes to the current user's VB program settings in the registry.
        SaveSetting(My.Application.Info.Title, "Settings", "UpdateDate", Now)
    End Sub

    Private Sub LocalDriveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalDriveToolStripMenuItem.Click
        ' The local preview needs the generated site; Out\index.html exists only after the site
        ' has been created.
        If System.IO.File.Exists(vAppPath & "\Out\index.html") = True Then
            Browser.MdiParent = Me
            Browser.Show()
            Browser.BringToFront()
            Browser.ComboBoxAddress.Text = vAppPath & "\Out\index.html"
            Browser.Go()
        Else
            If vLanguage = "Portuguese" Then
                MsgBox("Desculpe! o arquivo não foi encontrado. Você deve criar o seu site primeiro.", MsgBoxStyle.Information)
            Else
                MsgBox("Sorry! file not found. You must create your site first.", MsgBoxStyle.Information)
            End If
        End If
    End Sub

    Private Sub InternetWebSiteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InternetWebSiteToolStripMenuItem.Click
        Try
            Dim vSiteAddress As String = ""
            Using myConnStringG As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & vDataPath & ";")
                myConnStringG.Open()
                Dim myCommG As New System.Data.OleDb.OleDbCommand("select * from [General]", myConnStringG)
                Using myGR As OleDbDataReader = myCommG.ExecuteReader
                    ' Reads column 28 of [General]. If there are several rows, the last one wins. A null
                    ' value there raises an error that the Catch reports.
                    While myGR.Read()
                        vSiteAddress = myGR(28)
                    End While
                    myGR.Close()
                End Using
                myConnStringG.Close()
            End Using
            ' A blank site address closes quietly without opening the browser.
            If Trim(vSiteAddress) = "" Then Exit Sub
            Browser.MdiParent = Me
            Browser.Show()
            Browser.BringToFront()
            Browser.ComboBoxAddress.Text = vSiteAddress
            Browser.Go()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DatabaseRepairToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DatabaseRepairToolStripMenuItem.Click
        If System.IO.File.Exists(vAppPath & "\Repair.exe") = True Then
            Try
                Process.Start(vAppPath & "\Repair.exe")
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            ' The program exits only after Repair.exe has started. If the start fails, the error
            ' is shown and the program stays open.
            Application.Exit()
        Else
            System.Windows.Forms.MessageBox.Show("The " & vAppPath & "\Repair.exe could not to be found")
        End If
    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        Try
            ' The help path is rebuilt from vAppPath on every call. A missing help file shows up
            ' as the error message.
            HelpProvider1.HelpNamespace = vAppPath & "\" & vScsHelp
            Help.ShowHelp(Me, HelpProvider1.HelpNamespace)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub IndexToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IndexToolStripMenuItem.Click
        Try
            HelpProvider1.HelpNamespace = vAppPath & "\" & vScsHelp
            Help.ShowHelp(Me, HelpProvider1.HelpNamespace, HelpNavigator.Index)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SearchToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchToolStripMenuItem.Click
        Try
            Browser.MdiParent = Me
            Browser.Show()
            Browser.BringToFront()
            Browser.ComboBoxAddress.Text = "http://www.google.com/"
            Browser.Go()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CreatingShoppingCartToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreatingShoppingCartToolStripMenuItem.Click
        Create.MdiParent = Me
        Create.Show()
        Create.BringToFront()
    End Sub

    Private Sub _Toolbar1_Button20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Toolbar1_Button20.Click
        CreatingShoppingCartToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Adds a standard page to SitePages when it is missing. vPageName must be one of STARTUP,
    ''' ABOUT, CHECK, CONDITIONS, CONTACT, STATUS, PRODUCTS or SERVICES; any other value still saves
    ''' a row, but with empty name and URL.
    ''' </summary>
    Public Sub CreateMissingPage(ByVal vPageName As String)
        Dim CheckPosition As Integer
        Dim CheckID As Integer
        ' Sorting by ID and moving to the last row makes the new ID the highest existing ID plus
        ' one. With IDs 1, 2 and 7 the new page gets 8. On an empty list CheckID stays 0.
        SitePages.ExPagesBindingSource.Sort = "ID"
        If SitePages.ExPagesBindingSource.Count > 0 Then
            SitePages.ExPagesBindingSource.MoveLast()
            CheckID = Val(SitePages.ExPagesBindingSource.Current("ID")) + 1
        End If
        ' The sort goes back to Position before the new row is added. The new page goes at the
        ' end: with 5 pages its position is 6.
        SitePages.ExPagesBindingSource.Sort = "Position"
        SitePages.ExPagesBindingSource.MoveLast()
        CheckPosition = SitePages.ExPagesBindingSource.Count + 1
        SitePages.ExPagesBindingNavigator.AddNewItem.PerformClick()
        ' Lets the new row bind to the form's controls before they are filled in. Otherwise the
        ' values below could land on the previous row.
        Application.DoEvents()
        SitePages.HTMLCheckBox.Checked = False
        SitePages.HyperlinkCheckBox.Checked = False
        SitePages.TopLinkCheckBox.Checked = False
        SitePages.DisableLinkCheckBox.Checked = False
        SitePages.TypeTextBox.Text = vPageName
        SitePages.PositionTextBox.Text = CheckPosition
        SitePages.IDTextBox.Text = CheckID
        SitePages.IconPictureBox.Image = ImageFromFile(vAppPath & "\Page.bmp")
        SitePages.PageTextTextBox.Text = ""
        SitePages.DisableLinkCheckBox.Checked = False


        If vLanguage = "Portuguese" Then
            If vPageName = "STARTUP" Then
                SitePages.NameTextBox.Text = "Primeira Página"
                SitePages.URLTextBox.Text = "startup.html"
            ElseIf vPageName = "ABOUT" Then
                SitePages.NameTextBox.Text = "Quem Somos"
                SitePages.URLTextBox.Text = "aboutus.html"
            ElseIf vPageName = "CHECK" Then
                SitePages.NameTextBox.Text = "Concluir Compra"
                SitePages.URLTextBox.Text = "checkout.html"
            ElseIf vPageName = "CONDITIONS" Then
                SitePages.NameTextBox.Text = "Condições"
                SitePages.URLTextBox.Text = "conditions.html"
            ElseIf vPageName = "CONTACT" Then
                SitePages.NameTextBox.Text = "Fale Conosco"
                SitePages.URLTextBox.Text = "contact.html"
            ElseIf vPageName = "STATUS" Then
                SitePages.NameTextBox.Text = "Situação do Pedido"
                SitePages.URLTextBox.Text = "status.html"
                ' Only the STATUS page gets starting HTML; every other page starts with empty
                ' text.
                SitePages.PageTextTextBox.Text = "<P align=center><TABLE><TBODY><TR><TD colSpan=3><P class=para><DIV class=para><FONT face=Verdana size=2>Para receber o status de qualquer ordem, por favor preencha os campos abaixo. </FONT></DIV><DIV class=para><FONT face=Verdana size=2>Para fins de segurança que são obrigados a fornecer duas informações referentes ao seu fim. </FONT></DIV><P><FONT face=Verdana size=2></FONT></P><P class=para><B><FONT color=#ff0000 size=3>*</FONT></B><FONT face=Verdana size=2> Campos obrigatórios. <BR><BR></FONT></P></TD></TR></TBODY></TABLE><BR><IFRAME style='WIDTH: 471px; HEIGHT: 301px' border=0 marginWidth=0 marginHeight=0 src='https://www.orderstatus.example/clients/get_status.asp' frameBorder=0></IFRAME></P>"
            ElseIf vPageName = "PRODUCTS" Then
                SitePages.NameTextBox.Text = "Lista de Produtos"
                SitePages.URLTextBox.Text = "products.html"
            ElseIf vPageName = "SERVICES" Then
                SitePages.NameTextBox.Text = "Serviços"
                SitePages.URLTextBox.Text = "services.html"
            End If
        Else
            If vPageName = "STARTUP" Then
                SitePages.NameTextBox.Text = "First Page"
                SitePages.URLTextBox.Text = "startup.html"
            ElseIf vPageName = "ABOUT" Then
                SitePages.NameTextBox.Text = "About Us"
                SitePages.URLTextBox.Text = "aboutus.html"
            ElseIf vPageName = "CHECK" Then
                SitePages.NameTextBox.Text = "Check Out"
                SitePages.URLTextBox.Text = "checkout.html"
            ElseIf vPageName = "CONDITIONS" Then
                SitePages.NameTextBox.Text = "Conditions"
                SitePages.URLTextBox.Text = "conditions.html"
            ElseIf vPageName = "CONTACT" Then
                SitePages.NameTextBox.Text = "Contact Us"
                SitePages.URLTextBox.Text = "contact.html"
            ElseIf vPageName = "STATUS" Then
                SitePages.NameTextBox.Text = "Order Status"
                SitePages.URLTextBox.Text = "status.html"
                SitePages.PageTextTextBox.Text = "<P align=center><TABLE><TBODY><TR><TD colSpan=3><P class=para><DIV class=para><FONT face=Verdana size=2>To receive the status of any order, please fill in the fields below. </FONT></DIV><DIV class=para><FONT face=Verdana size=2>For Security purposes you are required to provide two pieces of information pertaining to your order. </FONT></DIV><P><FONT face=Verdana size=2></FONT></P><P class=para><B><FONT color=#ff0000 size=3>*</FONT></B><FONT face=Verdana size=2> All fields are required. <BR><BR></FONT></P></TD></TR></TBODY></TABLE><BR><IFRAME style='WIDTH: 471px; HEIGHT: 301px' border=0 marginWidth=0 marginHeight=0 src='https://www.orderstatus.example/clients/get_status.asp' frameBorder=0></IFRAME></P>"
            ElseIf vPageName = "PRODUCTS" Then
                SitePages.NameTextBox.Text = "Products List"
                SitePages.URLTextBox.Text = "products.html"
            ElseIf vPageName = "SERVICES" Then
                SitePages.NameTextBox.Text = "Services"
                SitePages.URLTextBox.Text = "services.html"
            End If
        End If
        ' Nothing is stored until GoSave runs. The controls above only fill the new row.
        SitePages.GoSave()
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub PriceListPageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PriceListPageToolStripMenuItem.Click
        Dim CheckExist As Boolean
        ' Any open editor is closed before it is filled with the products page.
        If PageEditor.Visible = True Then
            PageEditor.Close()
        End If
        SitePages.MdiParent = Me
        SitePages.Show()
        SitePages.BringToFront()
        ' Find returns -1 when no row has Type PRODUCTS, so the page is created first.
        CheckExist = CBool(IIf(SitePages.ExPagesBindingSource.Find("Type", "PRODUCTS") = -1, False, True))
        If CheckExist = False Then
            CreateMissingPage("PRODUCTS")
        End If
        ' Searched again after a possible create, because the new row's index is only known once
        ' it has been saved.
        SitePages.ExPagesBindingSource.Position = SitePages.ExPagesBindingSource.Find("Type", "PRODUCTS")
        Application.DoEvents()
        PageEditor.MdiParent = Me
        PageEditor.Show()
        PageEditor.BringToFront()
        ' The page is marked as an existing page, not a new one, in both forms.
        SitePages.TextBoxNew.Text = "False"
        PageEditor.TextBoxNew.Text = SitePages.TextBoxNew.Text
        PageEditor.NameTextBox.Text = Trim(SitePages.NameTextBox.Text)
        PageEditor.IDTextBox.Text = Trim(SitePages.IDTextBox.Text)
        PageEditor.AxHTMLed1.DocumentHTML = Trim(SitePages.PageTextTextBox.Text)
        PageEditor.DisableLinkCheckBox.Checked = SitePages.DisableLinkCheckBox.Checked
        PageEditor.URLTextBox.Text = Trim(SitePages.URLTextBox.Text)
        PageEditor.EmailTextBox.Text = Trim(SitePages.EmailTextBox.Text)
        PageEditor.SubjectTextBox.Text = Trim(SitePages.SubjectTextBox.Text)
        PageEditor.ConfirmationTextBox.Text = Trim(SitePages.ConfURLTextBox.Text)
        ' The page panel fills the editor's height minus a fixed 116 pixels.
        PageEditor.PagePanel.Height = PageEditor.Height - 116
        PageEditor.AddOnTab.Visible = False
        PageEditor.Products1GroupBox.Visible = False
        PageEditor.Products2GroupBox.Visible = False
        PageEditor.ExtraButton.Visible = True
        If PageEditor.ExtraButton.Visible = True Then
            PageEditor.GoExtraButton(sender, e)
        End If
        ' LinkType 1 to 4 picks the layout. Any other value, blank included, keeps the
        ' three-column default.
        If vLanguage = "Portuguese" Then
            PageEditor.Layout.Text = "3 colunas"
            If SitePages.LinkTypeTextBox.Text = "1" Then PageEditor.Layout.Text = "1 coluna"
            If SitePages.LinkTypeTextBox.Text = "2" Then PageEditor.Layout.Text = "2 colunas menu à esquerda"
            If SitePages.LinkTypeTextBox.Text = "3" Then PageEditor.Layout.Text = "2 colunas menu à direita"
            If SitePages.LinkTypeTextBox.Text = "4" Then PageEditor.Layout.Text = "3 colunas"
        Else
            PageEditor.Layout.Text = "3 columns"
            If SitePages.LinkTypeTextBox.Text = "1" Then PageEditor.Layout.Text = "1 column"
            If SitePages.LinkTypeTextBox.Text = "2" Then PageEditor.Layout.Text = "2 columns left menu"
            If SitePages.LinkTypeTextBox.Text = "3" Then PageEditor.Layout.Text = "2 columns right menu"
            If SitePages.LinkTypeTextBox.Text = "4" Then PageEditor.Layout.Text = "3 columns"
        End If
    End Sub

    Private Sub ImageControlListToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImageControlListToolStripMenuItem.Click
        ImageControl.MdiParent = Me
        ImageControl.Show()
        ImageControl.BringToFront()
    End Sub

    Private Sub EncryptedEmailToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EncryptedEmailToolStripMenuItem.Click
        ' Runs the Restore handler first, then starts a new entry in Orders.
        RestoreToolStripMenuItem_Click(sender, e)
        Orders.AddNew()
    End Sub

    Private Sub ImportFromV3xOrV4xToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportFromV3xOrV4xToolStripMenuItem.Click
        Cursor = Cursors.WaitCursor
        Application.DoEvents()
        ' All child windows are closed before the import window opens. The DoEvents calls let the
        ' wait cursor and the closing windows repaint.
        CloseAllToolStripMenuItem_Click(sender, e)
        Application.DoEvents()
        ImportData.MdiParent = Me
        ImportData.Show()
        ImportData.BringToFront()
        Application.DoEvents()
        Cursor = Cursors.Default
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        RestoreToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub EnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToolStripMenuItem.Click
        ' Clicking the item that is already checked does nothing. The choice is saved before the
        ' question, so it takes effect at the next start even if the user says No.
        If EnglishToolStripMenuItem.Checked = True Then Exit Sub
        EnglishToolStripMenuItem.Checked = True
        PortugueseToolStripMenuItem.Checked = False
        SaveSetting(My.Application.Info.Title, "Settings", "Language", "English")
        ' The prompt is in Portuguese, the language still in use until the restart.
        Dim vMsg As Object = MsgBox("Você deve reiniciar o ""Shopping Cart System"" para que a mudança de linguagem, feita por você, seja efetividade. Deseja fechar seu programa agora?", vbQuestion + vbYesNo)
        If vMsg <> vbYes Then Exit Sub
        Application.Restart()
    End Sub

    Private Sub PortugueseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortugueseToolStripMenuItem.Click
        ' Same flow as the English item: the setting is saved first and only a Yes restarts now.
        If PortugueseToolStripMenuItem.Checked = True Then Exit Sub
        PortugueseToolStripMenuItem.Checked = True
        EnglishToolStripMenuItem.Checked = False
        SaveSetting(My.Application.Info.Title, "Settings", "Language", "Portuguese")
        ' The prompt is in English, the language still in use until the restart.
        Dim vMsg As Object = MsgBox("You must restart your ""Shopping Cart System"" for the language change made by you to take affect. Do you want to close your program now?", vbQuestion + vbYesNo)
        If vMsg <> vbYes Then Exit Sub
        Application.Restart()
    End Sub

    Private Sub InventoryControlToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryControlToolStripMenuItem.Click
        ' DoEvents lets the wait cursor appear before the inventory window loads.
        Cursor = Cursors.WaitCursor
        Application.DoEvents()
        Inventory.MdiParent = Me
        Inventory.Show()
        Inventory.BringToFront()
        Application.DoEvents()
        Cursor = Cursors.Default
    End Sub

    Private Sub AboutUsPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutUsPageToolStripMenuItem.Click
        OpenStandardPage("ABOUT", sender, e)
    End Sub

    Private Sub ConditionsPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConditionsPageToolStripMenuItem.Click
        OpenStandardPage("CONDITIONS", sender, e)
    End Sub

    Private Sub OrderStatusPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderStatusPageToolStripMenuItem.Click
        OpenStandardPage("STATUS", sender, e)
    End Sub

    ''' <summary>
    ''' Opens a standard page in PageEditor as the first page and checkout items do, creating the
    ''' page when it is missing. SitePages' rules apply: the about page keeps the Extra button with
    ''' only its middle add-on tab; the conditions and status pages have no add-ons.
    ''' </summary>
    Private Sub OpenStandardPage(ByVal vType As String, ByVal sender As Object, ByVal e As System.EventArgs)
        If PageEditor.Visible = True Then
            PageEditor.Close()
        End If
        SitePages.MdiParent = Me
        SitePages.Show()
        SitePages.BringToFront()
        If SitePages.ExPagesBindingSource.Find("Type", vType) = -1 Then
            CreateMissingPage(vType)
        End If
        SitePages.ExPagesBindingSource.Position = SitePages.ExPagesBindingSource.Find("Type", vType)
        Application.DoEvents()
        PageEditor.MdiParent = Me
        PageEditor.Show()
        PageEditor.BringToFront()
        SitePages.TextBoxNew.Text = "False"
        PageEditor.TextBoxNew.Text = SitePages.TextBoxNew.Text
        PageEditor.NameTextBox.Text = Trim(SitePages.NameTextBox.Text)
        PageEditor.IDTextBox.Text = Trim(SitePages.IDTextBox.Text)
        PageEditor.AxHTMLed1.DocumentHTML = Trim(SitePages.PageTextTextBox.Text)
        PageEditor.DisableLinkCheckBox.Checked = SitePages.DisableLinkCheckBox.Checked
        PageEditor.URLTextBox.Text = Trim(SitePages.URLTextBox.Text)
        PageEditor.EmailTextBox.Text = Trim(SitePages.EmailTextBox.Text)
        PageEditor.SubjectTextBox.Text = Trim(SitePages.SubjectTextBox.Text)
        PageEditor.ConfirmationTextBox.Text = Trim(SitePages.ConfURLTextBox.Text)
        PageEditor.AddOnTab.Visible = False
        PageEditor.Products1GroupBox.Visible = False
        PageEditor.Products2GroupBox.Visible = False
        If vType = "ABOUT" Then
            PageEditor.PagePanel.Height = PageEditor.Height - 116
            PageEditor.ExtraButton.Visible = True
            PageEditor.AddOnTab.TabPages.RemoveAt(2)
            PageEditor.AddOnTab.TabPages.RemoveAt(0)
            PageEditor.GoExtraButton(sender, e)
        Else
            PageEditor.PagePanel.Height = PageEditor.Height - 101
            PageEditor.ExtraButton.Visible = False
        End If
        ' LinkType 1 to 4 picks the layout, as in SitePages; any other value keeps three columns.
        Dim vLayouts() As String = {"3 columns", "1 column", "2 columns left menu", "2 columns right menu", "3 columns"}
        If vLanguage = "Portuguese" Then vLayouts = New String() {"3 colunas", "1 coluna", "2 colunas menu à esquerda", "2 colunas menu à direita", "3 colunas"}
        Dim vLinkType As Integer = Val(SitePages.LinkTypeTextBox.Text)
        If vLinkType < 1 Or vLinkType > 4 Then vLinkType = 0
        PageEditor.Layout.Text = vLayouts(vLinkType)
    End Sub

    Private Sub TemplatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TemplatesToolStripMenuItem.Click
        Templates.MdiParent = Me
        Templates.Show()
        Templates.BringToFront()
    End Sub

    ''' <summary>
    ''' The first Edit item (it keeps its template name) and the Orders toolbar button open the
    ''' orders window.
    ''' </summary>
    Private Sub RestoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreToolStripMenuItem.Click
        Orders.MdiParent = Me
        Orders.Show()
        Orders.BringToFront()
    End Sub

    ''' <summary>
    ''' Undo and Redo act on the active child window. The forms that keep an undo list define GoUndo
    ''' and GoRedo and enable these entries; for any other window, or none, nothing happens.
    ''' </summary>
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click, ToolStripButton1.Click
        Try
            CObj(Me.ActiveMdiChild).GoUndo()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click, ToolStripButton2.Click
        Try
            CObj(Me.ActiveMdiChild).GoRedo()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GoToSCSWebToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoToSCSWebToolStripMenuItem.Click
        Browser.MdiParent = Me
        Browser.Show()
        Browser.BringToFront()
        Browser.ComboBoxAddress.Text = "http://www.vendor.example/"
        Browser.Go()
    End Sub

    ''' <summary>
    ''' Button23 stands right after Create in the site-building group: it publishes the site just
    ''' built, as Tools > Upload FTP Transfer does (its caption and tooltip say Upload).
    ''' </summary>
    Private Sub _Toolbar1_Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Toolbar1_Button23.Click
        UploadFTPTransferToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Button22 follows Orders in the group after the site-building one: it previews the site on the
    ''' local drive, as Tools > Web Site Preview > Local Drive does (its caption says Preview).
    ''' </summary>
    Private Sub _Toolbar1_Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Toolbar1_Button22.Click
        LocalDriveToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Button24 stands alone at the end of the toolbar, where help goes: it opens the help contents.
    ''' </summary>
    Private Sub _Toolbar1_Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Toolbar1_Button24.Click
        ContentsToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The page buttons before Prices (Home, Contact, Checkout, About, Conditions) open the same pages
    ''' as the File menu's page items.
    ''' </summary>
    Private Sub PageButtons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Toolbar1_Button10.Click, _Toolbar1_Button11.Click, _Toolbar1_Button12.Click, _Toolbar1_Button13.Click, _Toolbar1_Button14.Click
        If sender Is _Toolbar1_Button10 Then StoreFirstPageToolStripMenuItem_Click(sender, e)
        If sender Is _Toolbar1_Button11 Then ContactUsPageToolStripMenuItem_Click(sender, e)
        If sender Is _Toolbar1_Button12 Then CheckOutPageToolStripMenuItem_Click(sender, e)
        If sender Is _Toolbar1_Button13 Then AboutUsPageToolStripMenuItem_Click(sender, e)
        If sender Is _Toolbar1_Button14 Then ConditionsPageToolStripMenuItem_Click(sender, e)
    End Sub

End Class
