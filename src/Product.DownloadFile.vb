Imports System.Data.OleDb
Imports System.ComponentModel

Partial Public Class Product
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks for confirmation in the language set by vLanguage and only goes on on Yes. A blank file
    ''' name does nothing.
    ''' </summary>
    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        Dim vResult As Object
        Try
            If Trim(DownloadFileTextBox.Text) = "" Then Exit Sub

            If vLanguage = "Portuguese" Then
                vResult = MsgBox("Tem certeza de que deseja excluir (" + DownloadFileTextBox.Text + ") ?", MsgBoxStyle.Question + vbYesNo, Nothing)
                If vResult <> vbYes Then Exit Sub
            Else
                vResult = MsgBox("Are you sure you want to delete (" + DownloadFileTextBox.Text + ") ?", MsgBoxStyle.Question + vbYesNo, Nothing)
                If vResult <> vbYes Then Exit Sub
            End If

            ' The file is looked up under the Download folder of vAppPath. The name is cleared
            ' whether or not the file exists, so a stale entry is still removed and saved.
            If IO.File.Exists(vAppPath + "\Download\" + DownloadFileTextBox.Text) = True Then
                Kill(vAppPath + "\Download\" + DownloadFileTextBox.Text)
                DownloadFileTextBox.Text = ""
            Else
                DownloadFileTextBox.Text = ""
            End If
            Application.DoEvents()
            GoSave()
            ' The name is blank by now, so this call clears PasswordTextBox rather than computing
            ' a new password.
            GetDownloadPassword(DownloadFileTextBox.Text)
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Computes a numeric password from the file name, shows it in PasswordTextBox and returns it.
    ''' Returns an empty string and clears the box when the name is blank.
    ''' </summary>
    Private Function GetDownloadPassword(ByVal vName As String) As String
        Dim vVal As Double
        GetDownloadPassword = ""
        Try
            ' GoTo EndPath skips the calculation and leaves the result as the empty string.
            If Trim(vName) = "" Then PasswordTextBox.Text = "" : GoTo EndPath
            Dim vChar As String
            Dim vMess As String
            vChar = ""
            vMess = ""
            ' Adds up the character codes. For example, "AB" gives 65 + 66 = 131.
            For indx As Integer = 1 To Len(vName)
                vChar = Mid$(vName, indx, 1)
                vVal = vVal + Asc(vChar)
            Next
            ' 131 * 1695721 / 2.5 = 88855780.4, and Int truncates that to 88855780. Trim drops the
            ' leading space that Str adds for the sign.
            vMess = Trim(Str(Int(vVal * 1695721 / 2.5)))
            PasswordTextBox.Text = vMess
            GetDownloadPassword = vMess
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
EndPath:
    End Function

    Private Sub SendButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendButton.Click
        ' Without a password there is nothing to send.
        If Trim(PasswordTextBox.Text) = "" Then Exit Sub
        Dim vPath As String = "", vMsg As String = "", vSubject As String = ""
        ' A DBNull domain leaves the path empty, so the link becomes "/Download/...".
        If IsDBNull(GeneralBindingSource.Current("DomainName")) = False Then vPath = GeneralBindingSource.Current("DomainName")
        ' Guarantees exactly one slash before "Download/".
        If Not vPath.EndsWith("/") Then vPath = vPath + "/"
        If vLanguage = "Portuguese" Then
            ' Double quotes are removed from the product name before it goes into the subject and
            ' body.
            vSubject = "(" + Replace(NameTextBox.Text, Chr(34), "") + ") Instruções para download"
            ' %0D is a percent-encoded carriage return, used here for the line breaks in the
            ' message body.
            vMsg = "Seu arquivo (" + Replace(NameTextBox.Text, Chr(34), "") + ") para download está especificado abaixo: " + _
                   "%0D%0D" + "Endereço para Baixar: " + vPath + "Download/" + DownloadFileTextBox.Text + _
                   " %0D" + "Senha de Desbloqueio: " + PasswordTextBox.Text + _
                   " %0D%0D" + "Obrigado por sua compra.%0D"
        Else
            vSubject = "(" + Replace(NameTextBox.Text, Chr(34), "") + ") Download Instructions"
            vMsg = "Your download file for (" + Replace(NameTextBox.Text, Chr(34), "") + ") is specified below: " + _
                   "%0D%0D" + "File Download URL: " + vPath + "Download/" + DownloadFileTextBox.Text + _
                   " %0D" + "Unlock Password:   " + PasswordTextBox.Text + _
                   " %0D%0D" + "Thank you for your purchase.%0D"
        End If
        OpenEmail("", vSubject, vMsg)
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        With Me
            Me.Cursor = Cursors.WaitCursor
            Application.DoEvents()
            Inventory.MdiParent = MDIMain
            Inventory.Show()
            Inventory.BringToFront()
            ' Selects the record whose ID column matches this form's IDTextBox, so Inventory opens
            ' on the same product.
            Inventory.ProductsBindingSource.Position = Inventory.ProductsBindingSource.Find("ID", IDTextBox.Text)
            Application.DoEvents()
            Me.Cursor = Cursors.Default
        End With
    End Sub

    Private Sub InventoryTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryTextBox.TextChanged

    End Sub

End Class
