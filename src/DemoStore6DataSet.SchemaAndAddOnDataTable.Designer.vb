Option Strict Off
Option Explicit On
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DemoStore6DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DemoStore6DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAddOn = New AddOnDataTable()
        MyBase.Tables.Add(Me.tableAddOn)
        Me.tableCategory = New CategoryDataTable()
        MyBase.Tables.Add(Me.tableCategory)
        Me.tableCatExt = New CatExtDataTable()
        MyBase.Tables.Add(Me.tableCatExt)
        Me.tableChats = New ChatsDataTable()
        MyBase.Tables.Add(Me.tableChats)
        Me.tableDiscounts = New DiscountsDataTable()
        MyBase.Tables.Add(Me.tableDiscounts)
        Me.tableExImages = New ExImagesDataTable()
        MyBase.Tables.Add(Me.tableExImages)
        Me.tableExPages = New ExPagesDataTable()
        MyBase.Tables.Add(Me.tableExPages)
        Me.tableFormFields = New FormFieldsDataTable()
        MyBase.Tables.Add(Me.tableFormFields)
        Me.tableGeneral = New GeneralDataTable()
        MyBase.Tables.Add(Me.tableGeneral)
        Me.tableImages = New ImagesDataTable()
        MyBase.Tables.Add(Me.tableImages)
        Me.tableLocations = New LocationsDataTable()
        MyBase.Tables.Add(Me.tableLocations)
        Me.tableOptions = New OptionsDataTable()
        MyBase.Tables.Add(Me.tableOptions)
        Me.tableOrders = New OrdersDataTable()
        MyBase.Tables.Add(Me.tableOrders)
        Me.tableProducts = New ProductsDataTable()
        MyBase.Tables.Add(Me.tableProducts)
        Me.tableRelated = New RelatedDataTable()
        MyBase.Tables.Add(Me.tableRelated)
        Me.tableShipping = New ShippingDataTable()
        MyBase.Tables.Add(Me.tableShipping)
        Me.tableQueryProCatExt = New QueryProCatExtDataTable()
        MyBase.Tables.Add(Me.tableQueryProCatExt)
        Me.tableQueryRelated = New QueryRelatedDataTable()
        MyBase.Tables.Add(Me.tableQueryRelated)
        Me.tableSocialNetwork = New SocialNetworkDataTable()
        MyBase.Tables.Add(Me.tableSocialNetwork)
        Me.relationCategoryCatExt1 = New Global.System.Data.DataRelation("CategoryCatExt1", New Global.System.Data.DataColumn() {Me.tableCategory.CatCtrlColumn}, New Global.System.Data.DataColumn() {Me.tableCatExt.CategoryIDColumn}, false)
        Me.Relations.Add(Me.relationCategoryCatExt1)
        Me.relationProductsCatExt = New Global.System.Data.DataRelation("ProductsCatExt", New Global.System.Data.DataColumn() {Me.tableProducts.IDColumn}, New Global.System.Data.DataColumn() {Me.tableCatExt.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationProductsCatExt)
        Me.relationProductsExImages = New Global.System.Data.DataRelation("ProductsExImages", New Global.System.Data.DataColumn() {Me.tableProducts.IDColumn}, New Global.System.Data.DataColumn() {Me.tableExImages.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationProductsExImages)
        Me.relationProductsOptions = New Global.System.Data.DataRelation("ProductsOptions", New Global.System.Data.DataColumn() {Me.tableProducts.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOptions.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationProductsOptions)
        Me.relationCategoryProducts = New Global.System.Data.DataRelation("CategoryProducts", New Global.System.Data.DataColumn() {Me.tableCategory.CatCtrlColumn}, New Global.System.Data.DataColumn() {Me.tableProducts.CatCtrlColumn}, false)
        Me.Relations.Add(Me.relationCategoryProducts)
        Me.relationProductsRelated = New Global.System.Data.DataRelation("ProductsRelated", New Global.System.Data.DataColumn() {Me.tableProducts.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRelated.RelKeyColumn}, false)
        Me.Relations.Add(Me.relationProductsRelated)
        Me.relationProductsRelated1 = New Global.System.Data.DataRelation("ProductsRelated1", New Global.System.Data.DataColumn() {Me.tableProducts.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRelated.ProKeyColumn}, false)
        Me.Relations.Add(Me.relationProductsRelated1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAddOn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCategory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCatExt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeChats() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDiscounts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeExImages() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeExPages() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFormFields() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGeneral() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeImages() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLocations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOptions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrders() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProducts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRelated() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeShipping() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQueryProCatExt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQueryRelated() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSocialNetwork() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DemoStore6DataSet = New DemoStore6DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AddOnDataTable
        Inherits Global.System.Data.TypedTableBase(Of AddOnRow)
        
        Private columnAddOnID As Global.System.Data.DataColumn
        
        Private columnFlashEnable As Global.System.Data.DataColumn
        
        Private columnFlashName As Global.System.Data.DataColumn
        
        Private columnFlashEnableSize As Global.System.Data.DataColumn
        
        Private columnFlashWidth As Global.System.Data.DataColumn
        
        Private columnFlashHeight As Global.System.Data.DataColumn
        
        Private columnFlashEnableBgColor As Global.System.Data.DataColumn
        
        Private columnFlashBgColor As Global.System.Data.DataColumn
        
        Private columnScriptType As Global.System.Data.DataColumn
        
        Private columnServerName As Global.System.Data.DataColumn
        
        Private columnUsername As Global.System.Data.DataColumn
        
        Private columnPassword As Global.System.Data.DataColumn
        
        Private columnEnableMarquee As Global.System.Data.DataColumn
        
        Private columnMarqueeText As Global.System.Data.DataColumn
        
        Private columnMarqueeOption As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AddOn"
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
        Public ReadOnly Property AddOnIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddOnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlashEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlashEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlashNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlashName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlashEnableSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlashEnableSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlashWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlashWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlashHeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlashHeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlashEnableBgColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlashEnableBgColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlashBgColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlashBgColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScriptTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScriptType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ServerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableMarqueeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableMarquee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarqueeTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarqueeText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarqueeOptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarqueeOption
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AddOnRow
            Get
                Return CType(Me.Rows(index),AddOnRow)
            End Get
        End Property
        
        Public Event AddOnRowChanging As AddOnRowChangeEventHandler
        
        Public Event AddOnRowChanged As AddOnRowChangeEventHandler
        
        Public Event AddOnRowDeleting As AddOnRowChangeEventHandler
        
        Public Event AddOnRowDeleted As AddOnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAddOnRow(ByVal row As AddOnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAddOnRow( _
                    ByVal AddOnID As Integer,  _
                    ByVal FlashEnable As Boolean,  _
                    ByVal FlashName As String,  _
                    ByVal FlashEnableSize As Boolean,  _
                    ByVal FlashWidth As Integer,  _
                    ByVal FlashHeight As Integer,  _
                    ByVal FlashEnableBgColor As Boolean,  _
                    ByVal FlashBgColor As String,  _
                    ByVal ScriptType As String,  _
                    ByVal ServerName As String,  _
                    ByVal Username As String,  _
                    ByVal Password As String,  _
                    ByVal EnableMarquee As Boolean,  _
                    ByVal MarqueeText As String,  _
                    ByVal MarqueeOption As String) As AddOnRow
            Dim rowAddOnRow As AddOnRow = CType(Me.NewRow,AddOnRow)
            Dim columnValuesArray() As Object = New Object() {AddOnID, FlashEnable, FlashName, FlashEnableSize, FlashWidth, FlashHeight, FlashEnableBgColor, FlashBgColor, ScriptType, ServerName, Username, Password, EnableMarquee, MarqueeText, MarqueeOption}
            rowAddOnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAddOnRow)
            Return rowAddOnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByAddOnID(ByVal AddOnID As Integer) As AddOnRow
            Return CType(Me.Rows.Find(New Object() {AddOnID}),AddOnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AddOnDataTable = CType(MyBase.Clone,AddOnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AddOnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAddOnID = MyBase.Columns("AddOnID")
            Me.columnFlashEnable = MyBase.Columns("FlashEnable")
            Me.columnFlashName = MyBase.Columns("FlashName")
            Me.columnFlashEnableSize = MyBase.Columns("FlashEnableSize")
            Me.columnFlashWidth = MyBase.Columns("FlashWidth")
            Me.columnFlashHeight = MyBase.Columns("FlashHeight")
            Me.columnFlashEnableBgColor = MyBase.Columns("FlashEnableBgColor")
            Me.columnFlashBgColor = MyBase.Columns("FlashBgColor")
            Me.columnScriptType = MyBase.Columns("ScriptType")
            Me.columnServerName = MyBase.Columns("ServerName")
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnEnableMarquee = MyBase.Columns("EnableMarquee")
            Me.columnMarqueeText = MyBase.Columns("MarqueeText")
            Me.columnMarqueeOption = MyBase.Columns("MarqueeOption")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAddOnID = New Global.System.Data.DataColumn("AddOnID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddOnID)
            Me.columnFlashEnable = New Global.System.Data.DataColumn("FlashEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlashEnable)
            Me.columnFlashName = New Global.System.Data.DataColumn("FlashName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlashName)
            Me.columnFlashEnableSize = New Global.System.Data.DataColumn("FlashEnableSize", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlashEnableSize)
            Me.columnFlashWidth = New Global.System.Data.DataColumn("FlashWidth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlashWidth)
            Me.columnFlashHeight = New Global.System.Data.DataColumn("FlashHeight", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlashHeight)
            Me.columnFlashEnableBgColor = New Global.System.Data.DataColumn("FlashEnableBgColor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlashEnableBgColor)
            Me.columnFlashBgColor = New Global.System.Data.DataColumn("FlashBgColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlashBgColor)
            Me.columnScriptType = New Global.System.Data.DataColumn("ScriptType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScriptType)
            Me.columnServerName = New Global.System.Data.DataColumn("ServerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServerName)
            Me.columnUsername = New Global.System.Data.DataColumn("Username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsername)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnEnableMarquee = New Global.System.Data.DataColumn("EnableMarquee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableMarquee)
            Me.columnMarqueeText = New Global.System.Data.DataColumn("MarqueeText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarqueeText)
            Me.columnMarqueeOption = New Global.System.Data.DataColumn("MarqueeOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarqueeOption)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAddOnID}, true))
            Me.columnAddOnID.AllowDBNull = false
            Me.columnAddOnID.Unique = true
            Me.columnFlashName.MaxLength = 50
            Me.columnFlashBgColor.MaxLength = 50
            Me.columnScriptType.MaxLength = 50
            Me.columnServerName.MaxLength = 100
            Me.columnUsername.MaxLength = 100
            Me.columnPassword.MaxLength = 100
            Me.columnMarqueeText.MaxLength = 536870910
            Me.columnMarqueeOption.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAddOnRow() As AddOnRow
            Return CType(Me.NewRow,AddOnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AddOnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AddOnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AddOnRowChanged(Me, New AddOnRowChangeEvent(CType(e.Row,AddOnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AddOnRowChanging(Me, New AddOnRowChangeEvent(CType(e.Row,AddOnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AddOnRowDeleted(Me, New AddOnRowChangeEvent(CType(e.Row,AddOnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AddOnRowDeleting(Me, New AddOnRowChangeEvent(CType(e.Row,AddOnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAddOnRow(ByVal row As AddOnRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
