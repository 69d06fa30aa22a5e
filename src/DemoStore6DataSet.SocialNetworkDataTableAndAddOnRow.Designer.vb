Option Strict Off
Option Explicit On

Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SocialNetworkDataTable
        Inherits Global.System.Data.TypedTableBase(Of SocialNetworkRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSocialNetworkRow(ByVal SocialNetworkID As Integer, ByVal FB_Enable As Boolean, ByVal FB_LayoutStyle As String, ByVal FB_VerbDisplay As String, ByVal FB_ColorScheme As String, ByVal TW_Enable As Boolean, ByVal TW_via As String, ByVal TW_text As String, ByVal TW_related As String, ByVal TW_count As String, ByVal txt_extra0 As String, ByVal txt_extra1 As String, ByVal txt_extra2 As String, ByVal txt_extra3 As String, ByVal txt_extra4 As String, ByVal txt_extra5 As String, ByVal txt_extra6 As String, ByVal txt_extra7 As String, ByVal txt_extra8 As String, ByVal txt_extra9 As String, ByVal boo_extra0 As Boolean, ByVal boo_extra1 As Boolean, ByVal boo_extra2 As Boolean, ByVal boo_extra3 As Boolean, ByVal boo_extra4 As Boolean, ByVal FB_Width As String, ByVal FB_ShowFaces As Boolean, ByVal FB_Font As String) As SocialNetworkRow
            Dim rowSocialNetworkRow As SocialNetworkRow = CType(Me.NewRow,SocialNetworkRow)
            Dim columnValuesArray() As Object = New Object() {SocialNetworkID, FB_Enable, FB_LayoutStyle, FB_VerbDisplay, FB_ColorScheme, TW_Enable, TW_via, TW_text, TW_related, TW_count, txt_extra0, txt_extra1, txt_extra2, txt_extra3, txt_extra4, txt_extra5, txt_extra6, txt_extra7, txt_extra8, txt_extra9, boo_extra0, boo_extra1, boo_extra2, boo_extra3, boo_extra4, FB_Width, FB_ShowFaces, FB_Font}
            rowSocialNetworkRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSocialNetworkRow)
            Return rowSocialNetworkRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySocialNetworkID(ByVal SocialNetworkID As Integer) As SocialNetworkRow
            Return CType(Me.Rows.Find(New Object() {SocialNetworkID}),SocialNetworkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SocialNetworkDataTable = CType(MyBase.Clone,SocialNetworkDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SocialNetworkDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSocialNetworkID = MyBase.Columns("SocialNetworkID")
            Me.columnFB_Enable = MyBase.Columns("FB_Enable")
            Me.columnFB_LayoutStyle = MyBase.Columns("FB_LayoutStyle")
            Me.columnFB_VerbDisplay = MyBase.Columns("FB_VerbDisplay")
            Me.columnFB_ColorScheme = MyBase.Columns("FB_ColorScheme")
            Me.columnTW_Enable = MyBase.Columns("TW_Enable")
            Me.columnTW_via = MyBase.Columns("TW_via")
            Me.columnTW_text = MyBase.Columns("TW_text")
            Me.columnTW_related = MyBase.Columns("TW_related")
            Me.columnTW_count = MyBase.Columns("TW_count")
            Me.columntxt_extra0 = MyBase.Columns("txt_extra0")
            Me.columntxt_extra1 = MyBase.Columns("txt_extra1")
            Me.columntxt_extra2 = MyBase.Columns("txt_extra2")
            Me.columntxt_extra3 = MyBase.Columns("txt_extra3")
            Me.columntxt_extra4 = MyBase.Columns("txt_extra4")
            Me.columntxt_extra5 = MyBase.Columns("txt_extra5")
            Me.columntxt_extra6 = MyBase.Columns("txt_extra6")
            Me.columntxt_extra7 = MyBase.Columns("txt_extra7")
            Me.columntxt_extra8 = MyBase.Columns("txt_extra8")
            Me.columntxt_extra9 = MyBase.Columns("txt_extra9")
            Me.columnboo_extra0 = MyBase.Columns("boo_extra0")
            Me.columnboo_extra1 = MyBase.Columns("boo_extra1")
            Me.columnboo_extra2 = MyBase.Columns("boo_extra2")
            Me.columnboo_extra3 = MyBase.Columns("boo_extra3")
            Me.columnboo_extra4 = MyBase.Columns("boo_extra4")
            Me.columnFB_Width = MyBase.Columns("FB_Width")
            Me.columnFB_ShowFaces = MyBase.Columns("FB_ShowFaces")
            Me.columnFB_Font = MyBase.Columns("FB_Font")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSocialNetworkID = New Global.System.Data.DataColumn("SocialNetworkID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialNetworkID)
            Me.columnFB_Enable = New Global.System.Data.DataColumn("FB_Enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB_Enable)
            Me.columnFB_LayoutStyle = New Global.System.Data.DataColumn("FB_LayoutStyle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB_LayoutStyle)
            Me.columnFB_VerbDisplay = New Global.System.Data.DataColumn("FB_VerbDisplay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB_VerbDisplay)
            Me.columnFB_ColorScheme = New Global.System.Data.DataColumn("FB_ColorScheme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB_ColorScheme)
            Me.columnTW_Enable = New Global.System.Data.DataColumn("TW_Enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTW_Enable)
            Me.columnTW_via = New Global.System.Data.DataColumn("TW_via", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTW_via)
            Me.columnTW_text = New Global.System.Data.DataColumn("TW_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTW_text)
            Me.columnTW_related = New Global.System.Data.DataColumn("TW_related", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTW_related)
            Me.columnTW_count = New Global.System.Data.DataColumn("TW_count", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTW_count)
            Me.columntxt_extra0 = New Global.System.Data.DataColumn("txt_extra0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt_extra0)
            Me.columntxt_extra1 = New Global.System.Data.DataColumn("txt_extra1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt_extra1)
            Me.columntxt_extra2 = New Global.System.Data.DataColumn("txt_extra2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt_extra2)
            Me.columntxt_extra3 = New Global.System.Data.DataColumn("txt_extra3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt_extra3)
            Me.columntxt_extra4 = New Global.System.Data.DataColumn("txt_extra4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt_extra4)
            Me.columntxt_extra5 = New Global.System.Data.DataColumn("txt_extra5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt_extra5)
            Me.columntxt_extra6 = New Global.System.Data.DataColumn("txt_extra6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt_extra6)
            Me.columntxt_extra7 = New Global.System.Data.DataColumn("txt_extra7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt_extra7)
            Me.columntxt_extra8 = New Global.System.Data.DataColumn("txt_extra8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt_extra8)
            Me.columntxt_extra9 = New Global.System.Data.DataColumn("txt_extra9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt_extra9)
            Me.columnboo_extra0 = New Global.System.Data.DataColumn("boo_extra0", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboo_extra0)
            Me.columnboo_extra1 = New Global.System.Data.DataColumn("boo_extra1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboo_extra1)
            Me.columnboo_extra2 = New Global.System.Data.DataColumn("boo_extra2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboo_extra2)
            Me.columnboo_extra3 = New Global.System.Data.DataColumn("boo_extra3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboo_extra3)
            Me.columnboo_extra4 = New Global.System.Data.DataColumn("boo_extra4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboo_extra4)
            Me.columnFB_Width = New Global.System.Data.DataColumn("FB_Width", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB_Width)
            Me.columnFB_ShowFaces = New Global.System.Data.DataColumn("FB_ShowFaces", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB_ShowFaces)
            Me.columnFB_Font = New Global.System.Data.DataColumn("FB_Font", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB_Font)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSocialNetworkID}, true))
            Me.columnSocialNetworkID.AllowDBNull = false
            Me.columnSocialNetworkID.Unique = true
            Me.columnFB_LayoutStyle.MaxLength = 50
            Me.columnFB_VerbDisplay.MaxLength = 50
            Me.columnFB_ColorScheme.MaxLength = 50
            Me.columnTW_via.MaxLength = 50
            Me.columnTW_text.MaxLength = 50
            Me.columnTW_related.MaxLength = 50
            Me.columnTW_count.MaxLength = 50
            Me.columntxt_extra0.MaxLength = 50
            Me.columntxt_extra1.MaxLength = 50
            Me.columntxt_extra2.MaxLength = 50
            Me.columntxt_extra3.MaxLength = 50
            Me.columntxt_extra4.MaxLength = 50
            Me.columntxt_extra5.MaxLength = 50
            Me.columntxt_extra6.MaxLength = 50
            Me.columntxt_extra7.MaxLength = 50
            Me.columntxt_extra8.MaxLength = 50
            Me.columntxt_extra9.MaxLength = 50
            Me.columnFB_Width.MaxLength = 50
            Me.columnFB_Font.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSocialNetworkRow() As SocialNetworkRow
            Return CType(Me.NewRow,SocialNetworkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SocialNetworkRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SocialNetworkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SocialNetworkRowChangedEvent) Is Nothing) Then
                RaiseEvent SocialNetworkRowChanged(Me, New SocialNetworkRowChangeEvent(CType(e.Row,SocialNetworkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SocialNetworkRowChangingEvent) Is Nothing) Then
                RaiseEvent SocialNetworkRowChanging(Me, New SocialNetworkRowChangeEvent(CType(e.Row,SocialNetworkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SocialNetworkRowDeletedEvent) Is Nothing) Then
                RaiseEvent SocialNetworkRowDeleted(Me, New SocialNetworkRowChangeEvent(CType(e.Row,SocialNetworkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SocialNetworkRowDeletingEvent) Is Nothing) Then
                RaiseEvent SocialNetworkRowDeleting(Me, New SocialNetworkRowChangeEvent(CType(e.Row,SocialNetworkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSocialNetworkRow(ByVal row As SocialNetworkRow)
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
            attribute2.FixedValue = "SocialNetworkDataTable"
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
        
        Private Sub SocialNetworkDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.FB_EnableColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AddOnRow
        Inherits Global.System.Data.DataRow
        
        Private tableAddOn As AddOnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAddOn = CType(Me.Table,AddOnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddOnID() As Integer
            Get
                Return CType(Me(Me.tableAddOn.AddOnIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAddOn.AddOnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlashEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAddOn.FlashEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlashEnable' in table 'AddOn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddOn.FlashEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlashName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddOn.FlashNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlashName' in table 'AddOn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddOn.FlashNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlashEnableSize() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAddOn.FlashEnableSizeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlashEnableSize' in table 'AddOn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddOn.FlashEnableSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlashWidth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAddOn.FlashWidthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlashWidth' in table 'AddOn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddOn.FlashWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlashHeight() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAddOn.FlashHeightColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlashHeight' in table 'AddOn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddOn.FlashHeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlashEnableBgColor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAddOn.FlashEnableBgColorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlashEnableBgColor' in table 'AddOn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddOn.FlashEnableBgColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlashBgColor() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddOn.FlashBgColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlashBgColor' in table 'AddOn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddOn.FlashBgColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ScriptType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddOn.ScriptTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScriptType' in table 'AddOn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddOn.ScriptTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ServerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddOn.ServerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServerName' in table 'AddOn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddOn.ServerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Username() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddOn.UsernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Username' in table 'AddOn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddOn.UsernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddOn.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'AddOn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddOn.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableMarquee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAddOn.EnableMarqueeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableMarquee' in table 'AddOn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddOn.EnableMarqueeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MarqueeText() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddOn.MarqueeTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarqueeText' in table 'AddOn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddOn.MarqueeTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MarqueeOption() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddOn.MarqueeOptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarqueeOption' in table 'AddOn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddOn.MarqueeOptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlashEnableNull() As Boolean
            Return Me.IsNull(Me.tableAddOn.FlashEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlashEnableNull()
            Me(Me.tableAddOn.FlashEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlashNameNull() As Boolean
            Return Me.IsNull(Me.tableAddOn.FlashNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlashNameNull()
            Me(Me.tableAddOn.FlashNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlashEnableSizeNull() As Boolean
            Return Me.IsNull(Me.tableAddOn.FlashEnableSizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlashEnableSizeNull()
            Me(Me.tableAddOn.FlashEnableSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlashWidthNull() As Boolean
            Return Me.IsNull(Me.tableAddOn.FlashWidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlashWidthNull()
            Me(Me.tableAddOn.FlashWidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlashHeightNull() As Boolean
            Return Me.IsNull(Me.tableAddOn.FlashHeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlashHeightNull()
            Me(Me.tableAddOn.FlashHeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlashEnableBgColorNull() As Boolean
            Return Me.IsNull(Me.tableAddOn.FlashEnableBgColorColumn)
        End Function
        
    End Class
    
End Class
