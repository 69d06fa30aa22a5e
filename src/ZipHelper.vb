''' <summary>
''' Zip archives of the program (themes, backups, downloads), with an optional password.
''' </summary>
Public Class ZipHelper

    ''' <summary>Extracts every entry of vZipFile into vTargetFolder (with or without a trailing "\"), overwriting.</summary>
    Public Sub ExtractFilesFromZip(ByVal vZipFile As String, ByVal vTargetFolder As String, ByVal vPassword As String)
        Dim vFastZip As New ICSharpCode.SharpZipLib.Zip.FastZip
        If vPassword <> "" Then vFastZip.Password = vPassword
        vFastZip.ExtractZip(vZipFile, vTargetFolder, ICSharpCode.SharpZipLib.Zip.FastZip.Overwrite.Always, Nothing, "", "", True)
    End Sub

    ''' <summary>
    ''' Adds the file vFileName of vSourceFolder to vZipFile, creating the archive when it does not exist;
    ''' vRecurse is True to keep the file's folder in the entry name.
    ''' </summary>
    Public Sub AddFilesToZip(ByVal vZipFile As String, ByVal vSourceFolder As String, ByVal vFileName As String, ByVal vRecurse As Boolean, ByVal vPassword As String)
        Dim vZip As ICSharpCode.SharpZipLib.Zip.ZipFile
        If IO.File.Exists(vZipFile) Then
            vZip = New ICSharpCode.SharpZipLib.Zip.ZipFile(vZipFile)
        Else
            vZip = ICSharpCode.SharpZipLib.Zip.ZipFile.Create(vZipFile)
        End If
        Using vZip
            If vPassword <> "" Then vZip.Password = vPassword
            vZip.BeginUpdate()
            Dim vPath As String = IO.Path.Combine(vSourceFolder, vFileName)
            vZip.Add(vPath, If(vRecurse, vPath, vFileName))
            vZip.CommitUpdate()
        End Using
    End Sub

End Class
