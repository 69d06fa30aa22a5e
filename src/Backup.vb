Imports System.IO

''' <summary>
''' File > Backup: saves the open database into a .scs archive in a chosen folder. That folder is
''' kept as BackUpLocation, where the restore (File > Restore) starts looking.
''' </summary>
Public Class Backup

    Private Sub Backup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FolderTextBox.Text = GetSetting(My.Application.Info.Title, "Settings", "BackUpLocation", Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments))
    End Sub

    Private Sub ButtonChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChange.Click
        FolderBrowserDialog1.SelectedPath = FolderTextBox.Text
        If FolderBrowserDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            FolderTextBox.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' The archive is named after the database and the time, e.g. DemoStore6_2024-05-01_103000.scs,
    ''' and holds the database file alone, so the restore finds its *.mdb at the top.
    ''' </summary>
    Private Sub ButtonBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBackup.Click
        Dim vFolder As String = Trim(FolderTextBox.Text)
        If vFolder = "" Or Directory.Exists(vFolder) = False Then
            If vLanguage = "Portuguese" Then
                MsgBox("Por favor escolha uma pasta existente para o backup.", MsgBoxStyle.Exclamation)
            Else
                MsgBox("Please choose an existing folder for the backup.", MsgBoxStyle.Exclamation)
            End If
            Exit Sub
        End If
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The database path may be written with "\"; "/" splits it into folder and file on every system.
            Dim vDataBase As String = Replace(vDataPath, "\", "/")
            Dim vZipFile As String = Path.Combine(vFolder, Path.GetFileNameWithoutExtension(vDataBase) & Format(Now, "_yyyy-MM-dd_HHmmss") & ".scs")
            Dim oZip As New ZipHelper
            oZip.AddFilesToZip(vZipFile, Path.GetDirectoryName(vDataBase), Path.GetFileName(vDataBase), False, "")
            Me.Cursor = Cursors.Default
            SaveSetting(My.Application.Info.Title, "Settings", "BackUpLocation", vFolder)
            PlayWaveFile(vAppPath & "\Sounds\Save.wav")
            If vLanguage = "Portuguese" Then
                MsgBox("***  Backup concluído com sucesso!  ***" & vbCrLf & vZipFile, MsgBoxStyle.Information)
            Else
                MsgBox("***  Backup Completed Successfully!  ***" & vbCrLf & vZipFile, MsgBoxStyle.Information)
            End If
            Me.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

End Class
