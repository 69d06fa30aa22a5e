''' <summary>
''' Exports a chosen range of orders from the Orders table to a file in the chosen folder, either as
''' a comma-separated sheet or as a tab-separated IIF import file, and remembers the chosen format
''' and folder between uses. The load handler fills the dataset tables and restores the saved
''' settings. ExportButton_Click checks the range and folder, then calls ExportToCSV or ExportToQB.
''' Each export filters OrdersBindingSource to the range, walks it row by row with MoveNext, builds
''' the whole file in one string, writes it and closes the form. ExportToQB also parses each order's
''' Description text into item lines with InstrCount, and splits the billing name through
''' SeparateName, which hands back its results through the three name fields. Closing the form, by
''' Cancel or after a successful export, saves the settings that the load handler reads back.
''' </summary>
Public Class ExportOrder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filled by SeparateName and read by ExportToQB when it builds the CUST row. ExportToQB clears
    ''' all three before each order, so a blank billing name cannot carry over the name parts of the
    ''' previous order.
    ''' </summary>
    Private vFirstName As String = ""
    Private vMiddleInitial As String = ""
    Private vLastName As String = ""

    ''' <summary>
    ''' Commits pending edits and writes them to the database. Validate pushes the focused control's
    ''' value into its binding, EndEdit finishes the edit on the current Orders row, and UpdateAll
    ''' then sends every changed table in DemoStore6DataSet through its adapter. If the first two
    ''' steps were skipped, the last value typed could be left out of the save.
    ''' </summary>
    Private Sub OrdersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdersBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.OrdersBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

    End Sub

    ''' <summary>
    ''' Saves the export format and folder under the application title so ExportOrder_Load can
    ''' restore them. Both export paths end with Me.Close, so this also runs after every successful
    ''' export.
    ''' </summary>
    Private Sub ExportOrder_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' CStr of a Boolean gives True or False, which are the exact strings the load handler
        ' compares against.
        SaveSetting(My.Application.Info.Title, "Settings", "ToQB", CStr(ToQB.Checked))
        SaveSetting(My.Application.Info.Title, "Settings", "ExporLocationtTextBox", ExporLocationtTextBox.Text)
    End Sub


    Private Sub ExportOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the General table, which ExportToQB reads for the domain name, and the Orders
        ' table, which both exports filter.
        Me.GeneralTableAdapter.Fill(Me.DemoStore6DataSet.General)
        Me.OrdersTableAdapter.Fill(Me.DemoStore6DataSet.Orders)
        ' A setting that was never saved returns the empty default, so on first run neither branch
        ' sets a button and both keep the state they had.
        If GetSetting(My.Application.Info.Title, "Settings", "ToQB", "") = "True" Then
            ToQB.Checked = True
        ElseIf GetSetting(My.Application.Info.Title, "Settings", "ToQB", "") = "False" Then
            ToCSV.Checked = True
        End If
        ExporLocationtTextBox.Text = GetSetting(My.Application.Info.Title, "Settings", "ExporLocationtTextBox", "")
        ' Matches the invoice-number label and box to the restored format. They are enabled only
        ' for the IIF export, which is the one path that reads QB_InvoiceN_TextBox.
        If ToQB.Checked = True Then
            LabelQB.Enabled = True
            QB_InvoiceN_TextBox.Enabled = True
        Else
            LabelQB.Enabled = False
            QB_InvoiceN_TextBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Checks the inputs, puts the range in order, then runs the export for the selected format. A
    ''' blank start order or a blank folder stops here with a message in the current vLanguage, and
    ''' focus moves to the control the user must change.
    ''' </summary>
    Private Sub ExportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportButton.Click
        If Trim(FromOrderTextBox.Text) = "" Then
            If vLanguage = "Portuguese" Then
                MsgBox("Por favor, indique um número dos pedidos para exportar.")
            Else
                MsgBox("Please enter an order number to export.")
            End If
            FromOrderTextBox.Focus()
            Exit Sub
        End If
        If Trim(ExporLocationtTextBox.Text) = "" Then
            If vLanguage = "Portuguese" Then
                MsgBox("Por favor, selecione o local para o arquivo de exportação.")
            Else
                MsgBox("Please select the location for your export file.")
            End If
            ButtonChange.Focus()
            Exit Sub
        End If
        ' A reversed range raises the end to the start, so From 9 and To 4 export order 9 alone.
        ' An empty To counts as 0 through Val and is replaced the same way.
        If Val(FromOrderTextBox.Text) > Val(ToOrderTextBox.Text) Then
            ToOrderTextBox.Text = FromOrderTextBox.Text
        End If
        ' ToCSV and ToQB are tested one after the other, and each one that is checked runs its own
        ' export.
        If ToCSV.Checked = True Then
            ExportToCSV()
        End If
        If ToQB.Checked = True Then
            ExportToQB()
        End If
    End Sub

    ''' <summary>
    ''' Builds a comma-separated file with one header line and one line per order in the range,
    ''' sorted by order number, and writes it as CSV-first-To-last.CSV. Every value goes through the
    ''' same clean-up steps before the caret separators become commas. Any exception, such as a
    ''' folder that cannot be written, is shown in a message box and the form stays open.
    ''' </summary>
    Private Sub ExportToCSV()
        Dim Ax, VOrderNum, VOrderNum2 As String
        Try
            VOrderNum = ""
            VOrderNum2 = ""
            Ax = ""
            ' There are 32 column names here. The vLine concatenation below must list its values
            ' in this same order, or the columns will shift.
            Ax = "Order Number" & "," & "Date" & "," & "Email" & "," & "Name Billing" & "," & "Company Billing" & "," & "Address Billing" & "," & "City Billing" & "," & "State Billing" & "," & "Zip Billing" & "," & "Country Billing" & "," & "Phone Billing" & "," & "Name Shipping" & "," & "Company Shipping" & "," & "Address Shipping" & "," & "City Shipping" & "," & "State Shipping" & "," & "Zip Shipping" & "," & "Country Shipping" & "," & "Phone Shipping" & "," & "Description" & "," & "Type of Payment" & "," & "Name on Card" & "," & "Card Number" & "," & "Issuing Bank" & "," & "CVV2 Card Code" & "," & "Expiration Date" & "," & "SubTotal" & "," & "Amount" & "," & "Freight" & "," & "Method" & "," & "Tax" & "," & "Comment" & vbCrLf

            Dim LastRecord As Integer
            Dim Counter As Integer
            OrdersBindingSource.MoveFirst()
            ' Val turns the box text into numbers, and the strict comparisons are widened by one
            ' so both ends are included. From 5 and To 7 give > 4 And < 8, which keeps orders 5, 6
            ' and 7.
            OrdersBindingSource.Filter = "[Order Number] > " & Val(FromOrderTextBox.Text) - 1 & " And [Order Number] < " & Val(ToOrderTextBox.Text) + 1
            ' Sorted on the list itself: Mono's BindingSource cannot sort on a name holding a space.
            CType(OrdersBindingSource.List, DataView).Sort = "[Order Number]"
            ' The bar's Maximum is Count - 1 and is set only when rows exist, so an empty result
            ' never assigns -1.
            OverallProgressBar.Value = 0
            If OrdersBindingSource.Count > 0 Then
                OverallProgressBar.Maximum = OrdersBindingSource.Count - 1
            End If
            ' LastRecord is the index of the last filtered row. When Count is 0 it is -1, but the
            ' check below exits before the loop runs.
            LastRecord = OrdersBindingSource.Count - 1
            If OrdersBindingSource.Count = 0 Then
                If vLanguage = "Portuguese" Then
                    MsgBox("Nenhum Pedido Achado ")
                Else
                    MsgBox("No Order Found ")
                End If
                Exit Sub
            End If
            ' Each pass reads the row at Current and then moves on with MoveNext. The walk
            ' therefore depends on the position starting at the first row of the filtered, sorted
            ' list.
            For Counter = 0 To LastRecord
                ' Every field is reset to an empty string on each pass, so a DBNull column writes
                ' an empty CSV cell instead of the previous order's value.
                Dim VOrderNumber, VDate, Vemail As String
                VOrderNumber = "" : VDate = "" : Vemail = ""
                Dim VNameBilling, VCompanyBilling, VAddressBilling, VCityBilling As String
                VNameBilling = "" : VCompanyBilling = "" : VAddressBilling = "" : VCityBilling = ""
                Dim VStateBilling, VZipBilling, VCountryBilling, VPhoneBilling As String
                VStateBilling = "" : VZipBilling = "" : VCountryBilling = "" : VPhoneBilling = ""
                Dim VNameShipping, VCompanyShipping, VAddressShipping, VCityShipping As String
                VNameShipping = "" : VCompanyShipping = "" : VAddressShipping = "" : VCityShipping = ""
                Dim VStateShipping, VZipShipping, VCountryShipping, VPhoneShipping As String
                VStateShipping = "" : VZipShipping = "" : VCountryShipping = "" : VPhoneShipping = ""
                Dim vDescription, vTypeOfPayment, vNameOnCard, vCardNumber As String
                Dim vIssuingBank, vCVV2CardCode, vExpirationDate As String
                vDescription = "" : vTypeOfPayment = "" : vNameOnCard = "" : vCardNumber = ""
                vIssuingBank = "" : vCVV2CardCode = "" : vExpirationDate = ""
                Dim vOrderNumberSub, VAmount, VFreight, VMethod As String
                Dim VTax, VComment As String
                vOrderNumberSub = "" : VAmount = "" : VFreight = "" : VMethod = ""
                VTax = "" : VComment = ""
                ' A column is copied only when it is not DBNull; otherwise its variable keeps the
                ' empty string. Columns that are not strings, such as the date and the amounts,
                ' become text through VB's default conversion.
                If IsDBNull(OrdersBindingSource.Current("Order Number")) = False Then
                    VOrderNumber = OrdersBindingSource.Current("Order Number")
                End If
                If IsDBNull(OrdersBindingSource.Current("Date")) = False Then
                    VDate = OrdersBindingSource.Current("Date")
                End If
                If IsDBNull(OrdersBindingSource.Current("Email")) = False Then
                    Vemail = OrdersBindingSource.Current("Email")
                End If
                If IsDBNull(OrdersBindingSource.Current("Name Billing")) = False Then
                    VNameBilling = OrdersBindingSource.Current("Name Billing")
                End If
                If IsDBNull(OrdersBindingSource.Current("Company Billing")) = False Then
                    VCompanyBilling = OrdersBindingSource.Current("Company Billing")
                End If
                If IsDBNull(OrdersBindingSource.Current("Address Billing")) = False Then
                    VAddressBilling = OrdersBindingSource.Current("Address Billing")
                End If
                If IsDBNull(OrdersBindingSource.Current("City Billing")) = False Then
                    VCityBilling = OrdersBindingSource.Current("City Billing")
                End If
                If IsDBNull(OrdersBindingSource.Current("State Billing")) = False Then
                    VStateBilling = OrdersBindingSource.Current("State Billing")
                End If
                If IsDBNull(OrdersBindingSource.Current("Zip Billing")) = False Then
                    VZipBilling = OrdersBindingSource.Current("Zip Billing")
                End If
                If IsDBNull(OrdersBindingSource.Current("Country Billing")) = False Then
                    VCountryBilling = OrdersBindingSource.Current("Country Billing")
                End If
                If IsDBNull(OrdersBindingSource.Current("Phone Billing")) = False Then
                    VPhoneBilling = OrdersBindingSource.Current("Phone Billing")
                End If
                If IsDBNull(OrdersBindingSource.Current("Name Shipping")) = False Then
                    VNameShipping = OrdersBindingSource.Current("Name Shipping")
                End If
                If IsDBNull(OrdersBindingSource.Current("Company Shipping")) = False Then
                    VCompanyShipping = OrdersBindingSource.Current("Company Shipping")
                End If
                If IsDBNull(OrdersBindingSource.Current("Address Shipping")) = False Then
                    VAddressShipping = OrdersBindingSource.Current("Address Shipping")
                End If
                If IsDBNull(OrdersBindingSource.Current("City Shipping")) = False Then
                    VCityShipping = OrdersBindingSource.Current("City Shipping")
                End If
                If IsDBNull(OrdersBindingSource.Current("State Shipping")) = False Then
                    VStateShipping = OrdersBindingSource.Current("State Shipping")
                End If
                If IsDBNull(OrdersBindingSource.Current("Zip Shipping")) = False Then
                    VZipShipping = OrdersBindingSource.Current("Zip Shipping")
                End If
                If IsDBNull(OrdersBindingSource.Current("Country Shipping")) = False Then
                    VCountryShipping = OrdersBindingSource.Current("Country Shipping")
                End If
                If IsDBNull(OrdersBindingSource.Current("Phone Shipping")) = False Then
                    VPhoneShipping = OrdersBindingSource.Current("Phone Shipping")
                End If

                If IsDBNull(OrdersBindingSource.Current("Description")) = False Then
                    vDescription = OrdersBindingSource.Current("Description")
                End If
                If IsDBNull(OrdersBindingSource.Current("Type of Payment")) = False Then
                    vTypeOfPayment = OrdersBindingSource.Current("Type of Payment")
                End If
                If IsDBNull(OrdersBindingSource.Current("Name on Card")) = False Then
                    vNameOnCard = OrdersBindingSource.Current("Name on Card")
                End If
                If IsDBNull(OrdersBindingSource.Current("Card Number")) = False Then
                    vCardNumber = OrdersBindingSource.Current("Card Number")
                End If
                If IsDBNull(OrdersBindingSource.Current("Issuing Bank")) = False Then
                    vIssuingBank = OrdersBindingSource.Current("Issuing Bank")
                End If
                If IsDBNull(OrdersBindingSource.Current("CVV2 Card Code")) = False Then
                    vCVV2CardCode = OrdersBindingSource.Current("CVV2 Card Code")
                End If
                If IsDBNull(OrdersBindingSource.Current("Expiration Date")) = False Then
                    vExpirationDate = OrdersBindingSource.Current("Expiration Date")
                End If

                ' The SubTotal column is held in vOrderNumberSub and ends up in the 27th field,
                ' under the SubTotal header.
                If IsDBNull(OrdersBindingSource.Current("SubTotal")) = False Then
                    vOrderNumberSub = OrdersBindingSource.Current("SubTotal")
                End If
                If IsDBNull(OrdersBindingSource.Current("Amount")) = False Then
                    VAmount = OrdersBindingSource.Current("Amount")
                End If
                If IsDBNull(OrdersBindingSource.Current("Freight")) = False Then
                    VFreight = OrdersBindingSource.Current("Freight")
                End If
                If IsDBNull(OrdersBindingSource.Current("Method")) = False Then
                    VMethod = OrdersBindingSource.Current("Method")
                End If
                If IsDBNull(OrdersBindingSource.Current("Tax")) = False Then
                    VTax = OrdersBindingSource.Current("Tax")
                End If
                If IsDBNull(OrdersBindingSource.Current("Comment")) = False Then
                    VComment = OrdersBindingSource.Current("Comment")
                End If
                Dim vLine As String
                ' Fields are joined with a caret first, so that commas inside the data can be
                ' removed before the real separators exist.
                vLine = VOrderNumber & "^" & VDate & "^" & Vemail & "^" & VNameBilling & "^" & VCompanyBilling & "^" & VAddressBilling & "^" & VCityBilling & "^" & VStateBilling & "^" & VZipBilling & "^" & VCountryBilling & "^" & VPhoneBilling & "^" & VNameShipping & "^" & VCompanyShipping & "^" & VAddressShipping & "^" & VCityShipping & "^" & VStateShipping & "^" & VZipShipping & "^" & VCountryShipping & "^" & VPhoneShipping & "^" & vDescription & "^" & vTypeOfPayment & "^" & vNameOnCard & "^" & vCardNumber & "^" & vIssuingBank & "^" & vCVV2CardCode & "^" & vExpirationDate & "^" & vOrderNumberSub & "^" & VAmount & "^" & VFreight & "^" & VMethod & "^" & VTax & "^" & VComment
                ' Line breaks and commas become spaces and double quotes are dropped. This keeps
                ' each order on one line with exactly 32 cells. Only then do the carets become
                ' commas, so a street value of 12 Main St, Apt 3 is written as 12 Main St  Apt 3.
                vLine = Replace(vLine, vbCrLf, " ")
                vLine = Replace(vLine, ",", " ")
                vLine = Replace(vLine, """", "")
                vLine = Replace(vLine, "^", ",")
                Ax = Ax & vLine & vbCrLf
                ' The first row's number is kept for the file name, and each later row overwrites
                ' the suffix. Because the rows are sorted, a range of 5 to 7 gives CSV-5-To-7.CSV,
                ' and a single order gives CSV-5.CSV.
                If Counter = 0 Then
                    VOrderNum = VOrderNumber
                Else
                    VOrderNum2 = "-To-" & VOrderNumber
                End If
                OrdersBindingSource.MoveNext()
                ' On the last pass Counter + 1 is larger than Maximum. With three rows, Maximum is
                ' 2, the bar takes the values 1 and 2, and the guard skips 3, which the progress
                ' bar would refuse.
                If Counter + 1 <= OverallProgressBar.Maximum Then
                    OverallProgressBar.Value = Counter + 1
                End If
                ' DoEvents lets the progress bar repaint while the loop keeps the UI thread busy.
                Application.DoEvents()
            Next
            ' The text is shown in RichTextBox1 and then written from that control. WriteAllText
            ' replaces any file of the same name already in the folder.
            RichTextBox1.Text = Ax
            IO.File.WriteAllText(ExporLocationtTextBox.Text & "\CSV-" & VOrderNum & VOrderNum2 & ".CSV", RichTextBox1.Text)
            If vLanguage = "Portuguese" Then
                MsgBox("Arquivo criado com sucesso." & vbCrLf & vbCrLf & ExporLocationtTextBox.Text & "\CSV-" & VOrderNum & VOrderNum2 & ".CSV")
            Else
                MsgBox("File Created Succesfully." & vbCrLf & vbCrLf & ExporLocationtTextBox.Text & "\CSV-" & VOrderNum & VOrderNum2 & ".CSV")
            End If
            ' Closing runs ExportOrder_FormClosing, which saves the format and folder.
            Me.Close()
        Catch ex As Exception
            ' Reports any failure from the filter, the reads or the file write without closing the
            ' form.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a tab-separated IIF file. It starts with header rows for transactions, split lines,
    ''' end markers and customers. Then, for each order, it writes a TRNS invoice row, one SPL row
    ''' per item parsed from Description, an ENDTRNS row and a CUST row. Invoice numbers start at
    ''' QB_InvoiceN_TextBox and rise by one per order. The file is written as QB-first-To-last.IIF
    ''' in the chosen folder. Exceptions are shown in a message box and the form stays open.
    ''' </summary>
    Private Sub ExportToQB()
        Try
            ' The starting invoice number is required only for this format, so it is checked here
            ' rather than in ExportButton_Click.
            If Trim(QB_InvoiceN_TextBox.Text) = "" Then
                If vLanguage = "Portuguese" Then
                    MsgBox("Por favor insira o próximo número da factura do Quick Books.")
                Else
                    MsgBox("Please enter the next Quick Books invoice number.")
                End If
                QB_InvoiceN_TextBox.Focus()
                Exit Sub
            End If
            Dim VInvoiceNumber1, VInvoiceNumber2 As Long
            ' The digits-only KeyPress filter on the box lets the text convert to Long. A value
            ' too large for Long throws, and the Catch below reports it.
            VInvoiceNumber1 = QB_InvoiceN_TextBox.Text
            Dim VOrderNum, VOrderNum2 As String
            VOrderNum = ""
            VOrderNum2 = ""
            Dim Ax As String
            Ax = ""
            ' The header rows begin with ! and fix the column order, and every data row below must
            ' supply its values in that order. The !SPL row has QNTY, PRICE, INVITEM and TAXABLE
            ' in the positions after MEMO.
            Ax = Ax & "!TRNS" & vbTab & "TRNSID" & vbTab & "TRNSTYPE" & vbTab & "DATE" & vbTab & "ACCNT" & vbTab & "NAME" & vbTab & "AMOUNT" & vbTab & "DOCNUM" & vbTab & "MEMO" & vbTab & "ADDR1" & vbTab & "ADDR2" & vbTab & "ADDR3" & vbTab & "ADDR4" & vbTab & "ADDR5" & vbTab & "DUEDATE" & vbTab & "TERMS" & vbTab & "INVMEMO" & vbTab & "SHIPDATE" & vbTab & "TOPRINT" & vbTab & "REP" & vbTab & "SHIPVIA" & vbTab & "SADDR1" & vbTab & "SADDR2" & vbTab & "SADDR3" & vbTab & "SADDR4" & vbTab & "SADDR5" & vbTab & "NAMEISTAXABLE" & vbCrLf
            Ax = Ax & "!SPL" & vbTab & "SPLID" & vbTab & "TRNSTYPE" & vbTab & "DATE" & vbTab & "ACCNT" & vbTab & "NAME" & vbTab & "AMOUNT" & vbTab & "DOCNUM" & vbTab & "MEMO" & vbTab & "QNTY" & vbTab & "PRICE" & vbTab & "INVITEM" & vbTab & "TAXABLE" & vbTab & "EXTRA" & vbCrLf
            Ax = Ax & "!ENDTRNS" & vbCrLf
            Ax = Ax & "!CUST" & vbTab & "NAME" & vbTab & "REFNUM" & vbTab & "TIMESTAMP" & vbTab & "BADDR1" & vbTab & "BADDR2" & vbTab & "BADDR3" & vbTab & "BADDR4" & vbTab & "BADDR5" & vbTab & "SADDR1" & vbTab & "SADDR2" & vbTab & "SADDR3" & vbTab & "SADDR4" & vbTab & "SADDR5" & vbTab & "PHONE1" & vbTab & "PHONE2" & vbTab & "FAXNUM" & vbTab & "EMAIL" & vbTab & "NOTE" & vbTab & "CONT1" & vbTab & "CONT2" & vbTab & "CTYPE" & vbTab & "TERMS" & vbTab & "TAXABLE" & vbTab & "LIMIT" & vbTab & "RESALENUM" & vbTab & "REP" & vbTab & "TAXITEM" & vbTab & "NOTEPAD" & vbTab & "SALUTATION" & vbTab & "COMPANYNAME" & vbTab & "FIRSTNAME" & vbTab & "MIDINIT" & vbTab & "LASTNAME" & vbTab & "CUSTFLD1" & vbTab & "CUSTFLD2" & vbTab & "CUSTFLD3" & vbTab & "CUSTFLD4" & vbTab & "CUSTFLD5" & vbTab & "CUSTFLD6" & vbTab & "CUSTFLD7" & vbTab & "CUSTFLD8" & vbTab & "CUSTFLD9" & vbTab & "CUSTFLD10" & vbTab & "CUSTFLD11" & vbTab & "CUSTFLD12" & vbTab & "CUSTFLD13" & vbCrLf

            Dim LastRecord As Integer
            Dim Counter As Integer
            OrdersBindingSource.MoveFirst()
            ' The box text goes into the filter as typed, and both ends are inclusive, so From 5
            ' and To 7 keep orders 5 through 7.
            OrdersBindingSource.Filter = "[Order Number] >= " & FromOrderTextBox.Text & " And [Order Number] <= " & ToOrderTextBox.Text
            OverallProgressBar.Value = 0
            If OrdersBindingSource.Count > 0 Then
                OverallProgressBar.Maximum = OrdersBindingSource.Count - 1
            End If
            LastRecord = OrdersBindingSource.Count - 1
            If OrdersBindingSource.Count = 0 Then
                If vLanguage = "Portuguese" Then
                    MsgBox("Nenhum Pedido Achado ")
                Else
                    MsgBox("No Order Found ")
                End If
                Exit Sub
            End If
            For Counter = 0 To LastRecord
                ' All per-order values are reset at the top of each pass, so DBNull columns export
                ' as empty text.
                Dim Vdomain_name, VOrderNum3, VDate, Vemail As String
                Vdomain_name = "" : VOrderNum3 = "" : VDate = "" : Vemail = ""
                Dim VNameBilling, VCompanyBilling, VAddressBilling, VCityBilling As String
                VNameBilling = "" : VCompanyBilling = "" : VAddressBilling = "" : VCityBilling = ""
                Dim VStateBilling, VZipBilling, VCountryBilling, VPhoneBilling As String
                VStateBilling = "" : VZipBilling = "" : VCountryBilling = "" : VPhoneBilling = ""
                Dim VNameShipping, VCompanyShipping, VAddressShipping, VCityShipping As String
                VNameShipping = "" : VCompanyShipping = "" : VAddressShipping = "" : VCityShipping = ""
                Dim VStateShipping, VZipShipping, VCountryShipping, VPhoneShipping As String
                VStateShipping = "" : VZipShipping = "" : VCountryShipping = "" : VPhoneShipping = ""
                Dim vDescription, vTypeOfPayment, vNameOnCard, vCardNumber As String
                Dim vIssuingBank, vCVV2CardCode, vExpirationDate As String
                vDescription = "" : vTypeOfPayment = "" : vNameOnCard = "" : vCardNumber = ""
                vIssuingBank = "" : vCVV2CardCode = "" : vExpirationDate = ""
                Dim vOrderNumberSub, VAmount, VFreight, VMethod As String
                Dim VTax, VComment As String
                vOrderNumberSub = "" : VAmount = "" : VFreight = "" : VMethod = ""
                VTax = "" : VComment = ""

                ' Reads DomainName from the current General row and makes sure it ends in a slash,
                ' so shop becomes shop/ while shop/ stays as it is. The result fills the REP
                ' column of both the TRNS and the CUST row.
                If IsDBNull(GeneralBindingSource.Current("DomainName")) = False Then
                    Vdomain_name = GeneralBindingSource.Current("DomainName")
                End If
                If Mid(Vdomain_name, Len(Vdomain_name), 1) <> "/" Then
                    Vdomain_name = Vdomain_name & "/"
                End If
                If IsDBNull(OrdersBindingSource.Current("Order Number")) = False Then
                    VOrderNum3 = OrdersBindingSource.Current("Order Number")
                End If
                If IsDBNull(OrdersBindingSource.Current("Date")) = False Then
                    VDate = OrdersBindingSource.Current("Date")
                End If
                If IsDBNull(OrdersBindingSource.Current("Email")) = False Then
                    Vemail = OrdersBindingSource.Current("Email")
                End If
                If IsDBNull(OrdersBindingSource.Current("Name Billing")) = False Then
                    VNameBilling = OrdersBindingSource.Current("Name Billing")
                End If
                If IsDBNull(OrdersBindingSource.Current("Company Billing")) = False Then
                    VCompanyBilling = OrdersBindingSource.Current("Company Billing")
                End If
                If IsDBNull(OrdersBindingSource.Current("Address Billing")) = False Then
                    VAddressBilling = OrdersBindingSource.Current("Address Billing")
                End If
                If IsDBNull(OrdersBindingSource.Current("City Billing")) = False Then
                    VCityBilling = OrdersBindingSource.Current("City Billing")
                End If
                If IsDBNull(OrdersBindingSource.Current("State Billing")) = False Then
                    VStateBilling = OrdersBindingSource.Current("State Billing")
                End If
                If IsDBNull(OrdersBindingSource.Current("Zip Billing")) = False Then
                    VZipBilling = OrdersBindingSource.Current("Zip Billing")
                End If
                If IsDBNull(OrdersBindingSource.Current("Country Billing")) = False Then
                    VCountryBilling = OrdersBindingSource.Current("Country Billing")
                End If
                If IsDBNull(OrdersBindingSource.Current("Phone Billing")) = False Then
                    VPhoneBilling = OrdersBindingSource.Current("Phone Billing")
                End If
                If IsDBNull(OrdersBindingSource.Current("Name Shipping")) = False Then
                    VNameShipping = OrdersBindingSource.Current("Name Shipping")
                End If
                If IsDBNull(OrdersBindingSource.Current("Company Shipping")) = False Then
                    VCompanyShipping = OrdersBindingSource.Current("Company Shipping")
                End If
                If IsDBNull(OrdersBindingSource.Current("Address Shipping")) = False Then
                    VAddressShipping = OrdersBindingSource.Current("Address Shipping")
                End If
                If IsDBNull(OrdersBindingSource.Current("City Shipping")) = False Then
                    VCityShipping = OrdersBindingSource.Current("City Shipping")
                End If
                If IsDBNull(OrdersBindingSource.Current("State Shipping")) = False Then
                    VStateShipping = OrdersBindingSource.Current("State Shipping")
                End If
                If IsDBNull(OrdersBindingSource.Current("Zip Shipping")) = False Then
                    VZipShipping = OrdersBindingSource.Current("Zip Shipping")
                End If
                If IsDBNull(OrdersBindingSource.Current("Country Shipping")) = False Then
                    VCountryShipping = OrdersBindingSource.Current("Country Shipping")
                End If
                If IsDBNull(OrdersBindingSource.Current("Phone Shipping")) = False Then
                    VPhoneShipping = OrdersBindingSource.Current("Phone Shipping")
                End If

                If IsDBNull(OrdersBindingSource.Current("Description")) = False Then
                    vDescription = OrdersBindingSource.Current("Description")
                End If
                If IsDBNull(OrdersBindingSource.Current("Type of Payment")) = False Then
                    vTypeOfPayment = OrdersBindingSource.Current("Type of Payment")
                End If
                If IsDBNull(OrdersBindingSource.Current("Name on Card")) = False Then
                    vNameOnCard = OrdersBindingSource.Current("Name on Card")
                End If
                If IsDBNull(OrdersBindingSource.Current("Card Number")) = False Then
                    vCardNumber = OrdersBindingSource.Current("Card Number")
                End If
                If IsDBNull(OrdersBindingSource.Current("Issuing Bank")) = False Then
                    vIssuingBank = OrdersBindingSource.Current("Issuing Bank")
                End If
                If IsDBNull(OrdersBindingSource.Current("CVV2 Card Code")) = False Then
                    vCVV2CardCode = OrdersBindingSource.Current("CVV2 Card Code")
                End If
                If IsDBNull(OrdersBindingSource.Current("Expiration Date")) = False Then
                    vExpirationDate = OrdersBindingSource.Current("Expiration Date")
                End If

                If IsDBNull(OrdersBindingSource.Current("SubTotal")) = False Then
                    vOrderNumberSub = OrdersBindingSource.Current("SubTotal")
                End If
                If IsDBNull(OrdersBindingSource.Current("Amount")) = False Then
                    VAmount = OrdersBindingSource.Current("Amount")
                End If
                If IsDBNull(OrdersBindingSource.Current("Freight")) = False Then
                    VFreight = OrdersBindingSource.Current("Freight")
                End If
                If IsDBNull(OrdersBindingSource.Current("Method")) = False Then
                    VMethod = OrdersBindingSource.Current("Method")
                End If
                If IsDBNull(OrdersBindingSource.Current("Tax")) = False Then
                    VTax = OrdersBindingSource.Current("Tax")
                End If
                If IsDBNull(OrdersBindingSource.Current("Comment")) = False Then
                    VComment = OrdersBindingSource.Current("Comment")
                End If
                Dim vTRNSID, vTRNSTYPE, vTRNSDATE As String
                Dim vACCNT, vNAME As String
                Dim vDOCNUM, vMEMO, vADDR1 As String
                Dim vADDR2, vADDR3, vADDR4, vADDR5 As String
                Dim vDUEDATE, vTERMS, vINVMEMO As String
                Dim vSHIPDATE, vTOPRINT, vREP, vSHIPVIA As String
                Dim vSADDR1, vSADDR2, vSADDR3, vSADDR4, vSADDR5 As String
                Dim vNAMEISTAXABLE As String
                vTRNSID = "" : vTRNSTYPE = "" : vTRNSDATE = ""
                vACCNT = "" : vNAME = "" : vAMOUNT = ""
                vDOCNUM = "" : vMEMO = "" : vADDR1 = ""
                vADDR2 = "" : vADDR3 = "" : vADDR4 = "" : vADDR5 = ""
                vDUEDATE = "" : vTERMS = "" : vINVMEMO = ""
                vSHIPDATE = "" : vTOPRINT = "" : vREP = "" : vSHIPVIA = ""
                vSADDR1 = "" : vSADDR2 = "" : vSADDR3 = "" : vSADDR4 = "" : vSADDR5 = ""
                vNAMEISTAXABLE = ""

                vTRNSID = CStr(VInvoiceNumber1)
                vTRNSTYPE = "INVOICE"
                vTRNSDATE = VDate
                vACCNT = "Accounts Receivable"
                ' The customer name on the invoice is the billing company, or the billing person's
                ' name when the company is empty.
                vNAME = VCompanyBilling
                If vNAME = "" Then
                    vNAME = VNameBilling
                End If
                ' The order total is not known until every item has been parsed, so a placeholder
                ' is written now and replaced once the SPL rows are done.
                vAMOUNT = "[oAmount]"
                vDOCNUM = CStr(VInvoiceNumber1)
                vMEMO = ""
                ' The billing address lines are the person, the street, then city, state and zip
                ' combined in the form City, ST 12345, then the country. The shipping lines below
                ' follow the same pattern.
                vADDR1 = VNameBilling
                vADDR2 = VAddressBilling
                vADDR3 = VCityBilling & ", " & VStateBilling & " " & VZipBilling
                vADDR4 = VCountryBilling
                vADDR5 = ""
                vDUEDATE = VDate
                ' Payment type fills TERMS, the order comment fills INVMEMO and the shipping
                ' method fills SHIPVIA. TOPRINT is Y and NAMEISTAXABLE is N for every invoice.
                vTERMS = vTypeOfPayment
                vINVMEMO = VComment
                vSHIPDATE = ""
                vTOPRINT = "Y"
                vREP = Vdomain_name
                vSHIPVIA = VMethod
                vSADDR1 = VNameShipping
                vSADDR2 = VAddressShipping
                vSADDR3 = VCityShipping & ", " & VStateShipping & " " & VZipShipping
                vSADDR4 = VCountryShipping
                vSADDR5 = ""
                vNAMEISTAXABLE = "N"

                ' This row still carries the [oAmount] placeholder in its AMOUNT column.
                Ax = Ax & "TRNS" & vbTab & vTRNSID & vbTab & vTRNSTYPE & vbTab & vTRNSDATE & vbTab & vACCNT & vbTab & vNAME & vbTab & vAMOUNT & vbTab & vDOCNUM & vbTab & vMEMO & vbTab & vADDR1 & vbTab & vADDR2 & vbTab & vADDR3 & vbTab & vADDR4 & vbTab & vADDR5 & vbTab & vDUEDATE & vbTab & vTERMS & vbTab & vINVMEMO & vbTab & vSHIPDATE & vbTab & vTOPRINT & vbTab & vREP & vbTab & vSHIPVIA & vbTab & vSADDR1 & vbTab & vSADDR2 & vbTab & vSADDR3 & vbTab & vSADDR4 & vbTab & vSADDR5 & vbTab & vNAMEISTAXABLE & vbCrLf

                Dim vInstrCount As Long ' Holds amount of times Item: is contained in description
                Dim vInstrLocPointer As Long ' Holds starting position
                Dim VItems As String ' Holds description string
                Dim vQty As Long ' quantity amount
                Dim vitem1 As String ' will hold each item data for each cycle
                Dim vprice As String ' price amount
                Dim vPosition1 As Long ' holds start position
                Dim vPosition2 As Long 'holds end position
                Dim vOrderTotal As Double
                vOrderTotal = 0
                ' InstrCount gives the number of items. The parser below expects Description in
                ' the form Item:1 - Qty:2, (A1) Blue Widget, Price:$10.00 followed by Item:2 -
                ' Qty:1, Gadget, Price:$5.00, numbered from 1 upward.
                vInstrCount = InstrCount(vDescription, "Item:")
                Dim vInstrCountStr As String
                vInstrCountStr = ""
                ' This working copy is cut down after each item, so that every pass starts at its
                ' own item.
                vInstrCountStr = vDescription ' Populates vInstrCountStr with the description field data (string)
                Dim vInstrCountCounter As Long
                ' The loop runs once per Item: marker. A Description with no marker produces no
                ' SPL rows and a total of 0.
                For vInstrCountCounter = 0 To vInstrCount - 1
                    vQty = 0
                    vitem1 = ""
                    VItems = ""
                    vprice = ""
                    ' The & operator binds more loosely than +, so counter 0 searches for Item:1 -
                    ' Qty:. In the example that marker starts at 1 and is 13 characters long,
                    ' giving position 14. The first comma is at 15, so the quantity is the single
                    ' character 2.
                    vPosition1 = InStr(1, vInstrCountStr, "Item:" & vInstrCountCounter + 1 & " - Qty:") + Len("Item:" & vInstrCountCounter + 1 & " - Qty:") ' Gets the end position of Item:x - Qty:
                    vPosition2 = InStr(1, vInstrCountStr, ",") ' Gets the start position of ,
                    ' This depends on the working string starting at the current item, so that the
                    ' first comma found is the one right after this item's quantity.
                    vQty = Trim(Mid(vInstrCountStr, vPosition1, vPosition2 - vPosition1))
                    ' A ( right after the quantity marks an item code. In the example the
                    ' parentheses sit at 17 and 20, so vitem1 becomes A1.
                    If InStr(1, vInstrCountStr, "- Qty:" & vQty & ", (") > 1 Then
                        vPosition1 = InStr(1, vInstrCountStr, "(") + 1
                        vPosition2 = InStr(1, vInstrCountStr, ")")
                        vitem1 = Trim(Mid(vInstrCountStr, vPosition1, vPosition2 - vPosition1))
                    End If
                    ' The item text starts after the ) when there is a code, and otherwise after
                    ' the quantity. For Item:2 - Qty:1, Gadget, the dash is at 8 and Len of a Long
                    ' is its 8-byte size, so 8 + 1 + 8 = 17, which is the G.
                    If InStr(1, vInstrCountStr, "- Qty:" & vQty & ", (") > 1 Then
                        vPosition1 = InStr(1, vInstrCountStr, ")") + 1
                    Else
                        vPosition1 = InStr(1, vInstrCountStr, "- Qty:" & vQty & ", ") + 1 + Len(vQty)
                    End If
                    ' Subtracting 2 drops the comma and space before Price:$. In the example the
                    ' text from 21 up to 35 trims to Blue Widget.
                    vPosition2 = InStr(1, vInstrCountStr, "Price:$")
                    VItems = Trim(Mid(vInstrCountStr, vPosition1, vPosition2 - vPosition1 - 2))
                    ' Removes the comma after a closing parenthesis and turns single and double
                    ' quotes into spaces in the memo text.
                    VItems = Replace(VItems, "),", ")")
                    VItems = Replace(VItems, "'", " ")
                    VItems = Replace(VItems, """", " ")
                    ' For every item except the last, the price runs from just after Price:$ (7
                    ' characters) up to the next item's marker, with line breaks removed. The
                    ' working string is then cut to begin at that marker, which the next pass
                    ' relies on. For the last item, the price is everything after Price:$.
                    If vInstrCountCounter < vInstrCount - 1 Then
                        vPosition1 = InStr(1, vInstrCountStr, "Price:$") + 7
                        vPosition2 = InStr(1, vInstrCountStr, "Item:" & vInstrCountCounter + 2 & " - Qty:")
                        vprice = Trim(Replace(Mid(vInstrCountStr, vPosition1, vPosition2 - vPosition1), vbCrLf, ""))
                        vInstrLocPointer = InStr(1, vInstrCountStr, "Item:" & vInstrCountCounter + 2 & " - Qty:")
                        vInstrCountStr = Trim(Mid(vInstrCountStr, vInstrLocPointer))
                    Else
                        vPosition1 = InStr(1, vInstrCountStr, "Price:$") + 7
                        vPosition2 = InStr(1, vInstrCountStr, vbCrLf & vbCrLf) - 3
                        vprice = Trim(Mid(vInstrCountStr, vPosition1))
                    End If

                    vTRNSID = CStr(VInvoiceNumber1)
                    vTRNSTYPE = "INVOICE"
                    vTRNSDATE = VDate
                    vACCNT = "Sales"
                    vNAME = ""
                    ' The line amount is negative: price times quantity. Commas are removed first,
                    ' so 1,250.00 counts as 1250 instead of Val stopping at the comma. For the
                    ' example, 10.00 times 2 gives -20.
                    vAMOUNT = "-" & Val(Replace(vprice, ",", "")) * Val(vQty)
                    vDOCNUM = ""
                    vMEMO = VItems
                    ' These variables fill the SPL columns after MEMO, which the !SPL header names
                    ' QNTY, PRICE, INVITEM and TAXABLE. They receive the quantity as -2, the price
                    ' text, the code from the parentheses and N.
                    vADDR1 = "-" & vQty
                    vADDR2 = vprice
                    vADDR3 = vitem1
                    vADDR4 = "N"
                    vADDR5 = ""

                    Ax = Ax & "SPL" & vbTab & vTRNSID & vbTab & vTRNSTYPE & vbTab & vTRNSDATE & vbTab & vACCNT & vbTab & vNAME & vbTab & vAMOUNT & vbTab & vDOCNUM & vbTab & vMEMO & vbTab & vADDR1 & vbTab & vADDR2 & vbTab & vADDR3 & vbTab & vADDR4 & vbTab & vADDR5 & vbCrLf
                    ' Adds up the positive line amounts for the TRNS placeholder. In the example,
                    ' 20 plus 5 gives 25.
                    vOrderTotal = vOrderTotal + (Val(Replace(vprice, ",", "")) * Val(vQty))
                Next
                ' Cleared for each order, so an order with a blank billing name gets empty name
                ' parts in its CUST row.
                vFirstName = ""
                vMiddleInitial = ""
                vLastName = ""
                If Trim(VNameBilling) <> "" Then
                    SeparateName(VNameBilling)
                End If


                Dim cNAME, cREFNUM, cTIMESTAMP As String
                Dim cBADDR1, cBADDR2, cBADDR3, cBADDR4, cBADDR5 As String
                Dim cSADDR1, cSADDR2, cSADDR3, cSADDR4, cSADDR5 As String
                Dim cPHONE1, cPHONE2, cFAXNUM As String
                Dim cEMAIL, cNOTE, cCONT1, cCONT2, cCTYPE As String
                Dim cTERMS, cTAXABLE, cLIMIT, cRESALENUM, cREP As String
                Dim cTAXITEM, cNOTEPAD, cSALUTATION, cCOMPANYNAME, cFIRSTNAME As String
                Dim cMIDINIT, cLASTNAME, cCUSTFLD1, cCUSTFLD2, cCUSTFLD3 As String
                Dim cCUSTFLD4, cCUSTFLD5, cCUSTFLD6, cCUSTFLD7, cCUSTFLD8 As String
                Dim cCUSTFLD9, cCUSTFLD10, cCUSTFLD11, cCUSTFLD12, cCUSTFLD13 As String
                cNAME = "" : cREFNUM = "" : cTIMESTAMP = ""
                cBADDR1 = "" : cBADDR2 = "" : cBADDR3 = "" : cBADDR4 = "" : cBADDR5 = ""
                cSADDR1 = "" : cSADDR2 = "" : cSADDR3 = "" : cSADDR4 = "" : cSADDR5 = ""
                cPHONE1 = "" : cPHONE2 = "" : cFAXNUM = ""
                cEMAIL = "" : cNOTE = "" : cCONT1 = "" : cCONT2 = "" : cCTYPE = ""
                cTERMS = "" : cTAXABLE = "" : cLIMIT = "" : cRESALENUM = "" : cREP = ""
                cTAXITEM = "" : cNOTEPAD = "" : cSALUTATION = "" : cCOMPANYNAME = "" : cFIRSTNAME = ""
                cMIDINIT = "" : cLASTNAME = "" : cCUSTFLD1 = "" : cCUSTFLD2 = "" : cCUSTFLD3 = ""
                cCUSTFLD4 = "" : cCUSTFLD5 = "" : cCUSTFLD6 = "" : cCUSTFLD7 = "" : cCUSTFLD8 = ""
                cCUSTFLD9 = "" : cCUSTFLD10 = "" : cCUSTFLD11 = "" : cCUSTFLD12 = "" : cCUSTFLD13 = ""
                ' The CUST row repeats the billing and shipping data. Each first address line uses
                ' the company, or the person when the company is empty. The billing phone goes to
                ' PHONE1 and the shipping phone to PHONE2, and the name parts come from
                ' SeparateName.
                cNAME = VCompanyBilling
                If cNAME = "" Then
                    cNAME = VNameBilling
                End If
                cREFNUM = "cREFNUM"
                cTIMESTAMP = "cTIMESTAMP"
                cBADDR1 = VCompanyBilling
                If cBADDR1 = "" Then
                    cBADDR1 = VNameBilling
                End If
                cBADDR2 = VAddressBilling
                cBADDR3 = VCityBilling & ", " & VStateBilling & " " & VZipBilling
                cBADDR4 = VCountryBilling
                cBADDR5 = ""
                cSADDR1 = VCompanyShipping
                If cSADDR1 = "" Then
                    cSADDR1 = VNameShipping
                End If
                cSADDR2 = VAddressShipping
                cSADDR3 = VCityShipping & ", " & VStateShipping & " " & VZipShipping
                cSADDR4 = VCountryShipping
                cSADDR5 = ""
                cPHONE1 = VPhoneBilling
                cPHONE2 = VPhoneShipping
                cFAXNUM = ""
                cEMAIL = Vemail
                cNOTE = ""
                cCONT1 = VNameBilling
                cCONT2 = ""
                cCTYPE = vTypeOfPayment
                cTERMS = ""
                cTAXABLE = "N"
                cLIMIT = ""
                cRESALENUM = ""
                cREP = Vdomain_name
                cTAXITEM = ""
                cNOTEPAD = ""
                cSALUTATION = ""
                cCOMPANYNAME = VCompanyBilling
                cFIRSTNAME = vFirstName
                cMIDINIT = vMiddleInitial
                cLASTNAME = vLastName
                cCUSTFLD1 = ""
                cCUSTFLD2 = ""
                cCUSTFLD3 = ""
                cCUSTFLD4 = ""
                cCUSTFLD5 = ""
                cCUSTFLD6 = ""
                cCUSTFLD7 = ""
                cCUSTFLD8 = ""
                cCUSTFLD9 = ""
                cCUSTFLD10 = ""
                cCUSTFLD11 = ""
                cCUSTFLD12 = ""
                cCUSTFLD13 = ""

                ' ENDTRNS closes this order's transaction before its CUST row.
                Ax = Ax & "ENDTRNS" & vbCrLf


                Ax = Ax & "CUST" & vbTab & cNAME & vbTab & cREFNUM & vbTab & cTIMESTAMP & vbTab & cBADDR1 & vbTab & cBADDR2 & vbTab & cBADDR3 & vbTab & cBADDR4 & vbTab & cBADDR5 & vbTab & cSADDR1 & vbTab & cSADDR2 & vbTab & cSADDR3 & vbTab & cSADDR4 & vbTab & cSADDR5 & vbTab & cPHONE1 & vbTab & cPHONE2 & vbTab & cFAXNUM & vbTab & cEMAIL & vbTab & cNOTE & vbTab & cCONT1 & vbTab & cCONT2 & vbTab & cCTYPE & vbTab & cTERMS & vbTab & cTAXABLE & vbTab & cLIMIT & vbTab & cRESALENUM & vbTab & cREP & vbTab & cTAXITEM & vbTab & cNOTEPAD & vbTab & cSALUTATION & vbTab & cCOMPANYNAME & vbTab & cFIRSTNAME & vbTab & cMIDINIT & vbTab & cLASTNAME & vbTab & cCUSTFLD1 & vbTab & cCUSTFLD2 & vbTab & cCUSTFLD3 & vbTab & cCUSTFLD4 & vbTab & cCUSTFLD5 & vbTab & cCUSTFLD6 & vbTab & cCUSTFLD7 & vbTab & cCUSTFLD8 & vbTab & cCUSTFLD9 & vbTab & cCUSTFLD10 & vbTab & cCUSTFLD11 & vbTab & cCUSTFLD12 & vbTab & cCUSTFLD13 & vbCrLf
                ' Only the current order still holds the placeholder, because earlier orders were
                ' replaced in their own passes. This step must therefore run once per order,
                ' before the next TRNS row is added. CStr of the Double total 25 writes 25.
                Ax = Replace(Ax, "[oAmount]", CStr(vOrderTotal))
                ' Invoice numbers are consecutive: starting at 1001, three orders get 1001, 1002
                ' and 1003.
                VInvoiceNumber1 = VInvoiceNumber1 + 1
                ' The file name uses the numbers of the first and last rows walked, for example
                ' QB-5-To-7.IIF.
                If Counter = 0 Then
                    VOrderNum = VOrderNum3
                Else
                    VOrderNum2 = "-To-" & VOrderNum3
                End If
                OrdersBindingSource.MoveNext()
                If Counter + 1 <= OverallProgressBar.Maximum Then
                    OverallProgressBar.Value = Counter + 1
                End If
                Application.DoEvents()
            Next
            RichTextBox1.Text = Ax
            ' Any existing file of the same name is overwritten. The message then tells the user
            ' how to import the file.
            IO.File.WriteAllText(ExporLocationtTextBox.Text & "\QB-" & VOrderNum & VOrderNum2 & ".IIF", RichTextBox1.Text)
            If vLanguage = "Portuguese" Then
                MsgBox("Arquivo criado com sucesso." & vbCrLf & vbCrLf & "Inicie o QuickBooks. No menu Arquivo, escolha Utilities. Em seguida, escolha Importar e introduza o nome e o caminho do arquivo que você acabou de criar. Clique em OK." & vbCrLf & vbCrLf & ExporLocationtTextBox.Text & "\QB-" & VOrderNum & VOrderNum2 & ".IIF")
            Else
                MsgBox("File Created Succesfully." & vbCrLf & vbCrLf & "Start QuickBooks. From the File menu, choose Utilities. Then choose Import and enter the name and path of the file you just created. Click OK." & vbCrLf & vbCrLf & ExporLocationtTextBox.Text & "\QB-" & VOrderNum & VOrderNum2 & ".IIF")
            End If
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lets through only the digits 0 to 9 (codes 48 to 57) and backspace (8). Any other key is
    ''' changed to character 0, which the text box does not insert.
    ''' </summary>
    Private Sub ToOrderTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToOrderTextBox.KeyPress
        Dim I As Short
        I = Asc(e.KeyChar)
        If I < 48 Or I > 57 Then 'digits
            If I <> 8 Then 'backspace
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the same range rule as ExportButton_Click when focus leaves the end box.
    ''' </summary>
    Private Sub ToOrderTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToOrderTextBox.LostFocus
        If Val(FromOrderTextBox.Text) > Val(ToOrderTextBox.Text) Then
            ToOrderTextBox.Text = FromOrderTextBox.Text
        End If
    End Sub

    ''' <summary>
    ''' Shows a folder picker and copies the chosen path into the location box only when the user
    ''' clicks OK. Cancelling keeps the previous folder.
    ''' </summary>
    Private Sub ButtonChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChange.Click
        Dim Location As String
        Location = ""
        FolderBrowserDialog1.Description = "Select the folder to save your export file then click ""OK""."
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ExporLocationtTextBox.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Uses the same digits-and-backspace filter as ToOrderTextBox_KeyPress.
    ''' </summary>
    Private Sub FromOrderTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FromOrderTextBox.KeyPress
        Dim I As Short
        I = Asc(e.KeyChar)
        If I < 48 Or I > 57 Then 'digits
            If I <> 8 Then 'backspace
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing also saves the settings through ExportOrder_FormClosing.
    ''' </summary>
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every change of ToCSV, whether it is checked or unchecked, and always disables the
    ''' invoice-number controls.
    ''' </summary>
    Private Sub ToCSV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToCSV.CheckedChanged
        LabelQB.Enabled = False
        QB_InvoiceN_TextBox.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs on every change of ToQB and always enables the invoice-number controls.
    ''' </summary>
    Private Sub ToQB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToQB.CheckedChanged
        LabelQB.Enabled = True
        QB_InvoiceN_TextBox.Enabled = True
    End Sub

    ''' <summary>
    ''' Uses the same filter as the order boxes, which keeps the invoice number convertible to Long
    ''' in ExportToQB.
    ''' </summary>
    Private Sub QB_InvoiceN_TextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB_InvoiceN_TextBox.KeyPress
        Dim I As Short
        I = Asc(e.KeyChar)
        If I < 48 Or I > 57 Then 'digits
            If I <> 8 Then 'backspace
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each match shortens the text by one character, so the length difference is the count. A
    ''' Description containing Item:1 and Item:2 shrinks by 2 and gives 2 items. Matches are counted
    ''' without overlap.
    ''' </summary>
    Function InstrCount(ByVal Source As String, ByVal Search As String) As Long
        ' Purpose : Count the instances of SEARCH in SOURCE
        ' Replaces Search with Mid(Search,2), so it works with multi-character searches too
        Return Len(Source) - Len(Replace(Source, Search, Mid(Search, 2)))
    End Function


    ''' <summary>
    ''' Splits a full name at its spaces into the vFirstName, vMiddleInitial and vLastName fields.
    ''' The returned StrTmp is never changed, so ExportToQB reads the fields instead. Ann B Lee
    ''' gives Ann, B and Lee. Mary Smith gives Mary, an empty initial and Smith. A single word such
    ''' as Cher has no space, so the first name is empty and the whole word becomes the last name.
    ''' Errors are shown in a message box.
    ''' </summary>
    Public Function SeparateName(ByVal vFullName As String) As String
        Dim StrTmp As String = ""
        Dim vPos As Integer
        Dim vPos2 As String
        Dim vLen As Integer
        Dim vTempName As String
        Dim vNewName As String
        Try
            vTempName = Trim(vFullName)
            vLen = Len(vFullName)
            vNewName = " "
            vPos2 = ""


            vPos = InStr(1, LCase(vTempName), LCase(vNewName))

            ' The text up to and including the first space, trimmed, is the first word. With no
            ' space, vPos is 0 and the first name is empty.
            vFirstName = Trim(Mid(vTempName, 1, vPos))
            vTempName = Replace(vTempName, vFirstName & " ", "")
            vPos = InStr(1, LCase(vTempName), LCase(vNewName))

            ' With no second space, whatever remains after the first word is the last name.
            If vPos = 0 Then
                vMiddleInitial = ""
                vLastName = Trim(vTempName)
            Else
                ' With a second space, the middle initial is only the first character of the
                ' middle word. The last name is what remains after that word and its space are
                ' removed.
                vMiddleInitial = Trim(Mid(vTempName, 1, 1))
                vPos2 = Trim(Mid(vTempName, 1, vPos))
                vLastName = Trim(Replace(vTempName, vPos2 & " ", ""))
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return StrTmp
    End Function
End Class
