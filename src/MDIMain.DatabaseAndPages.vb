' Holds the main window's handlers for restoring a site database from a backup archive, switching
' the active database, startup checks and opening fixed site pages in the editor. A restore
' extracts the archive into the Images folder, copies each .mdb found there into the Data folder
' and can pass the last copied path to OpenDataBase. OpenDataBase writes a new connection string
' into the executable's config file and restarts the application. MDIMain_Load then reads that
' connection string back into vDataPath. The page handlers share one sequence: select or create an
' ExPages row in SitePages, then copy its fields into PageEditor.
Imports System.IO
Imports System.Configuration

Partial Public Class MDIMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Despite its menu name, this handler restores a backup: it closes all child windows, lets the
    ''' user pick an .scs archive, unpacks it and moves the databases it contains into the Data
    ''' folder.
    ''' </summary>
    Private Sub PrintSetupToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintSetupToolStripMenuItem.Click
        Try

            CloseAllToolStripMenuItem_Click(sender, e)

            Dim MyExtract As New OpenFileDialog()
            ' The dialog starts in the folder stored under the BackUpLocation setting; when that
            ' setting is absent the default is an empty string.
            Dim vBackUpDir As String = CStr(GetSetting(My.Application.Info.Title, "Settings", "BackUpLocation", ""))

            Application.DoEvents()
            MyExtract.InitialDirectory = vBackUpDir
            MyExtract.Filter = "ScS Files (*.scs)|*.scs|All Files (*.*)|*.*"

            If MyExtract.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                Dim vPathName As String = CStr(MyExtract.FileName)
                Me.Cursor = Cursors.WaitCursor

                Dim MyZip As New ZipHelper
                ' Extraction goes into the Images folder, so any .mdb files in the archive land
                ' there alongside the images and are picked out by the scan below.
                MyZip.ExtractFilesFromZip(vPathName, vAppPath & "\Images\", "")

                Me.Cursor = Cursors.Default

                Dim vDataBaseName As String = ""
                Dim ImagesDirectory As New DirectoryInfo(vAppPath & "\Images")
                Dim aDatabases As FileInfo() = ImagesDirectory.GetFiles("*.mdb")
                Dim aDatabase As FileInfo
                Dim vSuffix As String
                Dim vSource As String = ""
                Dim vTarget As String = ""

                ' Each extracted database is copied under a name not yet used in Data, so an
                ' existing site is never overwritten; after the loop vTarget holds the path of the
                ' last database copied.
                For Each aDatabase In aDatabases
                    vSource = vAppPath & "\Images\" & CStr(aDatabase.Name)
                    vTarget = vAppPath & "\Data\" & CStr(aDatabase.Name)
                    vSuffix = CStr(aDatabase.Name)
                    If File.Exists(vTarget) = True Then
                        ' Prefixes are stacked until the name is free: if shop.mdb and
                        ' Copy_shop.mdb both exist in Data, the target becomes Copy_Copy_shop.mdb.
                        Do While File.Exists(vTarget) = True
                            vSuffix = "Copy_" & vSuffix
                            vTarget = vAppPath & "\Data\" & CStr(vSuffix)
                        Loop
                    End If
                    ' Because the loop above has already found a free name, the overwrite flag has
                    ' no file to replace here.
                    File.Copy(vSource, vTarget, True)
                    'Replaces the existing one
                Next

                ' Removing the extracted databases from Images keeps the next restore's *.mdb scan
                ' from picking them up again.
                DeleteAllFiles(vAppPath & "\Images\*.mdb")

                Dim answer As Object

                If vLanguage = "Portuguese" Then
                    answer = MsgBox("***  Restauração concluída com sucesso!  ***." & vbCrLf & "Deseja abrir o banco de dados restaurado?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                Else
                    answer = MsgBox("***  Restore Completed Successfully!  ***." & vbCrLf & "Would you like to open the restored database?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                End If

                ' On No the restored files stay in Data but the current database stays open.
                If answer = MsgBoxResult.No Then
                    Return
                Else
                    ' Only the last database copied is offered for opening, even when the archive
                    ' held several.
                    OpenDataBase(sender, e, vTarget)
                End If

            End If

        Catch ex As Exception
            ' The cursor is reset here because an exception can occur while the wait cursor is
            ' still showing.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Switches the application to the database at vRestoredPath after checking that it has all the
    ''' expected tables; nothing happens when the file does not exist.
    ''' </summary>
    Public Sub OpenDataBase(ByVal sender As Object, ByVal e As System.EventArgs, ByVal vRestoredPath As String)
        Try

            If File.Exists(vRestoredPath) = True Then

                ' All eleven table checks are joined with And, which does not short-circuit, so
                ' every check runs even after one fails; the database is accepted only if all of
                ' them pass.
                Me.Cursor = Cursors.WaitCursor

                'Check if it is a real SCSV6 site
                If ValidateDataBase(vRestoredPath, "Category") = True And _
                    ValidateDataBase(vRestoredPath, "CatExt") = True And _
                    ValidateDataBase(vRestoredPath, "ExPages") = True And _
                    ValidateDataBase(vRestoredPath, "General") = True And _
                    ValidateDataBase(vRestoredPath, "Images") = True And _
                    ValidateDataBase(vRestoredPath, "Locations") = True And _
                    ValidateDataBase(vRestoredPath, "Options") = True And _
                    ValidateDataBase(vRestoredPath, "Orders") = True And _
                    ValidateDataBase(vRestoredPath, "Products") = True And _
                    ValidateDataBase(vRestoredPath, "Related") = True And _
                    ValidateDataBase(vRestoredPath, "Shipping") = True Then

                    ' When the chosen file is already the open database, nothing is changed and
                    ' the method just resets the cursor.
                    If vRestoredPath <> vDataPath Then
                        '*** Go head and open the RESTORED FILE

                        Dim vConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CStr(vRestoredPath)
                        Dim config As Configuration = ConfigurationManager.OpenExeConfiguration(Application.ExecutablePath)
                        ' The entry name must match the one MDIMain_Load reads, because the
                        ' restart below makes Load take vDataPath from this saved connection
                        ' string.
                        config.ConnectionStrings.ConnectionStrings("VALVOFEN.My.MySettings.DemoStore6ConnectionString").ConnectionString = vConnectionString
                        config.Save()
                        ' The new database takes effect only through this restart; any unsaved
                        ' work in open child windows is not handled here.
                        Application.Restart()

                    End If

                Else
                    'Ask for another database TO OPEN

                    If vLanguage = "Portuguese" Then
                        MsgBox("Por favor selecione um site SCSv6 válido para abrir", MsgBoxStyle.MsgBoxHelp)
                    Else
                        MsgBox("Please select a valid SCSv6 site to open", MsgBoxStyle.MsgBoxHelp)
                    End If

                    ' Rejected files send the user back to the open-file flow so another database
                    ' can be picked.
                    OpenFile(sender, e)

                End If
                Me.Cursor = Cursors.Default

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs once at startup: settles the language, reads the database path, checks registration,
    ''' may offer an online update, and finally runs the database upgrade steps.
    ''' </summary>
    Private Sub MDIMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' With no language set yet, the language is inferred from the caption of the File menu,
        ' which reads "Arquivo" in the Portuguese layout.
        If vLanguage = "" Then
            If FileMenu.Text = "Arquivo" Then
                vLanguage = "Portuguese"
            Else
                vLanguage = "English"
            End If
        End If

        If vLanguage = "Portuguese" Then
            vScsHelp = "ScsBR.chm"
        Else
            vScsHelp = "Scs.chm"
        End If

        'GETS THE CONNECTION STRING FROM THE Config FILE INSTEAD OF FROM SETTINGS HERE
        Dim config As Configuration = ConfigurationManager.OpenExeConfiguration(System.Windows.Forms.Application.ExecutablePath)
        vDataPath = config.ConnectionStrings.ConnectionStrings("VALVOFEN.My.MySettings.DemoStore6ConnectionString").ConnectionString
        ' Stripping the provider prefix leaves the bare file path. For example,
        ' "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Data\shop.mdb" becomes
        ' "C:\Data\shop.mdb".
        vDataPath = Replace(vDataPath, "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=", "")

        Me.Text = Me.Text & " - " & vDataPath

        Dim vRegName As String = ""
        Dim vRegNumber As String = ""

        If GetSetting(My.Application.Info.Title, "Settings", "RegistrationName", "") <> "" Then
            vRegName = CStr(GetSetting(My.Application.Info.Title, "Settings", "RegistrationName", ""))
        End If

        If GetSetting(My.Application.Info.Title, "Settings", "RegistrationNumber", "") <> "" Then
            vRegNumber = CStr(GetSetting(My.Application.Info.Title, "Settings", "RegistrationNumber", ""))
        End If

        ' The registration dialog appears when either stored value is missing or when the pair
        ' fails validation.
        If vRegName = "" Or vRegNumber = "" Then
            ProgramRegistration.ShowDialog()
        Else
            If ValidateRegistration(vRegName, vRegNumber) = False Then
                ProgramRegistration.ShowDialog()
            End If
        End If

        'Offers an online update when the last update check is more than 60 days old

        If ValidateRegistration(vRegName, vRegNumber) = True Then

            ' Defaulting to Now makes the day difference 0 when no UpdateDate is stored or when
            ' the stored text cannot be parsed (the empty Catch swallows that error), so no update
            ' is offered in either case.
            Dim vUpDate As Date = Now

            Try
                If GetSetting(My.Application.Info.Title, "Settings", "UpdateDate", "") <> "" Then
                    vUpDate = CDate(GetSetting(My.Application.Info.Title, "Settings", "UpdateDate", ""))
                End If

            Catch ex As Exception

            End Try

            ' DateDiff counts day boundaries crossed: a last check 61 days ago prompts, while
            ' exactly 60 days does not.
            If DateDiff(DateInterval.Day, vUpDate, Now) > 60 Then

                Dim answer As Object

                If vLanguage = "Portuguese" Then
                    answer = MsgBox("Há mais de 60 dias desde a última verificação de atualização. Você gostaria de executar a Atualização On-line agora?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                Else
                    answer = MsgBox("There are more than 60 days since the last update check. You would like to run the Online Update now?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                End If

                If answer = MsgBoxResult.Yes Then
                    ' The update window is opened first, and DoEvents lets it finish showing
                    ' before GetUpdate starts the download.
                    OnlineUpdateToolStripMenuItem_Click(sender, e)
                    Application.DoEvents()
                    OnLineUpdate.GetUpdate(sender, e)
                End If

            End If

        End If

        If vLanguage = "Portuguese" Then
            Me.PortugueseToolStripMenuItem.Checked = True
            Me.EnglishToolStripMenuItem.Checked = False
        ElseIf vLanguage = "English" Then
            Me.EnglishToolStripMenuItem.Checked = True
            Me.PortugueseToolStripMenuItem.Checked = False
        End If

        '************** CREATES SocialNetwork table and Upgrade database *************
        CreatSocialNetworkTable()
        CreatCategoryFields()

    End Sub
    Private Sub _Toolbar1_Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Toolbar1_Button16.Click
        ' The toolbar button simply reuses the price-list menu handler.
        PriceListPageToolStripMenuItem_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Opens the site's STARTUP page in the page editor, creating that ExPages row first when the
    ''' database has none.
    ''' </summary>
    Private Sub StoreFirstPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StoreFirstPageToolStripMenuItem.Click

        ' Closing an open editor first means the editor shown below is filled only from the row
        ' selected here, not from a page that was open before.
        If PageEditor.Visible = True Then
            PageEditor.Close()
        End If

        SitePages.MdiParent = Me
        SitePages.Show()
        SitePages.BringToFront()

        ' Find returns -1 when no row has this Type; CreateMissingPage adds one, so the second
        ' Find below can locate it.
        If SitePages.ExPagesBindingSource.Find("Type", "STARTUP") = -1 Then
            'doest not exist            
            CreateMissingPage("STARTUP")

        End If

        SitePages.ExPagesBindingSource.Position = SitePages.ExPagesBindingSource.Find("Type", "STARTUP")
        ' DoEvents lets the SitePages controls bound to ExPagesBindingSource refresh to the new
        ' position before their text is copied into the editor.
        Application.DoEvents()

        PageEditor.MdiParent = Me
        PageEditor.Show()
        PageEditor.BringToFront()

        ' Marking the record as not new before copying passes "False" to the editor, so the editor
        ' treats the page as an existing row.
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

        PageEditor.PagePanel.Height = PageEditor.Height - 116
        PageEditor.AddOnTab.Visible = False
        PageEditor.Products1GroupBox.Visible = False
        PageEditor.Products2GroupBox.Visible = False
        PageEditor.ExtraButton.Visible = True
        ' The STARTUP page removes the third add-on tab, while the contact page removes the first;
        ' both hide the tab control itself.
        PageEditor.AddOnTab.TabPages.RemoveAt(2)

        If PageEditor.ExtraButton.Visible = True Then
            ' ExtraButton has just been made visible, so GoExtraButton always runs for this page.
            PageEditor.GoExtraButton(sender, e)
        End If

        ' The default layout is three columns, and only LinkType "1" to "4" changes it. For
        ' example "2" gives "2 columns left menu"; any other value, including an empty one, keeps
        ' the three-column text.
        If vLanguage = "Portuguese" Then
            PageEditor.Layout.Text = "3 colunas"

            If SitePages.LinkTypeTextBox.Text = "1" Then
                PageEditor.Layout.Text = "1 coluna"
            End If

            If SitePages.LinkTypeTextBox.Text = "2" Then
                PageEditor.Layout.Text = "2 colunas menu à esquerda"
            End If

            If SitePages.LinkTypeTextBox.Text = "3" Then
                PageEditor.Layout.Text = "2 colunas menu à direita"
            End If

            If SitePages.LinkTypeTextBox.Text = "4" Then
                PageEditor.Layout.Text = "3 colunas"
            End If

        Else

            PageEditor.Layout.Text = "3 columns"

            If SitePages.LinkTypeTextBox.Text = "1" Then
                PageEditor.Layout.Text = "1 column"
            End If

            If SitePages.LinkTypeTextBox.Text = "2" Then
                PageEditor.Layout.Text = "2 columns left menu"
            End If

            If SitePages.LinkTypeTextBox.Text = "3" Then
                PageEditor.Layout.Text = "2 columns right menu"
            End If

            If SitePages.LinkTypeTextBox.Text = "4" Then
                PageEditor.Layout.Text = "3 columns"
            End If

        End If

    End Sub
    ''' <summary>
    ''' Does the same as the STARTUP handler but for the CONTACT row, and removes the first add-on
    ''' tab instead of the third.
    ''' </summary>
    Private Sub ContactUsPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactUsPageToolStripMenuItem.Click

        If PageEditor.Visible = True Then
            PageEditor.Close()
        End If

        SitePages.MdiParent = Me
        SitePages.Show()
        SitePages.BringToFront()

        ' A missing CONTACT row is created so that the lookup below finds a position.
        If SitePages.ExPagesBindingSource.Find("Type", "CONTACT") = -1 Then
            'doest not exist            
            CreateMissingPage("CONTACT")

        End If

        SitePages.ExPagesBindingSource.Position = SitePages.ExPagesBindingSource.Find("Type", "CONTACT")
        ' Lets the bound SitePages fields update before they are copied.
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

        PageEditor.PagePanel.Height = PageEditor.Height - 116
        PageEditor.AddOnTab.Visible = False
        PageEditor.Products1GroupBox.Visible = False
        PageEditor.Products2GroupBox.Visible = False
        PageEditor.ExtraButton.Visible = True
        ' This removes tab index 0, unlike the STARTUP handler's index 2.
        PageEditor.AddOnTab.TabPages.RemoveAt(0)

        If PageEditor.ExtraButton.Visible = True Then
            PageEditor.GoExtraButton(sender, e)
        End If

        ' Uses the same LinkType-to-layout mapping as the STARTUP handler, with three columns as
        ' the fallback.
        If vLanguage = "Portuguese" Then
            PageEditor.Layout.Text = "3 colunas"

            If SitePages.LinkTypeTextBox.Text = "1" Then
                PageEditor.Layout.Text = "1 coluna"
            End If

            If SitePages.LinkTypeTextBox.Text = "2" Then
                PageEditor.Layout.Text = "2 colunas menu à esquerda"
            End If

            If SitePages.LinkTypeTextBox.Text = "3" Then
                PageEditor.Layout.Text = "2 colunas menu à direita"
            End If

            If SitePages.LinkTypeTextBox.Text = "4" Then
                PageEditor.Layout.Text = "3 colunas"
            End If

        Else

            PageEditor.Layout.Text = "3 columns"

            If SitePages.LinkTypeTextBox.Text = "1" Then
                PageEditor.Layout.Text = "1 column"
            End If

            If SitePages.LinkTypeTextBox.Text = "2" Then
                PageEditor.Layout.Text = "2 columns left menu"
            End If

            If SitePages.LinkTypeTextBox.Text = "3" Then
                PageEditor.Layout.Text = "2 columns right menu"
            End If

            If SitePages.LinkTypeTextBox.Text = "4" Then
                PageEditor.Layout.Text = "3 columns"
            End If

        End If

    End Sub
    ''' <summary>
    ''' Opens the CHECK page like the other page handlers but stops after copying the fields: the
    ''' layout text is not set and GoExtraButton is not called.
    ''' </summary>
    Private Sub CheckOutPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckOutPageToolStripMenuItem.Click

        If PageEditor.Visible = True Then
            PageEditor.Close()
        End If

        SitePages.MdiParent = Me
        SitePages.Show()
        SitePages.BringToFront()

        ' A missing CHECK row is created before the position lookup.
        If SitePages.ExPagesBindingSource.Find("Type", "CHECK") = -1 Then
            'doest not exist            
            CreateMissingPage("CHECK")

        End If

        SitePages.ExPagesBindingSource.Position = SitePages.ExPagesBindingSource.Find("Type", "CHECK")
        ' Lets the bound SitePages fields update before they are copied.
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

        ' The panel is taller here (height minus 101 rather than 116), and ExtraButton stays
        ' hidden; no add-on tab is removed for this page.
        PageEditor.PagePanel.Height = PageEditor.Height - 101
        PageEditor.AddOnTab.Visible = False
        PageEditor.Products1GroupBox.Visible = False
        PageEditor.Products2GroupBox.Visible = False
        PageEditor.ExtraButton.Visible = False

    End Sub
End Class
