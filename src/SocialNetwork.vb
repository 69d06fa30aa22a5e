''' <summary>
''' Edits social-network sharing settings kept in a single-row table. On load it binds the check
''' states and fills the table, and it inserts and saves a default row when the table is empty. Both
''' save paths call the shadowed Validate, which copies control values into the bound row through
''' Product.WriteBoundValues. EndEdit then commits the pending edit, and UpdateAll writes it to the
''' database. The order matters because UpdateAll only sees changes already committed to the
''' dataset. The two enable check boxes switch their settings controls on or off.
''' </summary>
Public Class SocialNetwork

    ''' <summary>
    ''' Uses the same Validate, EndEdit and UpdateAll sequence as Save_Click, but with no sound and
    ''' no message box.
    ''' </summary>
    Private Sub SocialNetworkBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SocialNetworkBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.SocialNetworkBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

    End Sub

    ''' <summary>
    ''' A default row is added only when the fill leaves the binding source empty, so an existing
    ''' settings row is never replaced.
    ''' </summary>
    Private Sub SocialNetwork_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The check boxes bind CheckState, which Mono cannot convert from a yes/no column alone.
        Product.BindCheckStates(Me)
        'Carrega as Redes Sociais
        Me.SocialNetworkTableAdapter.Fill(Me.DemoStore6DataSet.SocialNetwork)
        'Se não existir nada, incluir um valor padrão
        If Me.SocialNetworkBindingSource.Count = 0 Then AddFirstRecord()

    End Sub

    Private Sub AddFirstRecord()
        'Adicionar um valor padrão no primeiro registo das Redes Sociais
        Try
            ' AddNew creates a row and makes it Current, and the following assignments fill it by
            ' column name before EndEdit commits it.
            Me.SocialNetworkBindingSource.AddNew()
            ' The key is fixed at 1 because this row is only created when the table had no rows.
            Me.SocialNetworkBindingSource.Current("SocialNetworkID") = 1
            Me.SocialNetworkBindingSource.Current("FB_Enable") = True
            Me.SocialNetworkBindingSource.Current("FB_LayoutStyle") = "button_count"
            Me.SocialNetworkBindingSource.Current("FB_VerbDisplay") = "like"
            Me.SocialNetworkBindingSource.Current("FB_ColorScheme") = "light"
            Me.SocialNetworkBindingSource.Current("FB_ShowFaces") = True
            Me.SocialNetworkBindingSource.Current("FB_ShowFaces") = False
            Me.SocialNetworkBindingSource.Current("FB_Width") = 120
            Me.SocialNetworkBindingSource.Current("FB_Font") = "arial"
            Me.SocialNetworkBindingSource.Current("TW_Enable") = True
            ' Any vLanguage value other than "Portuguese" gets the English Twitter defaults.
            If vLanguage = "Portuguese" Then
                Me.SocialNetworkBindingSource.Current("TW_count") = "Contador Horizontal"
                Me.SocialNetworkBindingSource.Current("TW_text") = "Confira!"
            Else
                Me.SocialNetworkBindingSource.Current("TW_count") = "Horizontal Count"
                Me.SocialNetworkBindingSource.Current("TW_text") = "Check this out!"
            End If
            Me.SocialNetworkBindingSource.Current("boo_extra0") = True
            Me.SocialNetworkBindingSource.Current("boo_extra1") = True
            Me.SocialNetworkBindingSource.Current("boo_extra2") = True
            Me.SocialNetworkBindingSource.Current("boo_extra3") = True
            Me.SocialNetworkBindingSource.Current("boo_extra4") = True

            ' The default row is saved at once, so it is stored even if the user then cancels.
            Me.Validate()
            Me.SocialNetworkBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
        Catch ex As Exception
            ' Any failure while adding or saving is only shown as a message, and the form stays
            ' open.
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        Try
            Me.Validate()
            Me.SocialNetworkBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

            'Reproduz um Som
            Sound.PlayWaveFile(vAppPath & "\Sounds\Save.wav")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FB_EnableCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FB_EnableCheckBox.CheckedChanged
        ' The Facebook options in GroupBox2 can be edited only while Facebook is enabled.
        If FB_EnableCheckBox.Checked = True Then GroupBox2.Enabled = True Else GroupBox2.Enabled = False

    End Sub

    Private Sub TW_EnableCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TW_EnableCheckBox.CheckedChanged
        ' The Twitter settings span GroupBox1 and Panel1, so both are switched together.
        If TW_EnableCheckBox.Checked = True Then
            GroupBox1.Enabled = True
            Panel1.Enabled = True
        Else
            GroupBox1.Enabled = False
            Panel1.Enabled = False
        End If
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        ' Closes without calling UpdateAll, so edits not yet saved are not written to the
        ' database.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Mono's ContainerControl.Validate does nothing, so the boxes are written as .NET's
    ''' Validate and EndEdit would (see Product.WriteBoundValues).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        ' Always returns True, so a caller cannot detect a failed validation through this result.
        Product.WriteBoundValues(Me)
        Return True
    End Function
End Class
