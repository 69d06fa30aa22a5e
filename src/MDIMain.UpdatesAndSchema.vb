' Checks a web page for a newer version number and, if the user agrees, opens the online update
' form and starts the download, while menu handlers open child forms inside this MDI window. The
' check runs each time the WebUpdate browser finishes loading. It compares the page text with the
' last line of a local ini file and ignores any error. Two schema helpers update the Jet database
' at vDataPath: one creates the SocialNetwork table when it is absent, and the other adds a Layout
' column to Category.
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.IO
Imports System.Security.Cryptography
Imports System.Drawing.Printing
Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.Core
Imports System.ComponentModel.BackgroundWorker
Partial Public Class MDIMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any exception inside is swallowed, so a failed check shows nothing to the user.
    ''' </summary>
    Private Sub CheckForUpdates(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim msg_Renamed As Object
        Try
            ' Pumps messages for about two seconds before reading the page, so the window stays
            ' responsive while it waits.
            Dim vWait As Date = Now.AddSeconds(2)
            Dim vOnlineVer As String = ""
            Dim vLocalVer As String = ""
            Do While vWait > Now
                Application.DoEvents()
            Loop
            ' The page body is read as plain text and expected to hold only the version number.
            vOnlineVer = Trim(WebUpdate.Document.Body.InnerText)
            If System.IO.File.Exists(vAppPath & "\dateV6.ini") Then
                vLocalVer = Get_Txt_Info(vAppPath & "\dateV6.ini")
                ' Quotes and commas are removed before Val parses the value, because Val stops at
                ' the first character it cannot read as part of a number.
                vLocalVer = Replace(vLocalVer, """", "")
                vLocalVer = Replace(vLocalVer, ",", "")
            End If
            ' Both sides must be usable. Val gives 0 for text with no leading digits, so a blank
            ' or unreadable page skips the check, and so does a missing or empty ini file.
            If Val(vOnlineVer) > 0 And Trim(vLocalVer) <> "" Then
                ' The comparison is numeric. For example, online 6.12 against local 6.1 gives 6.12
                ' > 6.1, so the user is asked; equal or lower values do nothing.
                If Val(vOnlineVer) > Val(vLocalVer) Then
                    If vLanguage = "Portuguese" Then
                        msg_Renamed = MsgBox("Existe uma nova atualização disponível para ser instalada. Gostaria de baixar a atualização agora?", vbYesNo + vbQuestion)
                        If msg_Renamed <> vbYes Then
                            Return
                        End If
                    Else
                        msg_Renamed = MsgBox("There is a new update available to be installed. Would you like to download the update now?", vbYesNo + vbQuestion)
                        If msg_Renamed <> vbYes Then
                            Return
                        End If
                    End If

                    OnLineUpdate.MdiParent = Me
                    OnLineUpdate.Show()
                    OnLineUpdate.BringToFront()

                    ' The form is shown first so GoUpdate runs with it visible inside this window,
                    ' and the original sender and event args are passed through.
                    OnLineUpdate.GoUpdate(sender, e)
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reads every line but keeps only the last one, so an empty file returns "". The file is
    ''' opened read-only and shared.
    ''' </summary>
    Public Function Get_Txt_Info(ByVal vFilePath As String) As String
        Dim filenum As Integer

        filenum = FreeFile()
        Dim vThenew As String
        Dim vAllString As String = ""
        FileOpen(filenum, vFilePath, OpenMode.Input, OpenAccess.Read, OpenShare.Shared)
        Do While Not EOF(filenum)
            vThenew = LineInput(filenum)
            vAllString = vThenew
        Loop

        Get_Txt_Info = vAllString
        FileClose(filenum)

    End Function

    ''' <summary>
    ''' Each completed document load runs a full check, including the two-second wait.
    ''' </summary>
    Private Sub WebUpdate_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebUpdate.DocumentCompleted
        CheckForUpdates(sender, e)
    End Sub


#Region "Upload (FTP Transfer)"
    Private Sub UploadFTPTransferToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UploadFTPTransferToolStripMenuItem.Click
        FTPForm.MdiParent = Me
        FTPForm.Show()
        FTPForm.BringToFront()
    End Sub
