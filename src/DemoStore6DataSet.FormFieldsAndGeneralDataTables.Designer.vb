Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FormFieldsDataTable
        Inherits Global.System.Data.TypedTableBase(Of FormFieldsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFormFieldsID = New Global.System.Data.DataColumn("FormFieldsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormFieldsID)
            Me.columnFieldName1 = New Global.System.Data.DataColumn("FieldName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldName1)
            Me.columnFieldName2 = New Global.System.Data.DataColumn("FieldName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldName2)
            Me.columnFieldName3 = New Global.System.Data.DataColumn("FieldName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldName3)
            Me.columnFieldName4 = New Global.System.Data.DataColumn("FieldName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldName4)
            Me.columnFieldName5 = New Global.System.Data.DataColumn("FieldName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldName5)
            Me.columnFieldName6 = New Global.System.Data.DataColumn("FieldName6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldName6)
            Me.columnFieldName7 = New Global.System.Data.DataColumn("FieldName7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldName7)
            Me.columnFieldName8 = New Global.System.Data.DataColumn("FieldName8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldName8)
            Me.columnFieldSize1 = New Global.System.Data.DataColumn("FieldSize1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldSize1)
            Me.columnFieldSize2 = New Global.System.Data.DataColumn("FieldSize2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldSize2)
            Me.columnFieldSize3 = New Global.System.Data.DataColumn("FieldSize3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldSize3)
            Me.columnFieldSize4 = New Global.System.Data.DataColumn("FieldSize4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldSize4)
            Me.columnFieldSize5 = New Global.System.Data.DataColumn("FieldSize5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldSize5)
            Me.columnFieldSize6 = New Global.System.Data.DataColumn("FieldSize6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldSize6)
            Me.columnFieldSize7 = New Global.System.Data.DataColumn("FieldSize7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldSize7)
            Me.columnFieldSize8 = New Global.System.Data.DataColumn("FieldSize8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldSize8)
            Me.columnFieldEnable1 = New Global.System.Data.DataColumn("FieldEnable1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldEnable1)
            Me.columnFieldEnable2 = New Global.System.Data.DataColumn("FieldEnable2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldEnable2)
            Me.columnFieldEnable3 = New Global.System.Data.DataColumn("FieldEnable3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldEnable3)
            Me.columnFieldEnable4 = New Global.System.Data.DataColumn("FieldEnable4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldEnable4)
            Me.columnFieldEnable5 = New Global.System.Data.DataColumn("FieldEnable5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldEnable5)
            Me.columnFieldEnable6 = New Global.System.Data.DataColumn("FieldEnable6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldEnable6)
            Me.columnFieldEnable7 = New Global.System.Data.DataColumn("FieldEnable7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldEnable7)
            Me.columnFieldEnable8 = New Global.System.Data.DataColumn("FieldEnable8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldEnable8)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFormFieldsID}, true))
            Me.columnFormFieldsID.AllowDBNull = false
            Me.columnFormFieldsID.Unique = true
            Me.columnFieldName1.MaxLength = 100
            Me.columnFieldName2.MaxLength = 100
            Me.columnFieldName3.MaxLength = 100
            Me.columnFieldName4.MaxLength = 100
            Me.columnFieldName5.MaxLength = 100
            Me.columnFieldName6.MaxLength = 100
            Me.columnFieldName7.MaxLength = 100
            Me.columnFieldName8.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFormFieldsRow() As FormFieldsRow
            Return CType(Me.NewRow,FormFieldsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FormFieldsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FormFieldsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FormFieldsRowChanged(Me, New FormFieldsRowChangeEvent(CType(e.Row,FormFieldsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FormFieldsRowChanging(Me, New FormFieldsRowChangeEvent(CType(e.Row,FormFieldsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FormFieldsRowDeleted(Me, New FormFieldsRowChangeEvent(CType(e.Row,FormFieldsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FormFieldsRowDeleting(Me, New FormFieldsRowChangeEvent(CType(e.Row,FormFieldsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFormFieldsRow(ByVal row As FormFieldsRow)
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
            attribute2.FixedValue = "FormFieldsDataTable"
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
    Partial Public Class GeneralDataTable
        Inherits Global.System.Data.TypedTableBase(Of GeneralRow)
        
        Private columnGeneralID As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnZip As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnBackupEmail As Global.System.Data.DataColumn
        
        Private columnPayment As Global.System.Data.DataColumn
        
        Private columnTaxName1 As Global.System.Data.DataColumn
        
        Private columnTaxName2 As Global.System.Data.DataColumn
        
        Private columnTaxName3 As Global.System.Data.DataColumn
        
        Private columnTax1Shipping As Global.System.Data.DataColumn
        
        Private columnTax2Shipping As Global.System.Data.DataColumn
        
        Private columnTax3Shipping As Global.System.Data.DataColumn
        
        Private columnItemsPerScreen As Global.System.Data.DataColumn
        
        Private columnItemsRow As Global.System.Data.DataColumn
        
        Private columnLogoImage As Global.System.Data.DataColumn
        
        Private columnPriceChange As Global.System.Data.DataColumn
        
        Private columnPriceChangeType As Global.System.Data.DataColumn
        
        Private columnToolbarPosition As Global.System.Data.DataColumn
        
        Private columnHightToolbar As Global.System.Data.DataColumn
        
        Private columnOrderBy As Global.System.Data.DataColumn
        
        Private columnDispSearch As Global.System.Data.DataColumn
        
        Private columnDispBlend As Global.System.Data.DataColumn
        
        Private columnDomainName As Global.System.Data.DataColumn
        
        Private columnUserFTP As Global.System.Data.DataColumn
        
        Private columnPassword As Global.System.Data.DataColumn
        
        Private columnSiteFTP As Global.System.Data.DataColumn
        
        Private columnPathFTP As Global.System.Data.DataColumn
        
        Private columnImageControl As Global.System.Data.DataColumn
        
        Private columnImagesWidth As Global.System.Data.DataColumn
        
        Private columnImagesHeigth As Global.System.Data.DataColumn
        
        Private columnMenuWidth As Global.System.Data.DataColumn
        
        Private columnCurrencyType As Global.System.Data.DataColumn
        
        Private columnConfirmationEmail As Global.System.Data.DataColumn
        
        Private columnKeywords As Global.System.Data.DataColumn
        
        Private columnEncrypted As Global.System.Data.DataColumn
        
        Private columnPassEncrypt As Global.System.Data.DataColumn
        
        Private columnSendType As Global.System.Data.DataColumn
        
        Private columnFieldItems As Global.System.Data.DataColumn
        
        Private columnFieldTotal As Global.System.Data.DataColumn
        
        Private columnFieldFreight As Global.System.Data.DataColumn
        
        Private columnFieldSalesTax As Global.System.Data.DataColumn
        
        Private columnFieldTotalOrder As Global.System.Data.DataColumn
        
        Private columnFieldPayType As Global.System.Data.DataColumn
        
        Private columnFieldOrder As Global.System.Data.DataColumn
        
        Private columnFieldConfirmation As Global.System.Data.DataColumn
        
        Private columnFieldSendInfo As Global.System.Data.DataColumn
        
        Private columnSingleLine As Global.System.Data.DataColumn
        
        Private columnDisplayTotalOrder As Global.System.Data.DataColumn
        
        Private columnPayPal As Global.System.Data.DataColumn
        
        Private columnEnablePayPal As Global.System.Data.DataColumn
        
        Private columnPayPalCurrency As Global.System.Data.DataColumn
        
        Private columnEnablePayOptions As Global.System.Data.DataColumn
        
        Private columnCreditCardField As Global.System.Data.DataColumn
        
        Private columnGroupName1 As Global.System.Data.DataColumn
        
        Private columnGroupName2 As Global.System.Data.DataColumn
        
        Private columnGroupName3 As Global.System.Data.DataColumn
        
        Private columnGroupName4 As Global.System.Data.DataColumn
        
        Private columnPriceGroupA As Global.System.Data.DataColumn
        
        Private columnPriceGroupB As Global.System.Data.DataColumn
        
        Private columnPriceGroupC As Global.System.Data.DataColumn
        
        Private columnPriceGroupD As Global.System.Data.DataColumn
        
        Private columnQtyGroupA As Global.System.Data.DataColumn
        
        Private columnQtyGroupB As Global.System.Data.DataColumn
        
        Private columnQtyGroupC As Global.System.Data.DataColumn
        
        Private columnQtyGroupD As Global.System.Data.DataColumn
        
        Private columnDiscount As Global.System.Data.DataColumn
        
        Private columnDiscountType As Global.System.Data.DataColumn
        
        Private columnCoupon1Name As Global.System.Data.DataColumn
        
        Private columnCoupon2Name As Global.System.Data.DataColumn
        
        Private columnCoupon3Name As Global.System.Data.DataColumn
        
        Private columnPrice1Group As Global.System.Data.DataColumn
        
        Private columnPrice2Group As Global.System.Data.DataColumn
        
        Private columnPrice3Group As Global.System.Data.DataColumn
        
        Private columnCoup1Number As Global.System.Data.DataColumn
        
        Private columnCoup2Number As Global.System.Data.DataColumn
        
        Private columnCoup3Number As Global.System.Data.DataColumn
        
        Private columnCoupon As Global.System.Data.DataColumn
        
        Private columnCouponType As Global.System.Data.DataColumn
        
        Private columnCouponCheckOut As Global.System.Data.DataColumn
        
        Private columnMiniOrder As Global.System.Data.DataColumn
        
        Private columnBasketType As Global.System.Data.DataColumn
        
        Private columnCGIVAL As Global.System.Data.DataColumn
        
        Private columnCGIUSA As Global.System.Data.DataColumn
        
        Private columnEnableInventory As Global.System.Data.DataColumn
        
        Public Event GeneralRowChanging As GeneralRowChangeEventHandler
        
        Public Event GeneralRowChanged As GeneralRowChangeEventHandler
        
        Public Event GeneralRowDeleting As GeneralRowChangeEventHandler
        
        Public Event GeneralRowDeleted As GeneralRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "General"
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
        Public ReadOnly Property GeneralIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeneralID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BackupEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackupEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax1ShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax1Shipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax2ShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax2Shipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax3ShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax3Shipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemsPerScreenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemsPerScreen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemsRowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemsRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogoImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogoImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceChangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceChange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceChangeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceChangeType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ToolbarPositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToolbarPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HightToolbarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHightToolbar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrderByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DispSearchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispSearch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DispBlendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispBlend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DomainNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomainName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFTP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiteFTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteFTP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PathFTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPathFTP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImagesWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImagesWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImagesHeigthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImagesHeigth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MenuWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurrencyTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConfirmationEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfirmationEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KeywordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeywords
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EncryptedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEncrypted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PassEncryptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassEncrypt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SendTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSendType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldItemsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldItems
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldFreightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldFreight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldSalesTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldSalesTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldTotalOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldTotalOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldPayTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldPayType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldConfirmationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldConfirmation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldSendInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldSendInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SingleLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSingleLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisplayTotalOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayTotalOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayPalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayPal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnablePayPalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnablePayPal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayPalCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayPalCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnablePayOptionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnablePayOptions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreditCardFieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditCardField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroupName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroupName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroupName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroupName4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupName4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceGroupAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceGroupA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceGroupBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceGroupB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceGroupCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceGroupC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceGroupDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceGroupD
            End Get
        End Property
        
    End Class
    
End Class
