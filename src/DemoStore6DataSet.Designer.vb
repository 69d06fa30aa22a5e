'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DemoStore6DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAddOn As AddOnDataTable
    
    Private tableCategory As CategoryDataTable
    
    Private tableCatExt As CatExtDataTable
    
    Private tableChats As ChatsDataTable
    
    Private tableDiscounts As DiscountsDataTable
    
    Private tableExImages As ExImagesDataTable
    
    Private tableExPages As ExPagesDataTable
    
    Private tableFormFields As FormFieldsDataTable
    
    Private tableGeneral As GeneralDataTable
    
    Private tableImages As ImagesDataTable
    
    Private tableLocations As LocationsDataTable
    
    Private tableOptions As OptionsDataTable
    
    Private tableOrders As OrdersDataTable
    
    Private tableProducts As ProductsDataTable
    
    Private tableRelated As RelatedDataTable
    
    Private tableShipping As ShippingDataTable
    
    Private tableQueryProCatExt As QueryProCatExtDataTable
    
    Private tableQueryRelated As QueryRelatedDataTable
    
    Private tableSocialNetwork As SocialNetworkDataTable
    
    Private relationCategoryCatExt1 As Global.System.Data.DataRelation
    
    Private relationProductsCatExt As Global.System.Data.DataRelation
    
    Private relationProductsExImages As Global.System.Data.DataRelation
    
    Private relationProductsOptions As Global.System.Data.DataRelation
    
    Private relationCategoryProducts As Global.System.Data.DataRelation
    
    Private relationProductsRelated As Global.System.Data.DataRelation
    
    Private relationProductsRelated1 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AddOn")) Is Nothing) Then
                MyBase.Tables.Add(New AddOnDataTable(ds.Tables("AddOn")))
            End If
            If (Not (ds.Tables("Category")) Is Nothing) Then
                MyBase.Tables.Add(New CategoryDataTable(ds.Tables("Category")))
            End If
            If (Not (ds.Tables("CatExt")) Is Nothing) Then
                MyBase.Tables.Add(New CatExtDataTable(ds.Tables("CatExt")))
            End If
            If (Not (ds.Tables("Chats")) Is Nothing) Then
                MyBase.Tables.Add(New ChatsDataTable(ds.Tables("Chats")))
            End If
            If (Not (ds.Tables("Discounts")) Is Nothing) Then
                MyBase.Tables.Add(New DiscountsDataTable(ds.Tables("Discounts")))
            End If
            If (Not (ds.Tables("ExImages")) Is Nothing) Then
                MyBase.Tables.Add(New ExImagesDataTable(ds.Tables("ExImages")))
            End If
            If (Not (ds.Tables("ExPages")) Is Nothing) Then
                MyBase.Tables.Add(New ExPagesDataTable(ds.Tables("ExPages")))
            End If
            If (Not (ds.Tables("FormFields")) Is Nothing) Then
                MyBase.Tables.Add(New FormFieldsDataTable(ds.Tables("FormFields")))
            End If
            If (Not (ds.Tables("General")) Is Nothing) Then
                MyBase.Tables.Add(New GeneralDataTable(ds.Tables("General")))
            End If
            If (Not (ds.Tables("Images")) Is Nothing) Then
                MyBase.Tables.Add(New ImagesDataTable(ds.Tables("Images")))
            End If
            If (Not (ds.Tables("Locations")) Is Nothing) Then
                MyBase.Tables.Add(New LocationsDataTable(ds.Tables("Locations")))
            End If
            If (Not (ds.Tables("Options")) Is Nothing) Then
                MyBase.Tables.Add(New OptionsDataTable(ds.Tables("Options")))
            End If
            If (Not (ds.Tables("Orders")) Is Nothing) Then
                MyBase.Tables.Add(New OrdersDataTable(ds.Tables("Orders")))
            End If
            If (Not (ds.Tables("Products")) Is Nothing) Then
                MyBase.Tables.Add(New ProductsDataTable(ds.Tables("Products")))
            End If
            If (Not (ds.Tables("Related")) Is Nothing) Then
                MyBase.Tables.Add(New RelatedDataTable(ds.Tables("Related")))
            End If
            If (Not (ds.Tables("Shipping")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingDataTable(ds.Tables("Shipping")))
            End If
            If (Not (ds.Tables("QueryProCatExt")) Is Nothing) Then
                MyBase.Tables.Add(New QueryProCatExtDataTable(ds.Tables("QueryProCatExt")))
            End If
            If (Not (ds.Tables("QueryRelated")) Is Nothing) Then
                MyBase.Tables.Add(New QueryRelatedDataTable(ds.Tables("QueryRelated")))
            End If
            If (Not (ds.Tables("SocialNetwork")) Is Nothing) Then
                MyBase.Tables.Add(New SocialNetworkDataTable(ds.Tables("SocialNetwork")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AddOn() As AddOnDataTable
        Get
            Return Me.tableAddOn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Category() As CategoryDataTable
        Get
            Return Me.tableCategory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CatExt() As CatExtDataTable
        Get
            Return Me.tableCatExt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Chats() As ChatsDataTable
        Get
            Return Me.tableChats
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Discounts() As DiscountsDataTable
        Get
            Return Me.tableDiscounts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExImages() As ExImagesDataTable
        Get
            Return Me.tableExImages
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExPages() As ExPagesDataTable
        Get
            Return Me.tableExPages
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FormFields() As FormFieldsDataTable
        Get
            Return Me.tableFormFields
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property General() As GeneralDataTable
        Get
            Return Me.tableGeneral
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Images() As ImagesDataTable
        Get
            Return Me.tableImages
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Locations() As LocationsDataTable
        Get
            Return Me.tableLocations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Options() As OptionsDataTable
        Get
            Return Me.tableOptions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Orders() As OrdersDataTable
        Get
            Return Me.tableOrders
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Products() As ProductsDataTable
        Get
            Return Me.tableProducts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Related() As RelatedDataTable
        Get
            Return Me.tableRelated
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Shipping() As ShippingDataTable
        Get
            Return Me.tableShipping
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QueryProCatExt() As QueryProCatExtDataTable
        Get
            Return Me.tableQueryProCatExt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QueryRelated() As QueryRelatedDataTable
        Get
            Return Me.tableQueryRelated
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SocialNetwork() As SocialNetworkDataTable
        Get
            Return Me.tableSocialNetwork
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DemoStore6DataSet = CType(MyBase.Clone,DemoStore6DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AddOn")) Is Nothing) Then
                MyBase.Tables.Add(New AddOnDataTable(ds.Tables("AddOn")))
            End If
            If (Not (ds.Tables("Category")) Is Nothing) Then
                MyBase.Tables.Add(New CategoryDataTable(ds.Tables("Category")))
            End If
            If (Not (ds.Tables("CatExt")) Is Nothing) Then
                MyBase.Tables.Add(New CatExtDataTable(ds.Tables("CatExt")))
            End If
            If (Not (ds.Tables("Chats")) Is Nothing) Then
                MyBase.Tables.Add(New ChatsDataTable(ds.Tables("Chats")))
            End If
            If (Not (ds.Tables("Discounts")) Is Nothing) Then
                MyBase.Tables.Add(New DiscountsDataTable(ds.Tables("Discounts")))
            End If
            If (Not (ds.Tables("ExImages")) Is Nothing) Then
                MyBase.Tables.Add(New ExImagesDataTable(ds.Tables("ExImages")))
            End If
            If (Not (ds.Tables("ExPages")) Is Nothing) Then
                MyBase.Tables.Add(New ExPagesDataTable(ds.Tables("ExPages")))
            End If
            If (Not (ds.Tables("FormFields")) Is Nothing) Then
                MyBase.Tables.Add(New FormFieldsDataTable(ds.Tables("FormFields")))
            End If
            If (Not (ds.Tables("General")) Is Nothing) Then
                MyBase.Tables.Add(New GeneralDataTable(ds.Tables("General")))
            End If
            If (Not (ds.Tables("Images")) Is Nothing) Then
                MyBase.Tables.Add(New ImagesDataTable(ds.Tables("Images")))
            End If
            If (Not (ds.Tables("Locations")) Is Nothing) Then
                MyBase.Tables.Add(New LocationsDataTable(ds.Tables("Locations")))
            End If
            If (Not (ds.Tables("Options")) Is Nothing) Then
                MyBase.Tables.Add(New OptionsDataTable(ds.Tables("Options")))
            End If
            If (Not (ds.Tables("Orders")) Is Nothing) Then
                MyBase.Tables.Add(New OrdersDataTable(ds.Tables("Orders")))
            End If
            If (Not (ds.Tables("Products")) Is Nothing) Then
                MyBase.Tables.Add(New ProductsDataTable(ds.Tables("Products")))
            End If
            If (Not (ds.Tables("Related")) Is Nothing) Then
                MyBase.Tables.Add(New RelatedDataTable(ds.Tables("Related")))
            End If
            If (Not (ds.Tables("Shipping")) Is Nothing) Then
                MyBase.Tables.Add(New ShippingDataTable(ds.Tables("Shipping")))
            End If
            If (Not (ds.Tables("QueryProCatExt")) Is Nothing) Then
                MyBase.Tables.Add(New QueryProCatExtDataTable(ds.Tables("QueryProCatExt")))
            End If
            If (Not (ds.Tables("QueryRelated")) Is Nothing) Then
                MyBase.Tables.Add(New QueryRelatedDataTable(ds.Tables("QueryRelated")))
            End If
            If (Not (ds.Tables("SocialNetwork")) Is Nothing) Then
                MyBase.Tables.Add(New SocialNetworkDataTable(ds.Tables("SocialNetwork")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAddOn = CType(MyBase.Tables("AddOn"),AddOnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAddOn) Is Nothing) Then
                Me.tableAddOn.InitVars
            End If
        End If
        Me.tableCategory = CType(MyBase.Tables("Category"),CategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCategory) Is Nothing) Then
                Me.tableCategory.InitVars
            End If
        End If
        Me.tableCatExt = CType(MyBase.Tables("CatExt"),CatExtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCatExt) Is Nothing) Then
                Me.tableCatExt.InitVars
            End If
        End If
        Me.tableChats = CType(MyBase.Tables("Chats"),ChatsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChats) Is Nothing) Then
                Me.tableChats.InitVars
            End If
        End If
        Me.tableDiscounts = CType(MyBase.Tables("Discounts"),DiscountsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiscounts) Is Nothing) Then
                Me.tableDiscounts.InitVars
            End If
        End If
        Me.tableExImages = CType(MyBase.Tables("ExImages"),ExImagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExImages) Is Nothing) Then
                Me.tableExImages.InitVars
            End If
        End If
        Me.tableExPages = CType(MyBase.Tables("ExPages"),ExPagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExPages) Is Nothing) Then
                Me.tableExPages.InitVars
            End If
        End If
        Me.tableFormFields = CType(MyBase.Tables("FormFields"),FormFieldsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFormFields) Is Nothing) Then
                Me.tableFormFields.InitVars
            End If
        End If
        Me.tableGeneral = CType(MyBase.Tables("General"),GeneralDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeneral) Is Nothing) Then
                Me.tableGeneral.InitVars
            End If
        End If
        Me.tableImages = CType(MyBase.Tables("Images"),ImagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImages) Is Nothing) Then
                Me.tableImages.InitVars
            End If
        End If
        Me.tableLocations = CType(MyBase.Tables("Locations"),LocationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLocations) Is Nothing) Then
                Me.tableLocations.InitVars
            End If
        End If
        Me.tableOptions = CType(MyBase.Tables("Options"),OptionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOptions) Is Nothing) Then
                Me.tableOptions.InitVars
            End If
        End If
        Me.tableOrders = CType(MyBase.Tables("Orders"),OrdersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrders) Is Nothing) Then
                Me.tableOrders.InitVars
            End If
        End If
        Me.tableProducts = CType(MyBase.Tables("Products"),ProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProducts) Is Nothing) Then
                Me.tableProducts.InitVars
            End If
        End If
        Me.tableRelated = CType(MyBase.Tables("Related"),RelatedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelated) Is Nothing) Then
                Me.tableRelated.InitVars
            End If
        End If
        Me.tableShipping = CType(MyBase.Tables("Shipping"),ShippingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShipping) Is Nothing) Then
                Me.tableShipping.InitVars
            End If
        End If
        Me.tableQueryProCatExt = CType(MyBase.Tables("QueryProCatExt"),QueryProCatExtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQueryProCatExt) Is Nothing) Then
                Me.tableQueryProCatExt.InitVars
            End If
        End If
        Me.tableQueryRelated = CType(MyBase.Tables("QueryRelated"),QueryRelatedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQueryRelated) Is Nothing) Then
                Me.tableQueryRelated.InitVars
            End If
        End If
        Me.tableSocialNetwork = CType(MyBase.Tables("SocialNetwork"),SocialNetworkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSocialNetwork) Is Nothing) Then
                Me.tableSocialNetwork.InitVars
            End If
        End If
        Me.relationCategoryCatExt1 = Me.Relations("CategoryCatExt1")
        Me.relationProductsCatExt = Me.Relations("ProductsCatExt")
        Me.relationProductsExImages = Me.Relations("ProductsExImages")
        Me.relationProductsOptions = Me.Relations("ProductsOptions")
        Me.relationCategoryProducts = Me.Relations("CategoryProducts")
        Me.relationProductsRelated = Me.Relations("ProductsRelated")
        Me.relationProductsRelated1 = Me.Relations("ProductsRelated1")
    End Sub
    
End Class
