' Copies image files from an older installation's Images folder, found from the path of the data
' file being imported, into the application's own Images folder. A progress bar advances once per
' file. If the source folder is missing, the user gets a Portuguese or English message, and any
' exception is shown in a message box.
Imports System.IO


Partial Public Class ImportData
    Inherits System.Windows.Forms.Form

    Public Sub ImportImagesFiles()
        Try
            Dim ResourceFolder As String
            ' The segment is matched without regard to case, and a "/" path (Mono's dialog) is read as "\"; e.g. "C:\Old\Data\x.mdb"
            ' becomes "C:\Old". If that segment is absent, the text stays whole.
            ResourceFolder = Replace(Replace(ImportFileLocationtTextBox.Text, "/", "\"), "\Data\" & vDataFileName, "", , , CompareMethod.Text)
            ' For example, "C:\Old" becomes "C:\Old\Images\", and FolderExists then decides which
            ' branch runs.
            ResourceFolder = ResourceFolder + "\Images\"

            If FolderExists(ResourceFolder) Then
                Dim vFullPath As String = ""
                Dim DirectoryInfo As DirectoryInfo
                Dim FileInfo() As FileInfo
                Dim Filename As FileInfo

                DirectoryInfo = New DirectoryInfo(ResourceFolder)
                ' Only files directly in the folder are listed; subfolders are not searched.
                FileInfo = DirectoryInfo.GetFiles("*.*")

                ' With one step per file, Value ends exactly at Maximum, and it stays at 0 when
                ' the folder is empty.
                ImportProgressBar.Maximum = FileInfo.Count
                ImportProgressBar.Value = 0

                For Each Filename In FileInfo
                    vFullPath = ResourceFolder & Filename.Name

                    ' A file already in the destination is skipped, so existing images are kept.
                    If Not File.Exists(vAppPath + "\Images\" & Filename.Name) Then File.Copy(vFullPath, vAppPath + "\Images\" & Filename.Name, True)

                    ImportProgressBar.Value = ImportProgressBar.Value + 1
                    ' Processes pending window messages so the bar repaints during the copy loop.
                    Application.DoEvents()
                Next Filename

            Else
                If vLanguage = "Portuguese" Then
                    MsgBox("A pasta de imagens antigas não pôde ser encontrado." & vbNewLine & vbNewLine & "Por favor, copie as imagens antigas para " + ModuleSCS.vAppPath + "\Images\", MsgBoxStyle.Information)
                Else
                    MsgBox("The old images folder could not be found." & vbNewLine & vbNewLine & "Please copy the old images to " + ModuleSCS.vAppPath + "\Images" & "\", MsgBoxStyle.Information)
                End If
            End If

        Catch f As Exception
            MsgBox(f.Message)
        End Try
    End Sub

    Function FolderExists(ByVal FolderPath As String) As Boolean
        Dim folder = New DirectoryInfo(FolderPath)
        Return folder.Exists
    End Function

End Class
