Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GeneralDataTable
        Inherits Global.System.Data.TypedTableBase(Of GeneralRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnGeneralID = New Global.System.Data.DataColumn("GeneralID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneralID)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZip = New Global.System.Data.DataColumn("Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZip)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnBackupEmail = New Global.System.Data.DataColumn("BackupEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackupEmail)
            Me.columnPayment = New Global.System.Data.DataColumn("Payment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment)
            Me.columnTaxName1 = New Global.System.Data.DataColumn("TaxName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxName1)
            Me.columnTaxName2 = New Global.System.Data.DataColumn("TaxName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxName2)
            Me.columnTaxName3 = New Global.System.Data.DataColumn("TaxName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxName3)
            Me.columnTax1Shipping = New Global.System.Data.DataColumn("Tax1Shipping", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1Shipping)
            Me.columnTax2Shipping = New Global.System.Data.DataColumn("Tax2Shipping", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax2Shipping)
            Me.columnTax3Shipping = New Global.System.Data.DataColumn("Tax3Shipping", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax3Shipping)
            Me.columnItemsPerScreen = New Global.System.Data.DataColumn("ItemsPerScreen", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemsPerScreen)
            Me.columnItemsRow = New Global.System.Data.DataColumn("ItemsRow", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemsRow)
            Me.columnLogoImage = New Global.System.Data.DataColumn("LogoImage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogoImage)
            Me.columnPriceChange = New Global.System.Data.DataColumn("PriceChange", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceChange)
            Me.columnPriceChangeType = New Global.System.Data.DataColumn("PriceChangeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceChangeType)
            Me.columnToolbarPosition = New Global.System.Data.DataColumn("ToolbarPosition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToolbarPosition)
            Me.columnHightToolbar = New Global.System.Data.DataColumn("HightToolbar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHightToolbar)
            Me.columnOrderBy = New Global.System.Data.DataColumn("OrderBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderBy)
            Me.columnDispSearch = New Global.System.Data.DataColumn("DispSearch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispSearch)
            Me.columnDispBlend = New Global.System.Data.DataColumn("DispBlend", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispBlend)
            Me.columnDomainName = New Global.System.Data.DataColumn("DomainName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomainName)
            Me.columnUserFTP = New Global.System.Data.DataColumn("UserFTP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFTP)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnSiteFTP = New Global.System.Data.DataColumn("SiteFTP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteFTP)
            Me.columnPathFTP = New Global.System.Data.DataColumn("PathFTP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPathFTP)
            Me.columnImageControl = New Global.System.Data.DataColumn("ImageControl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageControl)
            Me.columnImagesWidth = New Global.System.Data.DataColumn("ImagesWidth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImagesWidth)
            Me.columnImagesHeigth = New Global.System.Data.DataColumn("ImagesHeigth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImagesHeigth)
            Me.columnMenuWidth = New Global.System.Data.DataColumn("MenuWidth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuWidth)
            Me.columnCurrencyType = New Global.System.Data.DataColumn("CurrencyType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyType)
            Me.columnConfirmationEmail = New Global.System.Data.DataColumn("ConfirmationEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfirmationEmail)
            Me.columnKeywords = New Global.System.Data.DataColumn("Keywords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeywords)
            Me.columnEncrypted = New Global.System.Data.DataColumn("Encrypted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncrypted)
            Me.columnPassEncrypt = New Global.System.Data.DataColumn("PassEncrypt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassEncrypt)
            Me.columnSendType = New Global.System.Data.DataColumn("SendType", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSendType)
            Me.columnFieldItems = New Global.System.Data.DataColumn("FieldItems", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldItems)
            Me.columnFieldTotal = New Global.System.Data.DataColumn("FieldTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldTotal)
            Me.columnFieldFreight = New Global.System.Data.DataColumn("FieldFreight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldFreight)
            Me.columnFieldSalesTax = New Global.System.Data.DataColumn("FieldSalesTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldSalesTax)
            Me.columnFieldTotalOrder = New Global.System.Data.DataColumn("FieldTotalOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldTotalOrder)
            Me.columnFieldPayType = New Global.System.Data.DataColumn("FieldPayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldPayType)
            Me.columnFieldOrder = New Global.System.Data.DataColumn("FieldOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldOrder)
            Me.columnFieldConfirmation = New Global.System.Data.DataColumn("FieldConfirmation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldConfirmation)
            Me.columnFieldSendInfo = New Global.System.Data.DataColumn("FieldSendInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldSendInfo)
            Me.columnSingleLine = New Global.System.Data.DataColumn("SingleLine", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSingleLine)
            Me.columnDisplayTotalOrder = New Global.System.Data.DataColumn("DisplayTotalOrder", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayTotalOrder)
            Me.columnPayPal = New Global.System.Data.DataColumn("PayPal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayPal)
            Me.columnEnablePayPal = New Global.System.Data.DataColumn("EnablePayPal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnablePayPal)
            Me.columnPayPalCurrency = New Global.System.Data.DataColumn("PayPalCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayPalCurrency)
            Me.columnEnablePayOptions = New Global.System.Data.DataColumn("EnablePayOptions", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnablePayOptions)
            Me.columnCreditCardField = New Global.System.Data.DataColumn("CreditCardField", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditCardField)
            Me.columnGroupName1 = New Global.System.Data.DataColumn("GroupName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupName1)
            Me.columnGroupName2 = New Global.System.Data.DataColumn("GroupName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupName2)
            Me.columnGroupName3 = New Global.System.Data.DataColumn("GroupName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupName3)
            Me.columnGroupName4 = New Global.System.Data.DataColumn("GroupName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupName4)
            Me.columnPriceGroupA = New Global.System.Data.DataColumn("PriceGroupA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceGroupA)
            Me.columnPriceGroupB = New Global.System.Data.DataColumn("PriceGroupB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceGroupB)
            Me.columnPriceGroupC = New Global.System.Data.DataColumn("PriceGroupC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceGroupC)
            Me.columnPriceGroupD = New Global.System.Data.DataColumn("PriceGroupD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceGroupD)
            Me.columnQtyGroupA = New Global.System.Data.DataColumn("QtyGroupA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyGroupA)
            Me.columnQtyGroupB = New Global.System.Data.DataColumn("QtyGroupB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyGroupB)
            Me.columnQtyGroupC = New Global.System.Data.DataColumn("QtyGroupC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyGroupC)
            Me.columnQtyGroupD = New Global.System.Data.DataColumn("QtyGroupD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyGroupD)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnDiscountType = New Global.System.Data.DataColumn("DiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountType)
            Me.columnCoupon1Name = New Global.System.Data.DataColumn("Coupon1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoupon1Name)
            Me.columnCoupon2Name = New Global.System.Data.DataColumn("Coupon2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoupon2Name)
            Me.columnCoupon3Name = New Global.System.Data.DataColumn("Coupon3Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoupon3Name)
            Me.columnPrice1Group = New Global.System.Data.DataColumn("Price1Group", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice1Group)
            Me.columnPrice2Group = New Global.System.Data.DataColumn("Price2Group", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice2Group)
            Me.columnPrice3Group = New Global.System.Data.DataColumn("Price3Group", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice3Group)
            Me.columnCoup1Number = New Global.System.Data.DataColumn("Coup1Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoup1Number)
            Me.columnCoup2Number = New Global.System.Data.DataColumn("Coup2Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoup2Number)
            Me.columnCoup3Number = New Global.System.Data.DataColumn("Coup3Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoup3Number)
            Me.columnCoupon = New Global.System.Data.DataColumn("Coupon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoupon)
            Me.columnCouponType = New Global.System.Data.DataColumn("CouponType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCouponType)
            Me.columnCouponCheckOut = New Global.System.Data.DataColumn("CouponCheckOut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCouponCheckOut)
            Me.columnMiniOrder = New Global.System.Data.DataColumn("MiniOrder", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiniOrder)
            Me.columnBasketType = New Global.System.Data.DataColumn("BasketType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasketType)
            Me.columnCGIVAL = New Global.System.Data.DataColumn("CGIVAL", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGIVAL)
            Me.columnCGIUSA = New Global.System.Data.DataColumn("CGIUSA", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGIUSA)
            Me.columnEnableInventory = New Global.System.Data.DataColumn("EnableInventory", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableInventory)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGeneralID}, true))
            Me.columnGeneralID.AllowDBNull = false
            Me.columnGeneralID.Unique = true
            Me.columnCompanyName.MaxLength = 50
            Me.columnAddress.MaxLength = 50
            Me.columnCity.MaxLength = 50
            Me.columnState.MaxLength = 50
            Me.columnZip.MaxLength = 50
            Me.columnCountry.MaxLength = 50
            Me.columnPhone.MaxLength = 20
            Me.columnFax.MaxLength = 20
            Me.columnEmail.MaxLength = 50
            Me.columnBackupEmail.MaxLength = 250
            Me.columnPayment.MaxLength = 536870910
            Me.columnTaxName1.MaxLength = 50
            Me.columnTaxName2.MaxLength = 50
            Me.columnTaxName3.MaxLength = 50
            Me.columnLogoImage.MaxLength = 50
            Me.columnPriceChangeType.MaxLength = 536870910
            Me.columnToolbarPosition.MaxLength = 50
            Me.columnOrderBy.MaxLength = 50
            Me.columnDomainName.MaxLength = 250
            Me.columnUserFTP.MaxLength = 50
            Me.columnPassword.MaxLength = 50
            Me.columnSiteFTP.MaxLength = 50
            Me.columnPathFTP.MaxLength = 50
            Me.columnCurrencyType.MaxLength = 10
            Me.columnConfirmationEmail.MaxLength = 536870910
            Me.columnKeywords.MaxLength = 536870910
            Me.columnFieldItems.MaxLength = 50
            Me.columnFieldTotal.MaxLength = 50
            Me.columnFieldFreight.MaxLength = 50
            Me.columnFieldSalesTax.MaxLength = 50
            Me.columnFieldTotalOrder.MaxLength = 50
            Me.columnFieldPayType.MaxLength = 50
            Me.columnFieldOrder.MaxLength = 50
            Me.columnFieldConfirmation.MaxLength = 50
            Me.columnFieldSendInfo.MaxLength = 536870910
            Me.columnPayPal.MaxLength = 536870910
            Me.columnPayPalCurrency.MaxLength = 50
            Me.columnGroupName1.MaxLength = 50
            Me.columnGroupName2.MaxLength = 50
            Me.columnGroupName3.MaxLength = 50
            Me.columnGroupName4.MaxLength = 50
            Me.columnDiscountType.MaxLength = 50
            Me.columnCoupon1Name.MaxLength = 50
            Me.columnCoupon2Name.MaxLength = 50
            Me.columnCoupon3Name.MaxLength = 50
            Me.columnCouponType.MaxLength = 50
            Me.columnCouponCheckOut.MaxLength = 50
            Me.columnBasketType.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGeneralRow() As GeneralRow
            Return CType(Me.NewRow,GeneralRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GeneralRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GeneralRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GeneralRowChangedEvent) Is Nothing) Then
                RaiseEvent GeneralRowChanged(Me, New GeneralRowChangeEvent(CType(e.Row,GeneralRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GeneralRowChangingEvent) Is Nothing) Then
                RaiseEvent GeneralRowChanging(Me, New GeneralRowChangeEvent(CType(e.Row,GeneralRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GeneralRowDeletedEvent) Is Nothing) Then
                RaiseEvent GeneralRowDeleted(Me, New GeneralRowChangeEvent(CType(e.Row,GeneralRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GeneralRowDeletingEvent) Is Nothing) Then
                RaiseEvent GeneralRowDeleting(Me, New GeneralRowChangeEvent(CType(e.Row,GeneralRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGeneralRow(ByVal row As GeneralRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DemoStore6DataSet = New DemoStore6DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GeneralDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ImagesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ImagesRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Images"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ImagesRow
            Get
                Return CType(Me.Rows(index),ImagesRow)
            End Get
        End Property
        
        Public Event ImagesRowChanging As ImagesRowChangeEventHandler
        
        Public Event ImagesRowChanged As ImagesRowChangeEventHandler
        
        Public Event ImagesRowDeleting As ImagesRowChangeEventHandler
        
    End Class
    
End Class