#End Region

#Region "Sites Remoto"
    Private Sub RemoteSupporteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoteSupporteToolStripMenuItem.Click
        Browser.MdiParent = Me
        Browser.Show()
        Browser.BringToFront()
        Browser.ComboBoxAddress.Text = "http://www.remote-support.example/remote.exe"
        Browser.Go()
    End Sub
#End Region

#Region "Social Network"
    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        ' The wait cursor and DoEvents let the cursor change paint before the form loads.
        Me.Cursor = Cursors.WaitCursor
        Application.DoEvents()

        SocialNetwork.MdiParent = Me
        SocialNetwork.Show()
        SocialNetwork.BringToFront()

        Application.DoEvents()
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub CreatSocialNetworkTable()

        Dim vPath As String = vDataPath
        Dim vTableName As String = "SocialNetwork"
        Try
            Dim cnCurr As OleDbConnection = New OleDbConnection("PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source =" & vPath)
            Dim dtCurr As DataTable
            Dim cmdCurr As OleDbCommand

            cnCurr.Open()
            ' The restrictions array (catalog, schema, name, type) narrows the schema query to a
            ' user table named SocialNetwork.
            dtCurr = cnCurr.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, vTableName, "TABLE"})
            cnCurr.Close()

            ' A matching row means the table already exists, so nothing is created.
            If dtCurr.Rows.Count > 0 Then
                Return

            Else

                ' Creates FB_ and TW_ setting columns plus spare text and yes/no fields keyed by
                ' an integer primary key; no rows are inserted.
                cmdCurr = New OleDbCommand("CREATE TABLE [" & vTableName & "] ([SocialNetworkID] Int Primary Key, [FB_Enable] YesNo, [FB_LayoutStyle] TEXT(50), [FB_VerbDisplay] TEXT(50), [FB_ColorScheme] TEXT(50), [FB_Width] TEXT(50),[FB_ShowFaces] YesNo,[FB_Font] TEXT(50),[TW_Enable] YesNo, [TW_via] TEXT(50), [TW_text] TEXT(50), [TW_related] TEXT(50), [TW_count] TEXT(50), [txt_extra0] TEXT(50), [txt_extra1] TEXT(50), [txt_extra2] TEXT(50), [txt_extra3] TEXT(50), [txt_extra4] TEXT(50), [txt_extra5] TEXT(50), [txt_extra6] TEXT(50), [txt_extra7] TEXT(50), [txt_extra8] TEXT(50), [txt_extra9] TEXT(50), [boo_extra0] YesNo, [boo_extra1] YesNo, [boo_extra2] YesNo, [boo_extra3] YesNo, [boo_extra4] YesNo)", cnCurr)

                cnCurr.Open()
                cmdCurr.ExecuteNonQuery()
                cnCurr.Close()
            End If

        Catch ex As Exception
            ' Errors from either the lookup or the create are shown in a message box.
            MsgBox(ex.Message)
            Return
        End Try


    End Sub
#End Region

#Region "Layout Field in Category Table"
    ''' <summary>
    ''' Adds a 50-character Layout text column to Category without first checking whether it exists.
    ''' </summary>
    Private Sub CreatCategoryFields()

        Dim ConnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & vDataPath
        Dim SqlString As String = "ALTER TABLE Category ADD COLUMN Layout TEXT(50)"
        Dim Cnn As OleDbConnection = New OleDbConnection(ConnString)
        Dim Cmd As OleDbCommand = New OleDbCommand(SqlString, Cnn)

        Try
            Cnn.Open()
            Cmd.ExecuteNonQuery()
            Cnn.Close()
        Catch OleDBExcept As OleDbException
            Cnn.Dispose()
            Return
        Catch MyExcept As Exception
            If Not Cnn Is Nothing Then
                Cnn.Dispose()
                Cnn = Nothing
            End If
            If Not Cmd Is Nothing Then
                Cmd.Dispose()
                Cmd = Nothing
            End If

            Return
        End Try
    End Sub
#End Region

End Class
