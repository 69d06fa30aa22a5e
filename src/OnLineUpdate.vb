Imports System.Net
Imports KellermanSoftware.NetFtpLibrary
Imports System.IO

Partial Public Class OnLineUpdate
    ''' <summary>
    ''' FTP client created in the Load handler and shared by the update check, the download and the
    ''' closing handler; the Download path disposes it.
    ''' </summary>
    Private _ftp As FTP
    Private _CurrentLocalDirectory As String
    Private _Loading As Boolean = False
    Private FormLoaded As Boolean = False
    ''' <summary>
    ''' Remote version value with quotes and commas removed. ButtonUpdate_Click sets it and compares
    ''' it; the Install branch re-reads it and Put_Txt_Info writes it into the local dateV6.ini.
    ''' </summary>
    Dim vDateNew As String = ""

    ''' <summary>
    ''' The button's caption is the state here. "Download" or "Reinstall" (English or Portuguese)
    ''' fetches the installer, then the caption becomes "Install". Any other caption runs the
    ''' downloaded installer and exits the application.
    ''' </summary>
    Private Sub InstallButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstallButton.Click
        Try
            If InstallButton.Text = "Download" Or InstallButton.Text = "Baixar" Or InstallButton.Text = "Reinstall" Or InstallButton.Text = "Reinstalar" Then
                InstallButton.Enabled = False
                If vLanguage = "Portuguese" Then
                    lblStatus.Text = "Baixando..."
                Else
                    lblStatus.Text = "Downloading..."
                End If
                ' DoEvents repaints the status label before the blocking work below starts.
                Application.DoEvents()
                ' The up-to-date branch of ButtonUpdate_Click disconnects before setting the
                ' Reinstall caption, so only that path has to reconnect. After the Download
                ' caption the connection is still open from the check.
                If InstallButton.Text = "Reinstall" Or InstallButton.Text = "Reinstalar" Then
                    _ftp.Connect()
                End If

                ' A ProgressFTP form is handed the shared client and subscribed to its progress
                ' and completion events before the asynchronous download starts.
                Dim prog As New ProgressFTP()
                prog._ftp = Me._ftp
                prog.isDownloading = True

                AddHandler _ftp.FileProgressEvent, New FTP.TransferProgressChangedEventHandler(AddressOf prog.ftp_ProgressEvent)
                AddHandler _ftp.TransferCompleteEvent, New FTP.TransferCompleteEventHandler(AddressOf prog.ftp_TransferCompleteEvent)
                If vLanguage = "Portuguese" Then
                    ' The remote file name depends on the language, but both land at the same
                    ' local path, Update\ScSp6.exe, which the Install branch later launches.
                    _ftp.DownloadFileAsync(vAppPath & "\Update\ScSp6.exe", "ScSp6BR.exe")
                Else
                    _ftp.DownloadFileAsync(vAppPath & "\Update\ScSp6.exe", "ScSp6.exe")
                End If

                ' ShowDialog is modal, so this handler waits here until prog closes. The check
                ' skips showing a form that is already disposed.
                If prog.IsDisposed = False Then
                    prog.ShowDialog()
                End If

                ' Handlers are detached after the dialog returns, so later transfers on this
                ' client do not call into the closed progress form.
                RemoveHandler _ftp.FileProgressEvent, New FTP.TransferProgressChangedEventHandler(AddressOf prog.ftp_ProgressEvent)
                RemoveHandler _ftp.TransferCompleteEvent, New FTP.TransferCompleteEventHandler(AddressOf prog.ftp_TransferCompleteEvent)

                ' The client is disconnected and disposed after the download. ButtonUpdate is
                ' disabled below, so this form instance does not start another check with it.
                _ftp.Disconnect()
                _ftp.Dispose()
                If vLanguage = "Portuguese" Then
                    LabelInfo.Text = "O novo arquivo está pronto para a instalação, clique em ""Instalar"" para fechar o programa e instalar a nova atualização"
                    lblStatus.Text = "Download Concluído"
                    InstallButton.Text = "Instalar"
                Else
                    LabelInfo.Text = "The new file is ready for installation, click ""Install"" to close the program and install the new update"
                    lblStatus.Text = "Download Completed"
                    InstallButton.Text = "Install"
                End If
                InstallButton.Enabled = True
                ButtonUpdate.Enabled = False
                Application.DoEvents()
            Else
                ' Install branch. It starts the installer, then records the new version locally,
                ' so the next check compares against the version just installed.
                If System.IO.File.Exists(vAppPath & "\Update\ScSp6.exe") Then
                    Try
                        System.Diagnostics.Process.Start(vAppPath & "\Update\ScSp6.exe")
                        If System.IO.File.Exists(vAppPath & "\Update\dateV6.ini") Then
                            ' The same cleanup as in ButtonUpdate_Click, repeated here so vDateNew
                            ' matches the downloaded dateV6.ini file.
                            vDateNew = Get_Txt_Info(vAppPath & "\Update\dateV6.ini")
                            vDateNew = Replace(vDateNew, Chr(34), "")
                            vDateNew = Replace(vDateNew, Chr(44), "")
                        End If
                        ' An existing local file is overwritten with vDateNew through
                        ' Put_Txt_Info. Otherwise the downloaded file is copied into place.
                        If System.IO.File.Exists(CStr(vAppPath & "\dateV6.ini")) Then
                            Put_Txt_Info(CStr(vAppPath & "\dateV6.ini"))
                        Else
                            If System.IO.File.Exists(vAppPath & "\Update\dateV6.ini") Then
                                System.IO.File.Copy(CStr(vAppPath & "\Update\dateV6.ini"), CStr(vAppPath & "\dateV6.ini"), True)
                            End If
                        End If
                    Catch ex As Exception
                        ' On any failure the message is shown and the sub returns before
                        ' Application.Exit, so the program stays open.
                        MsgBox(ex.Message)
                        Exit Sub
                    End Try
                Else
                    If vLanguage = "Portuguese" Then
                        MessageBox.Show("O arquivo " & vAppPath & "\Update\ScSp6.exe não pôde ser encontrado")
                    Else
                        MessageBox.Show("The " & vAppPath & "\Update\ScSp6.exe could not to be found")
                    End If
                    Exit Sub
                End If

                ' The program exits only after the installer has been started and the version file
                ' updated.
                Application.Exit()
            End If

            Application.DoEvents()
        Catch ex As System.Net.WebException
            MessageBox.Show("Web error:" & ex.Message)
            InstallButton.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' Returns the last line of the file, because each loop pass overwrites strMsg. An empty file
    ''' gives "". For example, a file with the lines A and B returns B.
    ''' </summary>
    Public Function Get_Txt_Info(ByVal vFilePath As String) As String
        Dim intfile As Integer
        Dim strInput As String
        Dim strMsg As String = ""

        ' FreeFile supplies an unused file number for the legacy FileOpen/LineInput functions.
        intfile = FreeFile()

        FileOpen(intfile, vFilePath, OpenMode.Input, OpenAccess.Read, OpenShare.Shared)

        Do While Not EOF(intfile)
            strInput = LineInput(intfile)
            strMsg = strInput
        Loop

        Get_Txt_Info = strMsg

        FileClose(intfile)
    End Function
    ''' <summary>
    ''' Writes vDateNew to the file and replaces its content, because OpenMode.Output truncates.
    ''' </summary>
    Public Sub Put_Txt_Info(ByVal vFilePath As String)
        Dim intfile As Integer
        Dim strOutput As String
        Dim StrInput As String = ""

        intfile = FreeFile()

        FileOpen(intfile, vFilePath, OpenMode.Output, OpenAccess.Write, OpenShare.Shared)


        ' Write emits the value in quoted, comma-delimited form. That is why Get_Txt_Info callers
        ' strip Chr(34) and Chr(44) after reading.
        Write(intfile, vDateNew)

        FileClose(intfile)

    End Sub
    Private Sub OnLineUpdate_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        _ftp.Disconnect()
        _ftp.Dispose()
        lblStatus.Text = "Disconnected"
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Creates the FTP client and restores the proxy fields that ButtonUpdate_Click saved with
    ''' SaveSetting under the application title.
    ''' </summary>
    Private Sub OnLineUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _ftp = New FTP("YOUR_UNLOCK_CODE", "YOUR_PRODUCT_KEY")
        Me.txtProxyHost.Text = GetSetting(My.Application.Info.Title, "Settings", "ProxyHost", "")
        Me.txtProxyUser.Text = GetSetting(My.Application.Info.Title, "Settings", "ProxyUser", "")
        Me.txtProxyPass.Text = GetSetting(My.Application.Info.Title, "Settings", "ProxyPass", "")
    End Sub
    Private Function getProxyFromGUI() As WebProxy

        Dim proxy As New WebProxy

        If Me.txtProxyHost.Text.Length = 0 Then
            Return proxy
        Else
            proxy.Address = New Uri(Me.txtProxyHost.Text)
            proxy.Credentials = New NetworkCredential(Me.txtProxyUser.Text, Me.txtProxyPass.Text)
            Return proxy
        End If

    End Function

    ''' <summary>
    ''' Public entry point that runs the same check as clicking ButtonUpdate.
    ''' </summary>
    Public Sub GetUpdate(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ButtonUpdate_Click(sender, e)
    End Sub
    Private Sub ButtonUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpdate.Click
        ' The Update folder must exist before the downloads write into it. If it cannot be
        ' created, the check stops.
        If FolderExists(vAppPath & "\Update") = False Then
            Try
                System.IO.Directory.CreateDirectory(vAppPath & "\Update")
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try

        End If
        Try
            ' Proxy fields are saved trimmed, so the next Load shows the values without
            ' surrounding spaces.
            SaveSetting(My.Application.Info.Title, "Settings", "ProxyHost", Trim(txtProxyHost.Text))
            SaveSetting(My.Application.Info.Title, "Settings", "ProxyUser", Trim(txtProxyUser.Text))
            SaveSetting(My.Application.Info.Title, "Settings", "ProxyPass", Trim(txtProxyPass.Text))
            FormLoaded = True
            Me.Cursor = Cursors.WaitCursor
            lblStatus.Text = "Conectando..."
            Application.DoEvents()

            ' The connection settings are applied before Connect, each time a check runs.
            _ftp.EnableSSL = False
            _ftp.HostAddress = "ftp.example"
            _ftp.OverwriteFiles = True
            _ftp.OverwriteReadOnlyFiles = True
            _ftp.Password = "YOUR_FTP_PASSWORD"
            _ftp.Port = Integer.Parse("21")
            _ftp.ReadWriteTimeout = Integer.Parse("30000")
            _ftp.Timeout = Integer.Parse("30000")
            _ftp.UseBinary = True
            _ftp.UsePassive = True
            _ftp.UserName = "updates@ftp.example"

            'Are we using a proxy?
            Dim proxy As WebProxy = getProxyFromGUI()
            _ftp.Proxy = proxy
            Application.DoEvents()
            _ftp.Connect()
            Application.DoEvents()
            lblStatus.Text = "Connected"
            Application.DoEvents()
            Sound.PlayWaveFile(vAppPath & "\Sounds\Connect.wav")

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
        Try

            Dim prog As New ProgressFTP()
            prog._ftp = Me._ftp
            prog.isDownloading = True

            AddHandler _ftp.FileProgressEvent, New FTP.TransferProgressChangedEventHandler(AddressOf prog.ftp_ProgressEvent)
            AddHandler _ftp.TransferCompleteEvent, New FTP.TransferCompleteEventHandler(AddressOf prog.ftp_TransferCompleteEvent)
            ' The remote dateV6.txt is stored locally as Update\dateV6.ini, which is then compared
            ' with the installed dateV6.ini.
            _ftp.DownloadFileAsync(vAppPath & "\Update\dateV6.ini", "dateV6.txt")

            If prog.IsDisposed = False Then
                prog.ShowDialog()
            End If

            RemoveHandler _ftp.FileProgressEvent, New FTP.TransferProgressChangedEventHandler(AddressOf prog.ftp_ProgressEvent)
            RemoveHandler _ftp.TransferCompleteEvent, New FTP.TransferCompleteEventHandler(AddressOf prog.ftp_TransferCompleteEvent)
            Application.DoEvents()

            ' vDateOld stays "" when no local file exists, and Val("") is 0. Any remote value
            ' above 0 then offers a download.
            Dim vDateOld As String = ""
            If System.IO.File.Exists(vAppPath & "\dateV6.ini") Then
                vDateOld = Get_Txt_Info(vAppPath & "\dateV6.ini")
                vDateOld = Replace(vDateOld, Chr(34), "")
                vDateOld = Replace(vDateOld, Chr(44), "")
            End If
            If System.IO.File.Exists(vAppPath & "\Update\dateV6.ini") Then
                vDateNew = Get_Txt_Info(vAppPath & "\Update\dateV6.ini")
                vDateNew = Replace(vDateNew, Chr(34), "")
                vDateNew = Replace(vDateNew, Chr(44), "")
            End If
            ' The comparison is numeric through Val, which reads leading digits and gives 0 for
            ' text without them. Example: remote "105" and local "104" give 105 > 104, which
            ' offers Download; equal values offer Reinstall.
            If Val(vDateNew) <= Val(vDateOld) Then
                If vLanguage = "Portuguese" Then
                    Me.LabelInfo.Text = "Não há necessidade de atualização. Todos os arquivos do ""Shopping Cat System"" instalados no seu computador estão atualizados"
                Else
                    Me.LabelInfo.Text = "There is no need to update. All of the Shopping Cat System files installed on your computer are currently up-to-date"
                End If
                Application.DoEvents()
                ' The connection is closed here. This is why the Reinstall path in
                ' InstallButton_Click calls Connect again.
                _ftp.Disconnect()
                If vLanguage = "Portuguese" Then
                    lblStatus.Text = "Desconectado"
                    InstallButton.Text = "Reinstalar"
                Else
                    lblStatus.Text = "Disconnected"
                    InstallButton.Text = "Reinstall"
                End If
                InstallButton.Enabled = True
                ButCancel.Enabled = True
                ButtonUpdate.Enabled = False
                Application.DoEvents()
                Sound.PlayWaveFile(vAppPath & "\Sounds\Connect.wav")
            Else
                ' The connection stays open, so the Download click can use it directly.
                InstallButton.Enabled = True
                If vLanguage = "Portuguese" Then
                    Me.LabelInfo.Text = "Existe uma nova atualização disponível para ser instalada, clique em ""Baixar"" para obter o arquivo de atualização do software"
                    InstallButton.Text = "Baixar"
                Else
                    Me.LabelInfo.Text = "There is a new update available to be installed, click ""Download"" to get the update file for your software"
                    InstallButton.Text = "Download"
                End If
                InstallButton.Enabled = True
                ButCancel.Enabled = True
                ButtonUpdate.Enabled = False
                Application.DoEvents()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' DirectoryInfo.Exists is False both for a missing path and for a path that names a file.
    ''' </summary>
    Function FolderExists(ByVal FolderPath As String) As Boolean
        Dim D1 As New DirectoryInfo(FolderPath)
        Return D1.Exists
    End Function
    Private Sub ButCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' A second public entry point with the same effect as GetUpdate.
    ''' </summary>
    Public Sub GoUpdate(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ButtonUpdate_Click(sender, e)
    End Sub
End Class
