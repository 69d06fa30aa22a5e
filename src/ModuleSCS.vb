''' <summary>
''' The program's globals and the helpers that many forms share.
''' </summary>
Public Module ModuleSCS

    ''' <summary>The program folder, without a trailing "\".</summary>
    Public vAppPath As String = Application.StartupPath
    ''' <summary>"English" or "Portuguese": read before MDIMain is built, since its InitializeComponent switches the UI culture.</summary>
    Public vLanguage As String = GetSetting(My.Application.Info.Title, "Settings", "Language", "")
    ''' <summary>The open database file, set by MDIMain_Load from the connection string.</summary>
    Public vDataPath As String
    Public vScsHelp As String
    Public vFTPFormLoaded As Boolean

    ''' <summary>
    ''' True when the database at vPath holds the table vTable. Never throws: a file that is not a
    ''' database, or a missing file, gives False.
    ''' </summary>
    Public Function ValidateDataBase(ByVal vPath As String, ByVal vTable As String) As Boolean
        Try
            Using cnCurr As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & vPath)
                cnCurr.Open()
                Return cnCurr.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, vTable, "TABLE"}).Rows.Count > 0
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' No registration scheme exists for this program, so every name and number is refused and the
    ''' program runs in its trial.
    ''' </summary>
    Public Function ValidateRegistration(ByVal vName As String, ByVal vNumber As String) As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Turns every local image path in the page (file:///…/x.gif or C:\…\x.gif) into the bare file name,
    ''' since the site's images all stand next to its pages.
    ''' </summary>
    Public Function FixImagePath(ByVal vHtml As String) As String
        Return Text.RegularExpressions.Regex.Replace(vHtml, "(?i)(file:///|[a-z]:\\)[^""'()<>\s]*[/\\]", "")
    End Function

    ''' <summary>
    ''' The picture in one of the program's files. Image.FromFile hands the path to GDI+, which under Mono does
    ''' not read the program's "\" paths; System.IO does, so the bytes are read here.
    ''' </summary>
    Public Function ImageFromFile(ByVal vFile As String) As Image
        Return Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(vFile)))
    End Function

    Public Function RGB2HTMLColor(ByVal vR As Byte, ByVal vG As Byte, ByVal vB As Byte) As String
        Return "#" & vR.ToString("X2") & vG.ToString("X2") & vB.ToString("X2")
    End Function

    Public Function FolderExists(ByVal vPath As String) As Boolean
        Return New IO.DirectoryInfo(vPath).Exists
    End Function

    ''' <summary>Deletes the files that match a path with wildcards; nothing to delete is no error.</summary>
    Public Sub DeleteAllFiles(ByVal vPattern As String)
        Dim vFolder As String = IO.Path.GetDirectoryName(vPattern)
        If Not IO.Directory.Exists(vFolder) Then Exit Sub
        For Each vFile As String In IO.Directory.GetFiles(vFolder, IO.Path.GetFileName(vPattern))
            IO.File.Delete(vFile)
        Next
    End Sub

    ''' <summary>Returns line vLine (1 for the first) of a text file, or "" when the file is shorter.</summary>
    Public Function Get_Txt_Info(ByVal vFilePath As String, ByVal vLine As Integer) As String
        Dim vLines() As String = IO.File.ReadAllLines(vFilePath)
        If vLine < 1 Or vLine > vLines.Length Then Return ""
        Return vLines(vLine - 1)
    End Function

    ''' <summary>Opens the mail program with a new message; the body is already %0D-encoded.</summary>
    Public Sub OpenEmail(ByVal vTo As String, ByVal vSubject As String, ByVal vBody As String)
        Process.Start("mailto:" & vTo & "?subject=" & vSubject & "&body=" & vBody)
    End Sub

End Module

''' <summary>The steps an undo manager keeps: ctUndo and ctRedo name the stack a command goes on.</summary>
Public Enum UndoRedoCommandType
    ctNone
    ctUndo
    ctRedo
End Enum
