Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CatExtDataTable
        Inherits Global.System.Data.TypedTableBase(Of CatExtRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoryID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CatExtRow
            Get
                Return CType(Me.Rows(index),CatExtRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCatExtRow(ByVal row As CatExtRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCatExtRow(ByVal ID As Integer, ByVal CatPath As String, ByVal parentProductsRowByProductsCatExt As ProductsRow, ByVal parentCategoryRowByCategoryCatExt1 As CategoryRow) As CatExtRow
            Dim rowCatExtRow As CatExtRow = CType(Me.NewRow,CatExtRow)
            Dim columnValuesArray() As Object = New Object() {ID, CatPath, Nothing, Nothing}
            If (Not (parentProductsRowByProductsCatExt) Is Nothing) Then
                columnValuesArray(2) = parentProductsRowByProductsCatExt(0)
            End If
            If (Not (parentCategoryRowByCategoryCatExt1) Is Nothing) Then
                columnValuesArray(3) = parentCategoryRowByCategoryCatExt1(0)
            End If
            rowCatExtRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCatExtRow)
            Return rowCatExtRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As CatExtRow
            Return CType(Me.Rows.Find(New Object() {ID}),CatExtRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CatExtDataTable = CType(MyBase.Clone,CatExtDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CatExtDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCatPath = MyBase.Columns("CatPath")
            Me.columnProductID = MyBase.Columns("ProductID")
            Me.columnCategoryID = MyBase.Columns("CategoryID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCatPath = New Global.System.Data.DataColumn("CatPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatPath)
            Me.columnProductID = New Global.System.Data.DataColumn("ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductID)
            Me.columnCategoryID = New Global.System.Data.DataColumn("CategoryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoryID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnCatPath.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCatExtRow() As CatExtRow
            Return CType(Me.NewRow,CatExtRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CatExtRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CatExtRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CatExtRowChanged(Me, New CatExtRowChangeEvent(CType(e.Row,CatExtRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CatExtRowChanging(Me, New CatExtRowChangeEvent(CType(e.Row,CatExtRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CatExtRowDeleted(Me, New CatExtRowChangeEvent(CType(e.Row,CatExtRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CatExtRowDeleting(Me, New CatExtRowChangeEvent(CType(e.Row,CatExtRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCatExtRow(ByVal row As CatExtRow)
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
            attribute2.FixedValue = "CatExtDataTable"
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
    Partial Public Class ChatsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChatsRow)
        
        Private columnChatID As Global.System.Data.DataColumn
        
        Private columnMsnEnable As Global.System.Data.DataColumn
        
        Private columnMsnID As Global.System.Data.DataColumn
        
        Private columnMsn1Chat As Global.System.Data.DataColumn
        
        Private columnMsn2Chat As Global.System.Data.DataColumn
        
        Private columnMsn3Chat As Global.System.Data.DataColumn
        
        Private columnMsn4Chat As Global.System.Data.DataColumn
        
        Private columnAolEnable As Global.System.Data.DataColumn
        
        Private columnAolID As Global.System.Data.DataColumn
        
        Private columnAol1Chat As Global.System.Data.DataColumn
        
        Private columnAol2Chat As Global.System.Data.DataColumn
        
        Private columnAol3Chat As Global.System.Data.DataColumn
        
        Private columnAol4Chat As Global.System.Data.DataColumn
        
        Private columnGooEnable As Global.System.Data.DataColumn
        
        Private columnGooID As Global.System.Data.DataColumn
        
        Private columnGoo1Chat As Global.System.Data.DataColumn
        
        Private columnGoo2Chat As Global.System.Data.DataColumn
        
        Private columnGoo3Chat As Global.System.Data.DataColumn
        
        Private columnGoo4Chat As Global.System.Data.DataColumn
        
        Private columnSkyEnable As Global.System.Data.DataColumn
        
        Private columnSkyID As Global.System.Data.DataColumn
        
        Private columnSky1Chat As Global.System.Data.DataColumn
        
        Private columnSky2Chat As Global.System.Data.DataColumn
        
        Private columnSky3Chat As Global.System.Data.DataColumn
        
        Private columnSky4Chat As Global.System.Data.DataColumn
        
        Private columnYahEnable As Global.System.Data.DataColumn
        
        Private columnYahID As Global.System.Data.DataColumn
        
        Private columnYah1Chat As Global.System.Data.DataColumn
        
        Private columnYah2Chat As Global.System.Data.DataColumn
        
        Private columnYah3Chat As Global.System.Data.DataColumn
        
        Private columnYah4Chat As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Chats"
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
        Public ReadOnly Property ChatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChatID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MsnEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsnEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MsnIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msn1ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsn1Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msn2ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsn2Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msn3ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsn3Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msn4ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsn4Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AolEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAolEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AolIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAolID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Aol1ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAol1Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Aol2ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAol2Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Aol3ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAol3Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Aol4ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAol4Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GooEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGooEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GooIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGooID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Goo1ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGoo1Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Goo2ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGoo2Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Goo3ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGoo3Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Goo4ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGoo4Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SkyEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkyEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SkyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sky1ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSky1Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sky2ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSky2Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sky3ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSky3Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sky4ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSky4Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YahEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYahEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YahIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYahID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Yah1ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYah1Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Yah2ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYah2Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Yah3ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYah3Chat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Yah4ChatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYah4Chat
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ChatsRow
            Get
                Return CType(Me.Rows(index),ChatsRow)
            End Get
        End Property
        
        Public Event ChatsRowChanging As ChatsRowChangeEventHandler
        
        Public Event ChatsRowChanged As ChatsRowChangeEventHandler
        
        Public Event ChatsRowDeleting As ChatsRowChangeEventHandler
        
        Public Event ChatsRowDeleted As ChatsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddChatsRow(ByVal row As ChatsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddChatsRow( _
                    ByVal ChatID As Integer,  _
                    ByVal MsnEnable As Boolean,  _
                    ByVal MsnID As String,  _
                    ByVal Msn1Chat As Boolean,  _
                    ByVal Msn2Chat As Boolean,  _
                    ByVal Msn3Chat As Boolean,  _
                    ByVal Msn4Chat As Boolean,  _
                    ByVal AolEnable As Boolean,  _
                    ByVal AolID As String,  _
                    ByVal Aol1Chat As Boolean,  _
                    ByVal Aol2Chat As Boolean,  _
                    ByVal Aol3Chat As Boolean,  _
                    ByVal Aol4Chat As Boolean,  _
                    ByVal GooEnable As Boolean,  _
                    ByVal GooID As String,  _
                    ByVal Goo1Chat As Boolean,  _
                    ByVal Goo2Chat As Boolean,  _
                    ByVal Goo3Chat As Boolean,  _
                    ByVal Goo4Chat As Boolean,  _
                    ByVal SkyEnable As Boolean,  _
                    ByVal SkyID As String,  _
                    ByVal Sky1Chat As Boolean,  _
                    ByVal Sky2Chat As Boolean,  _
                    ByVal Sky3Chat As Boolean,  _
                    ByVal Sky4Chat As Boolean,  _
                    ByVal YahEnable As Boolean,  _
                    ByVal YahID As String,  _
                    ByVal Yah1Chat As Boolean,  _
                    ByVal Yah2Chat As Boolean,  _
                    ByVal Yah3Chat As Boolean,  _
                    ByVal Yah4Chat As Boolean) As ChatsRow
            Dim rowChatsRow As ChatsRow = CType(Me.NewRow,ChatsRow)
            Dim columnValuesArray() As Object = New Object() {ChatID, MsnEnable, MsnID, Msn1Chat, Msn2Chat, Msn3Chat, Msn4Chat, AolEnable, AolID, Aol1Chat, Aol2Chat, Aol3Chat, Aol4Chat, GooEnable, GooID, Goo1Chat, Goo2Chat, Goo3Chat, Goo4Chat, SkyEnable, SkyID, Sky1Chat, Sky2Chat, Sky3Chat, Sky4Chat, YahEnable, YahID, Yah1Chat, Yah2Chat, Yah3Chat, Yah4Chat}
            rowChatsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowChatsRow)
            Return rowChatsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByChatID(ByVal ChatID As Integer) As ChatsRow
            Return CType(Me.Rows.Find(New Object() {ChatID}),ChatsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChatsDataTable = CType(MyBase.Clone,ChatsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChatsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnChatID = MyBase.Columns("ChatID")
            Me.columnMsnEnable = MyBase.Columns("MsnEnable")
            Me.columnMsnID = MyBase.Columns("MsnID")
            Me.columnMsn1Chat = MyBase.Columns("Msn1Chat")
            Me.columnMsn2Chat = MyBase.Columns("Msn2Chat")
            Me.columnMsn3Chat = MyBase.Columns("Msn3Chat")
            Me.columnMsn4Chat = MyBase.Columns("Msn4Chat")
            Me.columnAolEnable = MyBase.Columns("AolEnable")
            Me.columnAolID = MyBase.Columns("AolID")
            Me.columnAol1Chat = MyBase.Columns("Aol1Chat")
            Me.columnAol2Chat = MyBase.Columns("Aol2Chat")
            Me.columnAol3Chat = MyBase.Columns("Aol3Chat")
            Me.columnAol4Chat = MyBase.Columns("Aol4Chat")
            Me.columnGooEnable = MyBase.Columns("GooEnable")
            Me.columnGooID = MyBase.Columns("GooID")
            Me.columnGoo1Chat = MyBase.Columns("Goo1Chat")
            Me.columnGoo2Chat = MyBase.Columns("Goo2Chat")
            Me.columnGoo3Chat = MyBase.Columns("Goo3Chat")
            Me.columnGoo4Chat = MyBase.Columns("Goo4Chat")
            Me.columnSkyEnable = MyBase.Columns("SkyEnable")
            Me.columnSkyID = MyBase.Columns("SkyID")
            Me.columnSky1Chat = MyBase.Columns("Sky1Chat")
            Me.columnSky2Chat = MyBase.Columns("Sky2Chat")
            Me.columnSky3Chat = MyBase.Columns("Sky3Chat")
            Me.columnSky4Chat = MyBase.Columns("Sky4Chat")
            Me.columnYahEnable = MyBase.Columns("YahEnable")
            Me.columnYahID = MyBase.Columns("YahID")
            Me.columnYah1Chat = MyBase.Columns("Yah1Chat")
            Me.columnYah2Chat = MyBase.Columns("Yah2Chat")
            Me.columnYah3Chat = MyBase.Columns("Yah3Chat")
            Me.columnYah4Chat = MyBase.Columns("Yah4Chat")
        End Sub
        
    End Class
    
End Class
