' Generates site content from the form's data. SetOnSaleCategory concatenates GetProductInfo
' output for each product flagged on sale in one category and stores the text in the shared
' vOnSaleCategory string. SetInventoryASP reads the send_order.asp template through AuxRichText,
' points it at InvData.txt under the configured domain's path, and writes the result to the Out
' folder. Both routines show errors in a message box unless vCancel is set.
Partial Public Class Create
    Inherits System.Windows.Forms.Form

#Region " Declarations "
#End Region

#Region " Set On Sale Category (Field CategoryID from Onsale.txt) "
    '**********************************************************************
    '   SetOnSaleCategory()
    '**********************************************************************
    Public Sub SetOnSaleCategory(ByVal vCatCtrl As Integer)
        Try
            Dim I As Integer
            Dim vSource As String
            Dim vName As String
            Dim vProductID As Integer

            ' Cleared first, so vOnSaleCategory stays empty if the loop throws.
            vOnSaleCategory = ""
            vSource = ""
            ProductsBindingSource.RemoveFilter()
            ' The filter stays applied after this routine returns, so ProductsBindingSource
            ' remains narrowed to this category.
            ProductsBindingSource.Filter = "chkSaleCat='True' And CatCtrl='" & vCatCtrl & "'"
            ProductsBindingSource.MoveFirst()
            For I = 0 To ProductsBindingSource.Count - 1
                vProductID = 0
                vName = ""
                If Not IsDBNull(ProductsBindingSource.Current("ID")) Then vProductID = ProductsBindingSource.Current("ID")
                If Not IsDBNull(ProductsBindingSource.Current("Name")) Then vName = ProductsBindingSource.Current("Name")
                vSource &= GetProductInfo("Onsale.txt", vProductID, "Product")
                ProductsBindingSource.MoveNext()
                ' Keeps the form responsive during long loops and lets vCancel change mid-run.
                Application.DoEvents()
            Next
            vOnSaleCategory = vSource
        Catch ex As Exception
            If Not vCancel Then MsgBox("Local-24:" & ex.Message)
        End Try
    End Sub
#End Region

#Region " Create send_order.asp "
    '**********************************************************************
    '   SetInventoryASP()
    '**********************************************************************
    Public Sub SetInventoryASP()
        Try
            AuxRichText.Text = ""
            If Not IO.File.Exists(vAppPath & "\Source\send_order.asp") Then
                If vLanguage = "Portuguese" Then
                    MsgBox("Arquivo """ & vAppPath & "\Source\send_order.asp"" Não Encontrado")
                Else
                    MsgBox("File """ & vAppPath & "\Source\send_order.asp"" Not Found")
                End If
                Exit Sub
            End If
            AuxRichText.LoadFile(vAppPath & "\Source\send_order.asp", RichTextBoxStreamType.PlainText)
            Dim vSource As String = AuxRichText.Text
            Dim vDomain As String = ""
            Dim vBanner As String = ""
            If Not IsDBNull(GeneralBindingSource.Current("DomainName")) Then vDomain = GeneralBindingSource.Current("DomainName")
            ' An empty domain becomes "/", which still passes the check below.
            If Not vDomain.EndsWith("/") Then vDomain &= "/"
            ' A domain holding only the scheme means no site is configured, so no output file is
            ' written.
            If vDomain = "http://" Then Exit Sub
            Try
                Dim vP As Integer
                vP = InStr(vDomain, "//")
                Dim vX As String = Mid$(vDomain, vP + 2, Len(vDomain))
                vP = InStr(vX, "/")
                ' Keeps the path after the host, including its slashes; for a domain whose text
                ' after "//" is host/shop/, vBanner is /shop/.
                vBanner = Mid$(vX, vP, Len(vDomain))
            Catch ex As Exception
                vBanner = ""
            End Try
            ' With the example above, the token becomes /shop/InvData.txt.
            vSource = Replace(vSource, "VARI=Subfolders", vBanner & "InvData.txt")
            AuxRichText.Text = vSource
            AuxRichText.SaveFile(vAppPath & "\Out\send_order.asp", RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            If Not vCancel Then MsgBox(ex.Message)
        End Try
    End Sub
#End Region

End Class
