Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QueryRelatedDataTable
        Inherits Global.System.Data.TypedTableBase(Of QueryRelatedRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRelatedID = New Global.System.Data.DataColumn("RelatedID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelatedID)
            Me.columnRelKey = New Global.System.Data.DataColumn("RelKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelKey)
            Me.columnProKey = New Global.System.Data.DataColumn("ProKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProKey)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnItemN = New Global.System.Data.DataColumn("ItemN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemN)
            Me.columnCatCtrl = New Global.System.Data.DataColumn("CatCtrl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatCtrl)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnL_Htm = New Global.System.Data.DataColumn("L_Htm", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_Htm)
            Me.columnD_Htm = New Global.System.Data.DataColumn("D_Htm", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Htm)
            Me.columnSpecial_Price = New Global.System.Data.DataColumn("Special Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecial_Price)
            Me.columnSales_Price = New Global.System.Data.DataColumn("Sales Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSales_Price)
            Me.columnCost_Price = New Global.System.Data.DataColumn("Cost Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost_Price)
            Me.columnWeigth = New Global.System.Data.DataColumn("Weigth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeigth)
            Me.columnImage = New Global.System.Data.DataColumn("Image", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage)
            Me.columnStretchImage = New Global.System.Data.DataColumn("StretchImage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStretchImage)
            Me.columnImageW = New Global.System.Data.DataColumn("ImageW", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageW)
            Me.columnImageH = New Global.System.Data.DataColumn("ImageH", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageH)
            Me.columnCustomize = New Global.System.Data.DataColumn("Customize", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomize)
            Me.columnOptions1 = New Global.System.Data.DataColumn("Options1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptions1)
            Me.columnOptions2 = New Global.System.Data.DataColumn("Options2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptions2)
            Me.columnOptions3 = New Global.System.Data.DataColumn("Options3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptions3)
            Me.columnOptDesc1 = New Global.System.Data.DataColumn("OptDesc1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptDesc1)
            Me.columnOptDesc2 = New Global.System.Data.DataColumn("OptDesc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptDesc2)
            Me.columnOptDesc3 = New Global.System.Data.DataColumn("OptDesc3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptDesc3)
            Me.columnShowFirstPage = New Global.System.Data.DataColumn("ShowFirstPage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowFirstPage)
            Me.columnCatKEY = New Global.System.Data.DataColumn("CatKEY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatKEY)
            Me.columnMinQty = New Global.System.Data.DataColumn("MinQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinQty)
            Me.columnMaxQty = New Global.System.Data.DataColumn("MaxQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxQty)
            Me.columnSteQty = New Global.System.Data.DataColumn("SteQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteQty)
            Me.columnOnSaleFirst = New Global.System.Data.DataColumn("OnSaleFirst", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnSaleFirst)
            Me.columnchkSaleCat = New Global.System.Data.DataColumn("chkSaleCat", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkSaleCat)
            Me.columnEnable = New Global.System.Data.DataColumn("Enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable)
            Me.columnLImage = New Global.System.Data.DataColumn("LImage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLImage)
            Me.columnLDescription = New Global.System.Data.DataColumn("LDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLDescription)
            Me.columnEnableRegular = New Global.System.Data.DataColumn("EnableRegular", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableRegular)
            Me.columnDisplayProduct = New Global.System.Data.DataColumn("DisplayProduct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayProduct)
            Me.columntxtSales = New Global.System.Data.DataColumn("txtSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtSales)
            Me.columntxtRegular = New Global.System.Data.DataColumn("txtRegular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtRegular)
            Me.columnDisplayItemN = New Global.System.Data.DataColumn("DisplayItemN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayItemN)
            Me.columnDiscountGroup = New Global.System.Data.DataColumn("DiscountGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountGroup)
            Me.columnDisplayOptType = New Global.System.Data.DataColumn("DisplayOptType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayOptType)
            Me.columnOptionTitle = New Global.System.Data.DataColumn("OptionTitle", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptionTitle)
            Me.columnCouponGroup = New Global.System.Data.DataColumn("CouponGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCouponGroup)
            Me.columnNoTax = New Global.System.Data.DataColumn("NoTax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoTax)
            Me.columnBrand = New Global.System.Data.DataColumn("Brand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrand)
            Me.columnDownloadFile = New Global.System.Data.DataColumn("DownloadFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadFile)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnTechnicalSpecs = New Global.System.Data.DataColumn("TechnicalSpecs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTechnicalSpecs)
            Me.columnInventory = New Global.System.Data.DataColumn("Inventory", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventory)
            Me.columnItemN.MaxLength = 50
            Me.columnCategory.MaxLength = 536870910
            Me.columnName.MaxLength = 201
            Me.columnDescription.MaxLength = 536870910
            Me.columnImage.MaxLength = 50
            Me.columnOptDesc1.MaxLength = 536870910
            Me.columnOptDesc2.MaxLength = 536870910
            Me.columnOptDesc3.MaxLength = 536870910
            Me.columnLImage.MaxLength = 50
            Me.columnLDescription.MaxLength = 536870910
            Me.columntxtSales.MaxLength = 50
            Me.columntxtRegular.MaxLength = 50
            Me.columnDiscountGroup.MaxLength = 50
            Me.columnDisplayOptType.MaxLength = 50
            Me.columnCouponGroup.MaxLength = 50
            Me.columnBrand.MaxLength = 250
            Me.columnDownloadFile.MaxLength = 250
            Me.columnTechnicalSpecs.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQueryRelatedRow() As QueryRelatedRow
            Return CType(Me.NewRow,QueryRelatedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QueryRelatedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(QueryRelatedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent QueryRelatedRowChanged(Me, New QueryRelatedRowChangeEvent(CType(e.Row,QueryRelatedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent QueryRelatedRowChanging(Me, New QueryRelatedRowChangeEvent(CType(e.Row,QueryRelatedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent QueryRelatedRowDeleted(Me, New QueryRelatedRowChangeEvent(CType(e.Row,QueryRelatedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent QueryRelatedRowDeleting(Me, New QueryRelatedRowChangeEvent(CType(e.Row,QueryRelatedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQueryRelatedRow(ByVal row As QueryRelatedRow)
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
            attribute2.FixedValue = "QueryRelatedDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SocialNetworkDataTable
        Inherits Global.System.Data.TypedTableBase(Of SocialNetworkRow)
        
        Private columnSocialNetworkID As Global.System.Data.DataColumn
        
        Private columnFB_Enable As Global.System.Data.DataColumn
        
        Private columnFB_LayoutStyle As Global.System.Data.DataColumn
        
        Private columnFB_VerbDisplay As Global.System.Data.DataColumn
        
        Private columnFB_ColorScheme As Global.System.Data.DataColumn
        
        Private columnTW_Enable As Global.System.Data.DataColumn
        
        Private columnTW_via As Global.System.Data.DataColumn
        
        Private columnTW_text As Global.System.Data.DataColumn
        
        Private columnTW_related As Global.System.Data.DataColumn
        
        Private columnTW_count As Global.System.Data.DataColumn
        
        Private columntxt_extra0 As Global.System.Data.DataColumn
        
        Private columntxt_extra1 As Global.System.Data.DataColumn
        
        Private columntxt_extra2 As Global.System.Data.DataColumn
        
        Private columntxt_extra3 As Global.System.Data.DataColumn
        
        Private columntxt_extra4 As Global.System.Data.DataColumn
        
        Private columntxt_extra5 As Global.System.Data.DataColumn
        
        Private columntxt_extra6 As Global.System.Data.DataColumn
        
        Private columntxt_extra7 As Global.System.Data.DataColumn
        
        Private columntxt_extra8 As Global.System.Data.DataColumn
        
        Private columntxt_extra9 As Global.System.Data.DataColumn
        
        Private columnboo_extra0 As Global.System.Data.DataColumn
        
        Private columnboo_extra1 As Global.System.Data.DataColumn
        
        Private columnboo_extra2 As Global.System.Data.DataColumn
        
        Private columnboo_extra3 As Global.System.Data.DataColumn
        
        Private columnboo_extra4 As Global.System.Data.DataColumn
        
        Private columnFB_Width As Global.System.Data.DataColumn
        
        Private columnFB_ShowFaces As Global.System.Data.DataColumn
        
        Private columnFB_Font As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SocialNetwork"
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
        Public ReadOnly Property SocialNetworkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialNetworkID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FB_EnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFB_Enable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FB_LayoutStyleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFB_LayoutStyle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FB_VerbDisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFB_VerbDisplay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FB_ColorSchemeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFB_ColorScheme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TW_EnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTW_Enable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TW_viaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTW_via
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TW_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTW_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TW_relatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTW_related
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TW_countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTW_count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt_extra0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt_extra0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt_extra1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt_extra1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt_extra2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt_extra2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt_extra3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt_extra3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt_extra4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt_extra4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt_extra5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt_extra5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt_extra6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt_extra6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt_extra7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt_extra7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt_extra8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt_extra8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt_extra9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt_extra9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boo_extra0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnboo_extra0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boo_extra1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnboo_extra1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boo_extra2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnboo_extra2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boo_extra3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnboo_extra3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boo_extra4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnboo_extra4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FB_WidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFB_Width
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FB_ShowFacesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFB_ShowFaces
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FB_FontColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFB_Font
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SocialNetworkRow
            Get
                Return CType(Me.Rows(index),SocialNetworkRow)
            End Get
        End Property
        
        Public Event SocialNetworkRowChanging As SocialNetworkRowChangeEventHandler
        
        Public Event SocialNetworkRowChanged As SocialNetworkRowChangeEventHandler
        
        Public Event SocialNetworkRowDeleting As SocialNetworkRowChangeEventHandler
        
        Public Event SocialNetworkRowDeleted As SocialNetworkRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSocialNetworkRow(ByVal row As SocialNetworkRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
