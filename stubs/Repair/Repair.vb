' Stands in for Repair.exe, the outside Jet compact-and-repair tool that VALVOFEN starts from
' Tools > Database Repair (MDIMain.ToolsAndPages.vb) and then exits. The database is an SQLite file here (see
' stubs/OleDb), so this compacts it with VACUUM and checks it with PRAGMA integrity_check.
Module Repair

    ''' <summary>
    ''' Repairs the database named by the connection string VALVOFEN.My.MySettings.DemoStore6ConnectionString
    ''' in VALVOFEN.exe.config next to this program, and shows the result. The folder is taken from this program's
    ''' own file: started as vAppPath & "\Repair.exe", Mono's base directory is the folder above it.
    ''' </summary>
    Sub Main()
        Dim vFolder As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetEntryAssembly().Location.Replace("\"c, "/"c))
        Dim vPath As String = ""
        Try
            Dim vConfig As New System.Xml.XmlDocument()
            vConfig.Load(System.IO.Path.Combine(vFolder, "VALVOFEN.exe.config"))
            Dim vConnString As String = ""
            For Each vAdd As System.Xml.XmlElement In vConfig.SelectNodes("/configuration/connectionStrings/add")
                If vAdd.GetAttribute("name") = "VALVOFEN.My.MySettings.DemoStore6ConnectionString" Then vConnString = vAdd.GetAttribute("connectionString")
            Next
            ' The Jet string's Data Source, read as the OleDb stand-in reads it.
            For Each vPart As String In vConnString.Split(";"c)
                Dim i As Integer = vPart.IndexOf("="c)
                If i > 0 AndAlso String.Equals(vPart.Substring(0, i).Replace(" ", ""), "DataSource", StringComparison.OrdinalIgnoreCase) Then
                    vPath = System.IO.Path.Combine(vFolder, vPart.Substring(i + 1).Trim().Replace("\"c, "/"c))
                End If
            Next
            If vPath = "" Then Throw New Exception("VALVOFEN.exe.config names no database.")

            Dim vResult As String = ""
            Using vConn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & vPath & ";FailIfMissing=True")
                vConn.Open()
                Using vCmd As New Mono.Data.Sqlite.SqliteCommand("VACUUM", vConn)
                    vCmd.ExecuteNonQuery()
                End Using
                Using vCmd As New Mono.Data.Sqlite.SqliteCommand("PRAGMA integrity_check", vConn)
                    Using vReader = vCmd.ExecuteReader()
                        While vReader.Read()
                            vResult &= vReader.GetString(0) & vbCrLf
                        End While
                    End Using
                End Using
            End Using
            If vResult.Trim() = "ok" Then
                MsgBox(vPath & vbCrLf & vbCrLf & "The database was compacted and checked: no errors found.", MsgBoxStyle.Information, "Database Repair")
            Else
                MsgBox(vPath & vbCrLf & vbCrLf & "The database was compacted, but the check found errors:" & vbCrLf & vResult, MsgBoxStyle.Exclamation, "Database Repair")
                Environment.ExitCode = 1
            End If
        Catch ex As Exception
            MsgBox(vPath & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Database Repair")
            Environment.ExitCode = 1
        End Try
    End Sub

End Module
