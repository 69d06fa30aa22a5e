' Selects entries in the local and remote list views, either by file extension or by comparing
' names and sizes between the two lists. It also restores images or the database: it points the
' local pane at an Images or Data folder under vAppPath, selects the matching remote entries and
' calls btnDownload_Click. Every selection loop starts at index 1, and the restore methods put a
' ".." entry at index 0. In the list convention used here, ImageIndex 0 marks a folder. The
' vStartUpload flag, raised by GoModifyFiles and GoAllFiles, makes the local comparison go
' straight on to btnUpload_Click.
Imports System.IO

Imports System.Windows.Forms
Imports KellermanSoftware.NetFtpClient.FtpClient
Imports KellermanSoftware.NetFtpClient.FtpClientEvents
Imports KellermanSoftware.NetFtpClient.FtpCommands


Partial Public Class FTPForm
    Inherits System.Windows.Forms.Form

#Region "Menu Events"
    ''' <summary>
    ''' Selects remote entries whose lowercased name contains ".gif" or ".jpg" anywhere and
    ''' deselects the rest. Because InStr matches substrings, "a.jpg.old" is selected along with
    ''' "a.jpg", while "a.jpeg" is not.
    ''' </summary>
    Private Sub SelectImages_Remote_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles SelectImages_Remote.Click
        '=============================================
        Dim vFile As String = ""
        For i As Integer = 1 To listRemote.Items.Count - 1
            vFile = LCase(listRemote.Items(i).Text)
            If InStr(vFile, ".gif") > 0 _
                Or InStr(vFile, ".jpg") > 0 Then
                listRemote.Items(i).Selected = True
            Else
                listRemote.Items(i).Selected = False
            End If
        Next i
        listRemote.Focus()
        '-------------------------------------------------
    End Sub

    ''' <summary>
    ''' Only adds to the selection and never deselects, so entry 0 keeps whatever state it already
    ''' had.
    ''' </summary>
    Private Sub SelectAll_Remote_Click( _
       ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles SelectAll_Remote.Click
        '=============================================
        For i As Integer = 1 To listRemote.Items.Count - 1
            listRemote.Items(i).Selected = True
        Next i
        listRemote.Focus()
        '-------------------------------------------------
    End Sub

    ''' <summary>
    ''' Matching is by substring, as in the image filter, so ".htm" already covers ".html" and ".js"
    ''' also matches a name such as "app.json".
    ''' </summary>
    Private Sub SelectHtml_Remote_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles SelectHtml_Remote.Click
        '=============================================
        Dim vFile As String = ""
        For i As Integer = 1 To listRemote.Items.Count - 1
            vFile = LCase(listRemote.Items(i).Text)
            If InStr(vFile, ".html") > 0 Or _
            InStr(vFile, ".htm") > 0 Or _
             InStr(vFile, ".swf") > 0 Or _
            InStr(vFile, ".php") > 0 Or _
            InStr(vFile, ".asp") > 0 Or _
            InStr(vFile, ".bak") > 0 Or _
            InStr(vFile, ".ini") > 0 Or _
           InStr(vFile, ".scs") > 0 Or _
            InStr(vFile, ".ini") > 0 Or _
            InStr(vFile, ".css") > 0 Or _
            InStr(vFile, ".js") > 0 Or _
            InStr(vFile, ".class") > 0 Or _
            InStr(vFile, ".xml") > 0 Then
                listRemote.Items(i).Selected = True
            Else
                listRemote.Items(i).Selected = False
            End If
        Next i
        listRemote.Focus()
        '-------------------------------------------------
    End Sub


    ''' <summary>
    ''' Selects local files that are missing from the remote list or whose size differs from it,
    ''' comparing lowercased names and the size text in SubItems(1). Folders on both sides are
    ''' skipped.
    ''' </summary>
    Private Sub SelectModify_Local_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles SelectModify_Local.Click
        '------------------------------------------------
        Try
            Cursor = Cursors.WaitCursor
            Dim vSelect As Boolean
            Dim vName As String
            Dim vSize As Integer
            Dim vNameRemote As String
            Dim vSizeRemote As Integer


            For i As Integer = 1 To listLocal.Items.Count - 1
                If listLocal.Items(i).ImageIndex <> 0 Then
                    ' vSelect starts True, so a local file with no remote name match stays
                    ' selected.
                    vSelect = True
                    listLocal.Items(i).Selected = False
                    vName = ""
                    vName = LCase(listLocal.Items(i).Text)
                    vSize = 0
                    ' CInt throws on a missing or non-numeric size cell, or on a size above
                    ' Integer.MaxValue. The Catch then stops the whole pass, leaving later entries
                    ' unprocessed.
                    vSize = CInt(listLocal.Items(i).SubItems(1).Text)
                    For j As Integer = 1 To listRemote.Items.Count - 1
                        If listRemote.Items(j).ImageIndex <> 0 Then
                            vNameRemote = ""
                            vNameRemote = LCase(listRemote.Items(j).Text)
                            vSizeRemote = 0
                            vSizeRemote = CInt(listRemote.Items(j).SubItems(1).Text)
                            ' Only a name match changes vSelect, and each later match overwrites
                            ' it, so among duplicate remote names the last one decides. Example:
                            ' local "a.htm" 120 against remote "A.HTM" 120 gives False, so it is
                            ' skipped; against a remote size of 118 it gives True.
                            If vName = vNameRemote Then
                                If vSize = vSizeRemote Then
                                    vSelect = False
                                Else
                                    vSelect = True
                                End If
                            End If
                        End If
                    Next j
                    If vSelect Then
                        listLocal.Items(i).Selected = True
                    End If
                End If
            Next i
            listLocal.Focus()
            Cursor = Cursors.Default
            Application.DoEvents()
            ' The flag is raised by GoModifyFiles. It is cleared only after the upload call, so a
            ' later manual click selects without uploading.
            If vStartUpload Then
                btnUpload_Click(sender, e)
                vStartUpload = False
            End If
        Catch ex As Exception
            ' Cleared on failure as well, so an error does not leave an upload pending for the
            ' next click.
            vStartUpload = False
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Selects remote files that have no local file of the same lowercased name. Sizes are parsed
    ''' but never compared, so any name match deselects the entry, but bad size text still throws
    ''' through CInt.
    ''' </summary>
    Private Sub SelectOldFiles_Remote_Click( _
   ByVal sender As System.Object, _
   ByVal e As System.EventArgs) Handles SelectOldFiles_Remote.Click
        '------------------------------------------------
        Try
            Cursor = Cursors.WaitCursor
            Dim vSelect As Boolean
            Dim vName As String
            Dim vSize As Integer
            Dim vNameRemote As String
            Dim vSizeRemote As Integer


            For i As Integer = 1 To listRemote.Items.Count - 1
                If listRemote.Items(i).ImageIndex <> 0 Then
                    vSelect = True
                    listRemote.Items(i).Selected = False
                    vName = ""
                    vName = LCase(listRemote.Items(i).Text)
                    vSize = 0
                    vSize = CInt(listRemote.Items(i).SubItems(1).Text)
                    For j As Integer = 1 To listLocal.Items.Count - 1
                        If listLocal.Items(j).ImageIndex <> 0 Then

                            vNameRemote = ""
                            vNameRemote = LCase(listLocal.Items(j).Text)
                            vSizeRemote = 0
                            vSizeRemote = CInt(listLocal.Items(j).SubItems(1).Text)
                            If vName = vNameRemote Then
                                vSelect = False
                            End If
                        End If
                    Next j
                    If vSelect Then
                        listRemote.Items(i).Selected = True

                    End If
                End If
                ' Runs once per remote entry so the window keeps repainting during long
                ' comparisons.
                Application.DoEvents()
            Next i
            listRemote.Focus()
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Lists the Images folder in the local pane, then selects the remote gif and jpg entries and
    ''' starts the download handler with the same sender and e.
    ''' </summary>
    Private Sub btnRestoreImages_Click( _
   ByVal sender As System.Object, _
   ByVal e As System.EventArgs) Handles btnRestoreImages.Click
        '------------------------------------------------
        Try
            Dim Vresult As Object = MsgBox("You sure you want to download all images to your Images folder?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Nothing)
            'Continue only if user confirms restore
            If Vresult <> MsgBoxResult.Yes Then
                Exit Sub
            End If
            Application.DoEvents()

            Dim vdir As System.IO.DirectoryInfo
            ' GetDirectories below throws if this folder does not exist, and that exception is
            ' shown by the Catch.
            CurrentLocalDirectory = vAppPath & "\Images\"
            listLocal.Items.Clear()
            Dim lvi As ListViewItem
            ' Rebuilds the pane in the layout the selection loops expect: ".." at index 0 with
            ' ImageIndex 1, folders with ImageIndex 0, and files with their length and UTC write
            ' time as sub-items.
            lvi = New ListViewItem("..")
            lvi.ImageIndex = 1
            listLocal.Items.Add(lvi)
            Dim dirs As String() = System.IO.Directory.GetDirectories(CurrentLocalDirectory)
            Dim d As String
            For Each d In dirs
                Dim i As New System.IO.DirectoryInfo(d)
                lvi = New ListViewItem(i.Name)
                lvi.ImageIndex = 0
                listLocal.Items.Add(lvi)
            Next d

            vdir = New System.IO.DirectoryInfo(CurrentLocalDirectory)
            Dim files As System.IO.FileInfo() = vdir.GetFiles()
            Dim f As System.IO.FileInfo
            For Each f In files
                lvi = New ListViewItem(f.Name)
                ' The byte length stored as text here is the value CInt later reads in the
                ' comparison handlers.
                lvi.SubItems.Add(f.Length.ToString)
                lvi.SubItems.Add(f.LastWriteTimeUtc.ToString)
                listLocal.Items.Add(lvi)
            Next f
            Application.DoEvents()
            Dim vFile As String = ""
            ' Uses the same substring filter as SelectImages_Remote_Click.
            For i As Integer = 1 To listRemote.Items.Count - 1
                vFile = LCase(listRemote.Items(i).Text)
                If InStr(vFile, ".gif") > 0 _
                    Or InStr(vFile, ".jpg") > 0 Then
                    listRemote.Items(i).Selected = True
                Else
                    listRemote.Items(i).Selected = False
                End If
            Next i
            listRemote.Focus()
            Application.DoEvents()
            btnDownload_Click(sender, e)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub


    ''' <summary>
    ''' Downloads backdata.bak into the Data folder, unpacks it there, passes its path to
    ''' DeleteAllFiles and refreshes the local pane.
    ''' </summary>
    Private Sub btnRestoreData_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles btnRestoreData.Click
        '------------------------------------------------
        Try
            Dim Vresult As Object

            ' Only the exact string "Portuguese" selects the Portuguese prompt; every other value
            ' gets the English one.
            If vLanguage = "Portuguese" Then
                Vresult = MsgBox("Você tem certeza de que deseja baixar o banco de dados do site para a pasta de dados?" & vbCrLf & _
                                 "Isto irá substituir o banco de dados que tem o mesmo nome do banco de dados do arquivo baixado", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Nothing)
                If Vresult <> MsgBoxResult.Yes Then
                    Exit Sub
                End If
            Else
                'Confirm download of database
                Vresult = MsgBox("You have sure you want to download the database from the site to your Data folder?" & vbCrLf & _
                                         "This will override the database that has the same name of the downloaded database file", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Nothing)
                'Continue only if user confirms restore
                If Vresult <> MsgBoxResult.Yes Then
                    Exit Sub
                End If
            End If
            Application.DoEvents()

            Dim vdir As System.IO.DirectoryInfo
            CurrentLocalDirectory = vAppPath & "\Data\"
            listLocal.Items.Clear()
            Dim lvi As ListViewItem
            lvi = New ListViewItem("..")
            lvi.ImageIndex = 1
            listLocal.Items.Add(lvi)
            Dim dirs As String() = System.IO.Directory.GetDirectories(CurrentLocalDirectory)
            Dim d As String
            For Each d In dirs
                Dim i As New System.IO.DirectoryInfo(d)
                lvi = New ListViewItem(i.Name)
                lvi.ImageIndex = 0
                listLocal.Items.Add(lvi)
            Next d

            vdir = New System.IO.DirectoryInfo(CurrentLocalDirectory)
            Dim files As System.IO.FileInfo() = vdir.GetFiles()
            Dim f As System.IO.FileInfo
            For Each f In files
                lvi = New ListViewItem(f.Name)
                lvi.SubItems.Add(f.Length.ToString)
                lvi.SubItems.Add(f.LastWriteTimeUtc.ToString)
                listLocal.Items.Add(lvi)
            Next f
            Application.DoEvents()
            Dim vDownloadDataFile As String = ""
            For i As Integer = 1 To listRemote.Items.Count - 1
                vDownloadDataFile = LCase(listRemote.Items(i).Text)
                ' Compared after lowercasing, so "BackData.BAK" is selected too, but a name with
                ' any extra characters is not.
                If vDownloadDataFile = "backdata.bak" Then
                    listRemote.Items(i).Selected = True
                Else
                    listRemote.Items(i).Selected = False
                End If
            Next i
            listRemote.Focus()
            Application.DoEvents()
            btnDownload_Click(sender, e)
            Application.DoEvents()
            Dim vDownloadedDataFile As String = vAppPath & "\Data\backdata.bak"
            ' If no backdata.bak is in Data at this point, for example because the remote list had
            ' none, extraction is skipped.
            If IO.File.Exists(vDownloadedDataFile) Then
                Dim zipHlp As ZipHelper = New ZipHelper
                ' Unpacks the archive into the Data folder using a fixed password.
                zipHlp.ExtractFilesFromZip(vDownloadedDataFile, vAppPath & "\Data\", "ZIP_PASSWORD_PLACEHOLDER")
            End If
            ' Runs whether or not extraction happened.
            DeleteAllFiles(vAppPath & "\Data\backdata.bak")

            ' The last step re-runs the local refresh handler so the pane is listed again after
            ' extraction.
            btnLocalRefresh_Click(sender, e)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

#End Region


    Private Sub FTPForm_FormClosed( _
     ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) _
     Handles Me.FormClosed
        ' This is the only place in this file where vFTPFormLoaded is reset.
        vFTPFormLoaded = False
    End Sub

    ''' <summary>
    ''' Gives outside callers a public way into the connect handler.
    ''' </summary>
    Public Sub GoConnect(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnConnect_Click(sender, e)

    End Sub


    Public Sub GoAllFiles(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Set before the selection handler is called, so the flag is already raised while
        ' SelectAll_Local_Click runs.
        vStartUpload = True
        SelectAll_Local_Click(sender, e)

    End Sub

    Public Sub GoModifyFiles(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' SelectModify_Local_Click reads this flag after selecting, calls btnUpload_Click and then
        ' clears it, and it also clears it on error.
        vStartUpload = True
        SelectModify_Local_Click(sender, e)

    End Sub


End Class
