' Runs the whole import from the location typed in the text box once the Import button is clicked.
' ValidateDataBase is called for eleven table names, and the run starts only if every call returns
' True. The run is a fixed chain of import and clear steps. Before each step the status label is
' updated and DoEvents is called, so the form repaints and handles clicks. After that pump the
' shared vCancel flag is tested, and if it is set the form closes before the next step starts.
' vLanguage chooses Portuguese or English for the order, image and final messages.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Partial Public Class ImportData
    Inherits System.Windows.Forms.Form

    Private Sub ImportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportButton.Click
        Dim vImportFileLocation As String
        ' Trim makes a path of only spaces count as empty, so nothing happens and no message is
        ' shown.
        If Trim(ImportFileLocationtTextBox.Text) = "" Then

        Else
            vImportFileLocation = ImportFileLocationtTextBox.Text

            ' VB's And does not short-circuit, so all eleven ValidateDataBase calls run even after
            ' one returns False. Any False sends control to the invalid-site message below.
            If (ValidateDataBase(vImportFileLocation, "Category") = True) And (ValidateDataBase(vImportFileLocation, "CatExt") = True) And (ValidateDataBase(vImportFileLocation, "ExPages") = True) And (ValidateDataBase(vImportFileLocation, "General") = True) And (ValidateDataBase(vImportFileLocation, "Shopzilla") = True) And (ValidateDataBase(vImportFileLocation, "Links") = True) And (ValidateDataBase(vImportFileLocation, "Options") = True) And (ValidateDataBase(vImportFileLocation, "Orders") = True) And (ValidateDataBase(vImportFileLocation, "Products") = True) And (ValidateDataBase(vImportFileLocation, "Related") = True) And (ValidateDataBase(vImportFileLocation, "Shipping") = True) Then
                'Buttons
                ImportButton.Enabled = False
                ' Both buttons stay disabled during the run because the DoEvents calls below would
                ' otherwise let a second click start another import over this one.
                ButtonChange.Enabled = False
                'General Information
                UpdateLabel.Text = "Importing General Information..."
                ' No vCancel check follows this pump, so ImportGeneral always runs. A cancel set
                ' here is first acted on after the general import finishes.
                System.Windows.Forms.Application.DoEvents()

                ImportGeneral(vImportFileLocation)
                'Category Information
                UpdateLabel.Text = "Importing Categories..."
                System.Windows.Forms.Application.DoEvents()
                ' A set vCancel stops the chain at this boundary by closing the form. Steps that
                ' have already run are not undone here.
                If vCancel Then
                    Me.Close()
                    Exit Sub
                End If
                ImportCategory(vImportFileLocation)
                'Product Information
                UpdateLabel.Text = "Importing Products..."
                System.Windows.Forms.Application.DoEvents()
                If vCancel Then
                    Me.Close()
                    Exit Sub
                End If
                ImportProduct(vImportFileLocation)
                'Options
                UpdateLabel.Text = "Importing Options..."
                System.Windows.Forms.Application.DoEvents()
                If vCancel Then
                    Me.Close()
                    Exit Sub
                End If
                ImportOption(vImportFileLocation)
                'Extra Categories
                UpdateLabel.Text = "Importing Extra Categories..."
                System.Windows.Forms.Application.DoEvents()
                If vCancel Then
                    Me.Close()
                    Exit Sub
                End If
                ImportCatExt(vImportFileLocation)
                'Locations
                UpdateLabel.Text = "Importing Locations..."
                System.Windows.Forms.Application.DoEvents()
                If vCancel Then
                    Me.Close()
                    Exit Sub
                End If
                ' ClearLocationTable runs before ImportLocation, with a cancel check between them.
                ' A cancel at that point leaves the location table cleared but not refilled.
                ClearLocationTable()
                System.Windows.Forms.Application.DoEvents()
                If vCancel Then
                    Me.Close()
                    Exit Sub
                End If
                ImportLocation(vImportFileLocation)
                'Images
                UpdateLabel.Text = "Importing Images Control..."
                System.Windows.Forms.Application.DoEvents()
                If vCancel Then
                    Me.Close()
                    Exit Sub
                End If
                ImportImage(vImportFileLocation)
                'Related Products
                UpdateLabel.Text = "Importing Related Products..."
                System.Windows.Forms.Application.DoEvents()
                If vCancel Then
                    Me.Close()
                    Exit Sub
                End If
                ImportRelated(vImportFileLocation)
                'Extra Pages
                UpdateLabel.Text = "Importing Extra Pages..."
                System.Windows.Forms.Application.DoEvents()
                If vCancel Then
                    Me.Close()
                    Exit Sub
                End If
                ' The extra-pages table is cleared before ImportExPages in the same way. A cancel
                ' between the two leaves it empty.
                ClearExPagesTable()
                System.Windows.Forms.Application.DoEvents()
                If vCancel Then
                    Me.Close()
                    Exit Sub
                End If
                ImportExPages(vImportFileLocation)
                'Orders
                If vLanguage = "Portuguese" Then
                    UpdateLabel.Text = "Importando Pedidos..."
                Else
                    UpdateLabel.Text = "Importing Orders..."
                End If
                System.Windows.Forms.Application.DoEvents()
                If vCancel Then
                    Me.Close()
                    Exit Sub
                End If
                ImportOrder(vImportFileLocation)
                'Images
                If vLanguage = "Portuguese" Then
                    UpdateLabel.Text = "Importando Imagens..."
                Else
                    UpdateLabel.Text = "Importing Images..."
                End If
                System.Windows.Forms.Application.DoEvents()
                If vCancel Then
                    Me.Close()
                    Exit Sub
                End If
                ' This is the only import step called without the file location. The last vCancel
                ' check comes before it, so the final messages follow without another chance to
                ' cancel.
                ImportImagesFiles()
                'Final Text
                If vLanguage = "Portuguese" Then
                    UpdateLabel.Text = "O processo de importação foi concluída com sucesso!"
                    MsgBox("O processo de importação foi concluído com sucesso!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information)
                Else
                    UpdateLabel.Text = "The import process has finished succesfully!"
                    MsgBox("The import process has finished succesfully!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information)
                End If


                ' On success the form closes with the buttons still disabled; re-enabling happens
                ' only on the validation-failure path.
                Me.Close()
            Else
                If vLanguage = "Portuguese" Then
                    MsgBox("Por favor selecione um arquivo SCSv5 válido para a importação", MsgBoxStyle.OkOnly + MsgBoxStyle.MsgBoxHelp)
                Else
                    MsgBox("Please select a valid SCSv5 site to import", MsgBoxStyle.OkOnly + MsgBoxStyle.MsgBoxHelp)
                End If
                ' Re-enabling lets the user correct the location and try again, because no import
                ' step has run on this path.
                ImportButton.Enabled = True
                ButtonChange.Enabled = True
            End If
        End If
    End Sub


End Class
