' Handles the events of a form for importing data into a store database. The change button lets
' the user pick an Access .mdb file. It shows the full path in the text box and keeps only the
' bare file name in vDataFileName. Load fills every table adapter's table and turns off importing
' if the open database already holds products or categories. GetConnection builds a Jet OLE DB
' connection for any database path.
Imports System.IO
Imports System.Xml.XPath
Imports System.Data.OleDb

Partial Public Class ImportData
    Inherits System.Windows.Forms.Form

    Private Sub ButtonCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The dialog starts in the Data subfolder of the first ScS5 folder found. It checks Program
    ''' Files, then Program Files (x86), then C:\ScS5. If none exists, the dialog keeps its own
    ''' default folder.
    ''' </summary>
    Private Sub ButtonChange_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonChange.Click

        Dim openFileDialog1 As New OpenFileDialog()

        If FolderExists("C:\Program Files\ScS5\") Then
            openFileDialog1.InitialDirectory = "C:\Program Files\ScS5\Data\"
        Else
            If FolderExists("C:\Program Files (x86)\ScS5\") Then
                openFileDialog1.InitialDirectory = "C:\Program Files (x86)\ScS5\Data\"
            Else
                If FolderExists("C:\ScS5\") Then
                    openFileDialog1.InitialDirectory = "C:\ScS5\Data\"
                End If
            End If
        End If

        openFileDialog1.Filter = "MDB Files (*.mdb)|*.mdb|All Files (*.*)|*.*"

        If openFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim vMDBfileandpath As String
            vMDBfileandpath = openFileDialog1.FileName

            ImportFileLocationtTextBox.Text = vMDBfileandpath
            ' vDataFileName holds the full path only briefly, because the loop below cuts it down
            ' to the file name.
            vDataFileName = vMDBfileandpath

            Dim T As Integer

            T = Len(vDataFileName)

            Dim r As String

            r = Mid(vDataFileName, T, 1)

            ' Walks back from the last character to the last "\" (or "/", as Mono's dialog gives), so "C:\ScS5\Data\store.mdb"
            ' leaves T on the final backslash and vDataFileName becomes "store.mdb".
            ' OpenFileDialog returns a full path, so a backslash is expected to be found.
            Do While r <> "\" And r <> "/" And T > 0
                T = T - 1
                r = Mid(vDataFileName, T, 1)
            Loop
            ' In the worked example the last separator is at position 13, so Mid starts at 14 and
            ' returns "store.mdb". The length of 150 caps how many characters of the name are
            ' kept.
            vDataFileName = Mid(vDataFileName, T + 1, 150)

        End If
    End Sub

    Private Sub ImportData_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        SitePages.BindIcon(IconPictureBox)
        For Each vSource As BindingSource In {OptionsBindingSource, CatExtBindingSource, LocationsBindingSource}
            Product.FollowNewRows(vSource)
        Next
        ' Products and Category must be filled before the check below, since their binding sources
        ' are the ones counted.
        Me.OrdersTableAdapter.Fill(Me.DemoStore6DataSet.Orders)
        Me.ExPagesTableAdapter.Fill(Me.DemoStore6DataSet.ExPages)
        Me.RelatedTableAdapter.Fill(Me.DemoStore6DataSet.Related)
        Me.ImagesTableAdapter.Fill(Me.DemoStore6DataSet.Images)
        Me.OptionsTableAdapter.Fill(Me.DemoStore6DataSet.Options)
        Me.LocationsTableAdapter.Fill(Me.DemoStore6DataSet.Locations)
        Me.ProductsTableAdapter.Fill(Me.DemoStore6DataSet.Products)
        Me.CatExtTableAdapter.Fill(Me.DemoStore6DataSet.CatExt)
        Me.DiscountsTableAdapter.Fill(Me.DemoStore6DataSet.Discounts)
        Me.ShippingTableAdapter.Fill(Me.DemoStore6DataSet.Shipping)
        Me.GeneralTableAdapter.Fill(Me.DemoStore6DataSet.General)
        Me.CategoryTableAdapter.Fill(Me.DemoStore6DataSet.Category)
        Me.Location = New System.Drawing.Point(0, 0)

        ' A single row in either Products or Category is enough to trigger the warning, because
        ' the test uses Or. The message is in Portuguese only when vLanguage equals exactly
        ' "Portuguese". If both tables are empty, no message appears and ImportButton is left as
        ' it was.
        If ProductsBindingSource.Count > 0 Or CategoryBindingSource.Count > 0 Then
            If vLanguage = "Portuguese" Then
                MsgBox("Aviso: Este não é um banco de dados vazio, crie um novo banco de dados para importar os dados. " & vbCrLf & vbCrLf & _
                        "No menu Arquivo, escolha Novo Site... Em seguida, digite o nome que deseja usar para o seu novo banco de dados. Clique Salvar.", MsgBoxStyle.Information)
            Else
                MsgBox("Warning: This is not an empty database; please create a new database to import the data to. " & vbCrLf & vbCrLf & _
                       "From the File menu, choose New Site... Then enter the name you want to use for your new database. Click Save.", MsgBoxStyle.Information)
            End If
            ImportButton.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' The path is joined unquoted into a Jet 4.0 connection string. The connection comes back
    ''' unopened, so the caller opens and disposes it.
    ''' </summary>
    Private Function GetConnection(ByVal vDataBasePath As String) As OleDbConnection

        GetConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + vDataBasePath)

    End Function

End Class
