Imports System.IO
Imports System.Net
Imports KellermanSoftware.NetFtpLibrary
Public Class Inventory
    Private _ftp As Kellermansoftware.Netftplibrary.FTP
    Private _CurrentLocalDirectory As String
    Private _Loading As Boolean = False

    Dim vDateNew As String = ""

    Dim vDomainName As String
    Dim vEnableInventory As Boolean = False

    Dim vProxyHost As String = ""
    Dim vProxyUser As String = ""
    Dim vProxyPass As String = ""

    Dim vUpdate As Boolean = False

    ''' <summary>
    ''' Commits any pending grid edit to the Products binding, then writes every changed row of the
    ''' dataset back to the database. The download path also calls this handler directly to save the
    ''' stock values it has just written.
    ''' </summary>
    Private Sub ProductsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductsBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ProductsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

    End Sub

    ''' <summary>
    ''' Only the current General row is read, which is the first one after the fill. If inventory
    ''' sync is enabled, the browser starts loading the site's stock file at once, so the download
    ''' can later read it from the page. DomainName is joined to the file name as it is, so it must
    ''' already end in "/" here.
    ''' </summary>
    Private Sub Inventory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.GeneralTableAdapter.Fill(Me.DemoStore6DataSet.General)
        Me.ProductsTableAdapter.Fill(Me.DemoStore6DataSet.Products)

        If Not IsDBNull(GeneralBindingSource.Current("DomainName")) Then vDomainName = GeneralBindingSource.Current("DomainName")
        If Not IsDBNull(GeneralBindingSource.Current("EnableInventory")) Then vEnableInventory = GeneralBindingSource.Current("EnableInventory")

        _ftp = New Kellermansoftware.Netftplibrary.FTP("YOUR_LICENSE_OWNER", "YOUR_LICENSE_KEY")

        If vEnableInventory = True Then
            WebBrowser1.Navigate(Trim(vDomainName & "InvData.txt"))
        Else
            ' With sync disabled, editing, download, upload and save are all turned off; only
            ' Close stays usable.
            ProductsDataGridView.Enabled = False
            ButtonDownload.Enabled = False
            ButtonUpload.Enabled = False
            ButtonSave.Enabled = False
        End If

    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Try
            Me.Validate()
            Me.ProductsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

            ' Reloads the Products table on the Product form when it is open, so that form shows
            ' the values just saved.
            If Product.Visible = True Then
                Product.ProductsTableAdapter.Fill(Product.DemoStore6DataSet.Products)
            End If

            Sound.PlayWaveFile(vAppPath & "\Sounds\Save.wav")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ButtonUpdate_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDownload.Click
        ' Reloads the page so the browser's copy of the stock file is current before
        ' DownloadInventory reads it.
        WebBrowser1.Refresh()

        Dim ans As Object
        If vLanguage = "Portuguese" Then
            ans = MsgBox("Esta opção irá baixar o inventário atual do seu site e atualizar seu banco de dados no seu computador substituindo os dados atuais." & vbNewLine & "Gostaria de baixar e atualizar agora?", vbQuestion + vbYesNo)
            If ans <> vbYes Then
                Exit Sub
            End If
        Else
            ans = MsgBox("This option will download the current inventory on your site and update the database on your computer replacing the current data." & vbNewLine & "Would you like to download and update now?", vbQuestion + vbYesNo)
            If ans <> vbYes Then
                Exit Sub
            End If
        End If

        ' Clearing all three filter boxes raises their TextChanged events, and FilterGrid then
        ' removes the filter. This matters because BindingSource.Find searches only the filtered
        ' list, so a leftover filter would hide products from the update.
        ItemNumberTextBox.Text = ""
        ProductsNameTextBox.Text = ""
        InventoryTextBox.Text = ""

        Application.DoEvents()
        DownloadInventory(sender, e)

    End Sub

    ''' <summary>
    ''' Reads the site's stock file, writes each listed quantity into the matching product row, and
    ''' saves. The file is parsed as "Inv&lt;ID&gt;=&lt;qty&gt;" entries separated by ";", the same
    ''' format CreateInvData writes. Any error ends up in the outer Catch, which restores the cursor
    ''' and shows the message.
    ''' </summary>
    Sub DownloadInventory(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sText As String
        ' The site's stock file: as the browser shows it, or read directly when the browser has no document (Mono).
        Dim ReadInventoryFile = Function() If(WebBrowser1.Document Is Nothing, New WebClient().DownloadString(Trim(vDomainName & "InvData.txt")), WebBrowser1.Document.Body.InnerText)
        Try
            Cursor = Cursors.WaitCursor
            Application.DoEvents()

            Try
                sText = ReadInventoryFile()
            Catch ex As Exception
                ' On a first failure, waits two seconds while still pumping messages so the form
                ' stays responsive, then tries once more. A second failure falls through to the
                ' outer Catch.
                Dim myDelay As Date = Now.AddSeconds(2)
                Do Until Now >= myDelay
                    Application.DoEvents()
                Loop
                sText = ReadInventoryFile()
            End Try

            ' Drops the final character of the text. CreateInvData's trimmed output ends in ";",
            ' so "Inv7=3; Inv9=0;" becomes "Inv7=3; Inv9=0" and Split produces no empty last
            ' entry.
            sText = Mid(sText, 1, Len(sText) - 1)

            ' Text is accepted only if it contains "Inv" and no "html" in any case. An HTML page
            ' returned in place of the stock file is therefore reported as "file not found".
            If InStr(1, sText, "Inv") > 0 And InStr(1, LCase(sText), "html") = 0 Then

                Dim sProduct() As String
                sProduct = Split(sText, ";")
                Dim sProductID As String = ""
                Dim sProductInventory As String = ""
                Dim Item As String

                For Each Item In sProduct
                    Item = Trim(Item)
                    ' For "Inv12=5", "=" is at position 6, so the ID is Mid(Item, 4, 2) = "12" and
                    ' the quantity is everything after "=", here "5". An entry with no "=" makes
                    ' Mid throw, and the outer Catch reports it.
                    sProductID = Mid(Item, 4, InStr(Item, "=") - 4)
                    sProductInventory = Mid(Item, InStr(1, Item, "=") + 1, Len(Item) - InStr(1, Item, "="))
                    ' Entries whose ID does not parse to a non-zero number are skipped.
                    If Val(sProductID) <> 0 Then
                        ProductsBindingSource.Position = ProductsBindingSource.Find("ID", sProductID)
                        ProductsBindingSource.Position = ProductsBindingSource.Find("ID", sProductID)
                        ProductsBindingSource.Current("Inventory") = sProductInventory
                    End If

                Next

                ProductsBindingNavigatorSaveItem_Click(sender, e)

                ' After saving, refreshes the Product form's table and moves this form back to the
                ' product that form is showing.
                If Product.Visible = True Then
                    Product.ProductsTableAdapter.Fill(Product.DemoStore6DataSet.Products)
                    ProductsBindingSource.Position = ProductsBindingSource.Find("ID", Product.IDTextBox.Text)
                End If

                Cursor = Cursors.Default
                Application.DoEvents()

                If vLanguage = "Portuguese" Then
                    MsgBox("Seu estoque local foi atualizado com sucesso.", vbInformation)
                Else
                    MsgBox("Local inventory has been updated successfully.", vbInformation)
                End If

            Else
                Cursor = Cursors.Default
                Application.DoEvents()

                If vLanguage = "Portuguese" Then
                    MsgBox("Desculpe! Arquivo de estoque não encontrado.", vbInformation)
                Else
                    MsgBox("Sorry! Inventory file not found.", vbInformation)
                End If
            End If

        Catch ex As Exception
            Cursor = Cursors.Default
            Application.DoEvents()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Proxy host and credentials are loaded from the application's saved settings, with "" as the
    ''' default, before the user confirms. getProxyFromGUI reads them later.
    ''' </summary>
    Private Sub ButtonUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpload.Click
        vProxyHost = GetSetting(My.Application.Info.Title, "Settings", "ProxyHost", "")
        vProxyUser = GetSetting(My.Application.Info.Title, "Settings", "ProxyUser", "")
        vProxyPass = GetSetting(My.Application.Info.Title, "Settings", "ProxyPass", "")

        Dim ans As Object
        If vLanguage = "Portuguese" Then
            ans = MsgBox("Esta opção irá carregar o estoque atual do computador e atualizar o inventário do seu site substituindo os dados atuais." & vbNewLine & "Gostaria de fazer o upload e atualizar agora?", vbQuestion + vbYesNo)
            If ans <> vbYes Then
                Exit Sub
            End If
        Else
            ans = MsgBox("This option will upload the current inventory on your computer and update your site inventory replacing the current data." & vbNewLine & "Would you like to upload and update now?", vbQuestion + vbYesNo)
            If ans <> vbYes Then
                Exit Sub
            End If
        End If
        Application.DoEvents()
        UploadInventory(sender, e)
    End Sub

    ''' <summary>
    ''' Saves the grid first, then regenerates the local InvData.txt from the saved rows. It then
    ''' reads the FTP credentials from the General row, connects, and picks a remote folder based on
    ''' the path part of DomainName. Finally it uploads the file while a modal progress form tracks
    ''' the transfer.
    ''' </summary>
    Sub UploadInventory(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ProductsBindingNavigatorSaveItem_Click(sender, e)
        Application.DoEvents()
        CreateInvData()
        Application.DoEvents()


        Dim CurrentFTPStatus As Boolean
        Dim siteFTP As String = ""
        Dim userFTP As String = ""
        Dim passFTP As String = ""
        Dim DomainName As String = ""

        Dim ProxyObject As WebProxy

        Dim pos As Integer
        Dim SubFolder As String = ""
        Dim TargetFile As String = ""

        Try

            siteFTP = ""
            userFTP = ""
            passFTP = ""
            DomainName = ""

            ' Refreshes the General binding so Current reflects the table's present values before
            ' the credentials are read.
            GeneralBindingSource.ResetBindings(True)
            If Not IsDBNull(GeneralBindingSource.Current("SiteFTP")) Then siteFTP = GeneralBindingSource.Current("SiteFTP")
            If Not IsDBNull(GeneralBindingSource.Current("UserFTP")) Then userFTP = GeneralBindingSource.Current("UserFTP")
            If Not IsDBNull(GeneralBindingSource.Current("Password")) Then passFTP = GeneralBindingSource.Current("Password")
            If Not IsDBNull(GeneralBindingSource.Current("DomainName")) Then DomainName = GeneralBindingSource.Current("DomainName")

            ' Guarantees the trailing "/" that the folder extraction below relies on.
            If Not DomainName.EndsWith("/") Then
                DomainName = DomainName & "/"
            End If


            ' If any of host, user or password is blank, the upload stops before connecting and
            ' the FtpLogin form opens inside the main MDI window.
            If Trim(siteFTP) = "" Or Trim(userFTP) = "" Or Trim(passFTP) = "" Then
                If vLanguage = "Portuguese" Then
                    MsgBox("Sua ""Senha"" ou ""Usuário"" não está correto." & vbNewLine & "Corrija o problema e tente novamente.", vbExclamation)
                Else
                    MsgBox("Your ""Password"" or ""Username"" is not correct." & vbNewLine & "Fix the problem then try again.", vbExclamation)
                End If

                FtpLogin.MdiParent = MDIMain
                FtpLogin.Show()
                FtpLogin.BringToFront()

                Exit Sub
            End If

            Try
                pos = InStr(DomainName, "//")
                SubFolder = Mid(DomainName, pos + 2, Len(DomainName))
                pos = InStr(SubFolder, "/")
                TargetFile = Mid(SubFolder, pos, Len(DomainName))
            Catch ex As Exception
                TargetFile = ""
            End Try


            Cursor = Cursors.WaitCursor
            Application.DoEvents()

            ' Plain FTP on port 21 in passive binary mode, allowed to overwrite the existing
            ' remote file, including read-only ones. Numeric settings are converted implicitly
            ' from strings.
            _ftp.EnableSSL = False
            _ftp.HostAddress = siteFTP
            _ftp.OverwriteFiles = True
            _ftp.OverwriteReadOnlyFiles = True
            _ftp.Password = passFTP
            _ftp.Port = "21"
            _ftp.ReadWriteTimeout = "30000"
            _ftp.Timeout = "30000"
            _ftp.UseBinary = True
            _ftp.UsePassive = True
            _ftp.UserName = userFTP

            ' An empty proxy host yields a default WebProxy; otherwise the host must form a valid
            ' Uri, or the outer Catch handles the exception.
            ProxyObject = getProxyFromGUI()

            Application.DoEvents()
            _ftp.Connect()
            Application.DoEvents()

            ' Slashes are stripped before the existence check, so "/shop/" is tested as "shop".
            CurrentFTPStatus = _ftp.DirectoryExists(Replace(TargetFile, "/", ""))

            Try

                ' The site root, or a folder that was not found, sends the upload to the parent
                ' directory. Otherwise the path is appended to the current directory.
                If TargetFile = "/" Or CurrentFTPStatus = False Then
                    _ftp.CurrentDirectory = _ftp.ParentDirectory
                Else
                    _ftp.CurrentDirectory += TargetFile
                End If

            Catch ex As Exception
                Cursor = Cursors.Default
                Application.DoEvents()
                MessageBox.Show(ex.Message, "FTP Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End Try

        Catch ex As Exception
            Cursor = Cursors.Default
            Application.DoEvents()
            ' The error message text decides what the user is told: messages containing "pass" are
            ' treated as bad credentials and messages containing "host" as a connection or
            ' host-name problem. Every branch reopens FtpLogin, and the client is then
            ' disconnected and disposed.
            If InStr(LCase(ex.Message), "pass") > 0 Then
                If vLanguage = "Portuguese" Then
                    MsgBox("Sua ""Senha"" ou ""Usuário"" não está correto." & vbNewLine & "Corrija o problema e tente novamente.", vbExclamation)
                Else
                    MsgBox("Your ""Password"" or ""Username"" is not correct." & vbNewLine & "Fix the problem then try again.", vbExclamation)
                End If
                FtpLogin.MdiParent = MDIMain
                FtpLogin.Show()
                FtpLogin.BringToFront()
            Else
                If InStr(LCase(ex.Message), "host") > 0 Then

                    If vLanguage = "Portuguese" Then
                        MsgBox("Não foi possível conectar à Internet ou o seu ""Nome do Host"" não está correto." & vbNewLine & "Corrija o problema e tente novamente.", vbExclamation)
                    Else
                        MsgBox("Could not connect to the internet or your ""Host Name"" is not correct." & vbNewLine & "Fix the problem then try again.", vbExclamation)
                    End If

                    FtpLogin.MdiParent = MDIMain
                    FtpLogin.Show()
                    FtpLogin.BringToFront()
                Else
                    MsgBox(ex.Message)
                    FtpLogin.MdiParent = MDIMain
                    FtpLogin.Show()
                    FtpLogin.BringToFront()
                End If
            End If


            _ftp.Disconnect()
            _ftp.Dispose()

            Exit Sub
        End Try

        Try
            ' If CreateInvData failed to write the file, nothing is uploaded and the connection is
            ' simply closed.
            If File.Exists(vAppPath & "\InvData.txt") Then

                Dim progress As New ProgressFTP()
                progress._ftp = _ftp
                progress.isDownloading = False

                ' The progress form receives the client's progress and completion events.
                ' UploadFileAsync returns immediately, and ShowDialog blocks until the form
                ' closes. The handlers are removed afterwards so the events no longer point at
                ' that form.
                AddHandler _ftp.FileProgressEvent, AddressOf progress.ftp_ProgressEvent
                AddHandler _ftp.TransferCompleteEvent, AddressOf progress.ftp_TransferCompleteEvent

                _ftp.UploadFileAsync(vAppPath & "\InvData.txt", _ftp.CurrentDirectory & "InvData.txt")
                progress.ShowDialog()
                RemoveHandler _ftp.FileProgressEvent, AddressOf progress.ftp_ProgressEvent
                RemoveHandler _ftp.TransferCompleteEvent, AddressOf progress.ftp_TransferCompleteEvent

                Application.DoEvents()
                _ftp.Disconnect()
                _ftp.Dispose()

                Cursor = Cursors.Default
                WebBrowser1.Refresh()
                If vLanguage = "Portuguese" Then
                    MsgBox("O estoque no seu website foi atualizado com sucesso.", vbInformation)
                Else
                    MsgBox("Website inventory has been updated successfully.", vbInformation)
                End If

            Else
                _ftp.Disconnect()
                _ftp.Dispose()
                Cursor = Cursors.Default
                Application.DoEvents()

            End If

        Catch ex As Exception
            Cursor = Cursors.Default
            Application.DoEvents()
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ItemNumberTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemNumberTextBox.TextChanged
        FilterGrid()
    End Sub

    Private Sub ProductsNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductsNameTextBox.TextChanged
       FilterGrid()
    End Sub

    ''' <summary>
    ''' Allows only the digits 0 to 9 (codes 48 to 57) and Backspace (code 8). Any other key is
    ''' replaced with the null character so the box does not receive it. This keeps the Inventory
    ''' filter that FilterGrid builds numeric.
    ''' </summary>
    Private Sub InventoryTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InventoryTextBox.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        If (KeyAscii < 48 Or KeyAscii > 57) And Not (KeyAscii = 8) Then e.KeyChar = ChrW(0)
    End Sub

    Private Sub InventoryTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryTextBox.TextChanged
       FilterGrid()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid filter from scratch on every keystroke. Removing it first means that
    ''' clearing all three boxes shows every row again. Each clause ends in " AND ", and the last
    ''' four characters are then cut: "Name Like 'ab%' AND " becomes "Name Like 'ab%' ". Name and
    ''' item number are prefix matches with single quotes doubled, and Inventory keeps rows at or
    ''' below the typed number.
    ''' </summary>
    Sub FilterGrid()
        Try
            Dim iStr As String = ""
            Dim iStr1 As String = ""
            Dim iStr2 As String = ""
            Dim iStr3 As String = ""

            ProductsBindingSource.RemoveFilter()
            If Trim(ProductsNameTextBox.Text) <> "" Or Trim(ItemNumberTextBox.Text) <> "" Or Trim(InventoryTextBox.Text) <> "" Then

                If Trim(ProductsNameTextBox.Text) <> "" Then
                    iStr = "Name Like '" & Replace(Trim(ProductsNameTextBox.Text), "'", "''") & "%' AND "
                End If

                If Trim(ItemNumberTextBox.Text) <> "" Then
                    iStr1 = "ItemN Like '" & Replace(Trim(ItemNumberTextBox.Text), "'", "''") & "%' AND "
                End If

                If Trim(InventoryTextBox.Text) <> "" Then
                    iStr2 = "Inventory <= " & Trim(InventoryTextBox.Text) & " AND "
                End If

                iStr3 = iStr & iStr1 & iStr2
                iStr3 = Mid(iStr3, 1, Len(iStr3) - 4)
                ProductsBindingSource.Filter = iStr3

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Walks every product row with MoveFirst/MoveNext after removing the filter, writing
    ''' "Inv&lt;ID&gt;=&lt;qty&gt;; " for each row. A null ID or quantity is written as 0. For ID 7
    ''' with quantity 3 and ID 9 with a null quantity, the trimmed text is "Inv7=3; Inv9=0;".
    ''' </summary>
    Sub CreateInvData()
        Try
            Dim MyData As String = ""
            Dim sid As Integer
            Dim sInv As Integer
            ProductsBindingSource.RemoveFilter()
            ProductsBindingSource.MoveFirst()
            For i As Integer = 0 To ProductsBindingSource.Count - 1
                sid = 0
                sInv = 0
                If Not IsDBNull(ProductsBindingSource.Current("ID")) Then
                    sid = ProductsBindingSource.Current("ID")
                End If
                If Not IsDBNull(ProductsBindingSource.Current("Inventory")) Then
                    sInv = ProductsBindingSource.Current("Inventory")
                End If
                MyData = MyData & "Inv" & sid & "=" & sInv & "; "
                ProductsBindingSource.MoveNext()
            Next

            ' Moves back to the Product form's product when that form is open; otherwise the
            ' position stays on the last row.
            If Product.Visible = True Then
                ProductsBindingSource.Position = ProductsBindingSource.Find("ID", Product.IDTextBox.Text)
            End If


            ' The text is written through the RichTextBox as plain text to InvData.txt in the
            ' application folder, which is the file UploadInventory sends.
            RichTextBox1.Text = Trim(MyData)
            RichTextBox1.SaveFile((vAppPath & "\InvData.txt"), RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a WebProxy from the saved proxy settings. It returns a proxy with no address when no
    ''' host is set; otherwise it uses the host as the address, with the stored user name and
    ''' password as credentials.
    ''' </summary>
    Private Function getProxyFromGUI() As WebProxy
        Dim proxy As New WebProxy
        If vProxyHost.Length = 0 Then
            Return proxy
        End If

        proxy.Address = New Uri(vProxyHost)
        proxy.Credentials = New System.Net.NetworkCredential(vProxyUser, vProxyPass)
        Return proxy
    End Function

End Class
