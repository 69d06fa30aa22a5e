Option Strict Off
Option Explicit On

Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ExPagesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ExPagesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ExPagesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnDisableLink = MyBase.Columns("DisableLink")
            Me.columnName = MyBase.Columns("Name")
            Me.columnType = MyBase.Columns("Type")
            Me.columnURL = MyBase.Columns("URL")
            Me.columnHTML = MyBase.Columns("HTML")
            Me.columnPageText = MyBase.Columns("PageText")
            Me.columnHyperlink = MyBase.Columns("Hyperlink")
            Me.columnLinkType = MyBase.Columns("LinkType")
            Me.columnTopLink = MyBase.Columns("TopLink")
            Me.columnIcon = MyBase.Columns("Icon")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnSubject = MyBase.Columns("Subject")
            Me.columnConfURL = MyBase.Columns("ConfURL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnDisableLink = New Global.System.Data.DataColumn("DisableLink", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisableLink)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnURL = New Global.System.Data.DataColumn("URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURL)
            Me.columnHTML = New Global.System.Data.DataColumn("HTML", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTML)
            Me.columnPageText = New Global.System.Data.DataColumn("PageText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageText)
            Me.columnHyperlink = New Global.System.Data.DataColumn("Hyperlink", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyperlink)
            Me.columnLinkType = New Global.System.Data.DataColumn("LinkType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkType)
            Me.columnTopLink = New Global.System.Data.DataColumn("TopLink", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTopLink)
            Me.columnIcon = New Global.System.Data.DataColumn("Icon", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIcon)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnSubject = New Global.System.Data.DataColumn("Subject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubject)
            Me.columnConfURL = New Global.System.Data.DataColumn("ConfURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfURL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnName.MaxLength = 100
            Me.columnType.MaxLength = 50
            Me.columnURL.MaxLength = 250
            Me.columnPageText.MaxLength = 536870910
            Me.columnLinkType.MaxLength = 50
            Me.columnEmail.MaxLength = 100
            Me.columnSubject.MaxLength = 250
            Me.columnConfURL.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewExPagesRow() As ExPagesRow
            Return CType(Me.NewRow,ExPagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ExPagesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ExPagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ExPagesRowChanged(Me, New ExPagesRowChangeEvent(CType(e.Row,ExPagesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ExPagesRowChanging(Me, New ExPagesRowChangeEvent(CType(e.Row,ExPagesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ExPagesRowDeleted(Me, New ExPagesRowChangeEvent(CType(e.Row,ExPagesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ExPagesRowDeleting(Me, New ExPagesRowChangeEvent(CType(e.Row,ExPagesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveExPagesRow(ByVal row As ExPagesRow)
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
            attribute2.FixedValue = "ExPagesDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FormFieldsDataTable
        Inherits Global.System.Data.TypedTableBase(Of FormFieldsRow)
        
        Private columnFormFieldsID As Global.System.Data.DataColumn
        
        Private columnFieldName1 As Global.System.Data.DataColumn
        
        Private columnFieldName2 As Global.System.Data.DataColumn
        
        Private columnFieldName3 As Global.System.Data.DataColumn
        
        Private columnFieldName4 As Global.System.Data.DataColumn
        
        Private columnFieldName5 As Global.System.Data.DataColumn
        
        Private columnFieldName6 As Global.System.Data.DataColumn
        
        Private columnFieldName7 As Global.System.Data.DataColumn
        
        Private columnFieldName8 As Global.System.Data.DataColumn
        
        Private columnFieldSize1 As Global.System.Data.DataColumn
        
        Private columnFieldSize2 As Global.System.Data.DataColumn
        
        Private columnFieldSize3 As Global.System.Data.DataColumn
        
        Private columnFieldSize4 As Global.System.Data.DataColumn
        
        Private columnFieldSize5 As Global.System.Data.DataColumn
        
        Private columnFieldSize6 As Global.System.Data.DataColumn
        
        Private columnFieldSize7 As Global.System.Data.DataColumn
        
        Private columnFieldSize8 As Global.System.Data.DataColumn
        
        Private columnFieldEnable1 As Global.System.Data.DataColumn
        
        Private columnFieldEnable2 As Global.System.Data.DataColumn
        
        Private columnFieldEnable3 As Global.System.Data.DataColumn
        
        Private columnFieldEnable4 As Global.System.Data.DataColumn
        
        Private columnFieldEnable5 As Global.System.Data.DataColumn
        
        Private columnFieldEnable6 As Global.System.Data.DataColumn
        
        Private columnFieldEnable7 As Global.System.Data.DataColumn
        
        Private columnFieldEnable8 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FormFields"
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
        Public ReadOnly Property FormFieldsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormFieldsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldName4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldName4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldName5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldName5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldName6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldName6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldName7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldName7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldName8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldName8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldSize1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldSize1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldSize2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldSize2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldSize3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldSize3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldSize4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldSize4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldSize5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldSize5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldSize6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldSize6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldSize7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldSize7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldSize8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldSize8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldEnable1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldEnable1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldEnable2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldEnable2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldEnable3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldEnable3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldEnable4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldEnable4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldEnable5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldEnable5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldEnable6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldEnable6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldEnable7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldEnable7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldEnable8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldEnable8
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FormFieldsRow
            Get
                Return CType(Me.Rows(index),FormFieldsRow)
            End Get
        End Property
        
        Public Event FormFieldsRowChanging As FormFieldsRowChangeEventHandler
        
        Public Event FormFieldsRowChanged As FormFieldsRowChangeEventHandler
        
        Public Event FormFieldsRowDeleting As FormFieldsRowChangeEventHandler
        
        Public Event FormFieldsRowDeleted As FormFieldsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFormFieldsRow(ByVal row As FormFieldsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFormFieldsRow( _
                    ByVal FormFieldsID As Integer,  _
                    ByVal FieldName1 As String,  _
                    ByVal FieldName2 As String,  _
                    ByVal FieldName3 As String,  _
                    ByVal FieldName4 As String,  _
                    ByVal FieldName5 As String,  _
                    ByVal FieldName6 As String,  _
                    ByVal FieldName7 As String,  _
                    ByVal FieldName8 As String,  _
                    ByVal FieldSize1 As Integer,  _
                    ByVal FieldSize2 As Integer,  _
                    ByVal FieldSize3 As Integer,  _
                    ByVal FieldSize4 As Integer,  _
                    ByVal FieldSize5 As Integer,  _
                    ByVal FieldSize6 As Integer,  _
                    ByVal FieldSize7 As Integer,  _
                    ByVal FieldSize8 As Integer,  _
                    ByVal FieldEnable1 As Boolean,  _
                    ByVal FieldEnable2 As Boolean,  _
                    ByVal FieldEnable3 As Boolean,  _
                    ByVal FieldEnable4 As Boolean,  _
                    ByVal FieldEnable5 As Boolean,  _
                    ByVal FieldEnable6 As Boolean,  _
                    ByVal FieldEnable7 As Boolean,  _
                    ByVal FieldEnable8 As Boolean) As FormFieldsRow
            Dim rowFormFieldsRow As FormFieldsRow = CType(Me.NewRow,FormFieldsRow)
            Dim columnValuesArray() As Object = New Object() {FormFieldsID, FieldName1, FieldName2, FieldName3, FieldName4, FieldName5, FieldName6, FieldName7, FieldName8, FieldSize1, FieldSize2, FieldSize3, FieldSize4, FieldSize5, FieldSize6, FieldSize7, FieldSize8, FieldEnable1, FieldEnable2, FieldEnable3, FieldEnable4, FieldEnable5, FieldEnable6, FieldEnable7, FieldEnable8}
            rowFormFieldsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFormFieldsRow)
            Return rowFormFieldsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByFormFieldsID(ByVal FormFieldsID As Integer) As FormFieldsRow
            Return CType(Me.Rows.Find(New Object() {FormFieldsID}),FormFieldsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FormFieldsDataTable = CType(MyBase.Clone,FormFieldsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FormFieldsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFormFieldsID = MyBase.Columns("FormFieldsID")
            Me.columnFieldName1 = MyBase.Columns("FieldName1")
            Me.columnFieldName2 = MyBase.Columns("FieldName2")
            Me.columnFieldName3 = MyBase.Columns("FieldName3")
            Me.columnFieldName4 = MyBase.Columns("FieldName4")
            Me.columnFieldName5 = MyBase.Columns("FieldName5")
            Me.columnFieldName6 = MyBase.Columns("FieldName6")
            Me.columnFieldName7 = MyBase.Columns("FieldName7")
            Me.columnFieldName8 = MyBase.Columns("FieldName8")
            Me.columnFieldSize1 = MyBase.Columns("FieldSize1")
            Me.columnFieldSize2 = MyBase.Columns("FieldSize2")
            Me.columnFieldSize3 = MyBase.Columns("FieldSize3")
            Me.columnFieldSize4 = MyBase.Columns("FieldSize4")
            Me.columnFieldSize5 = MyBase.Columns("FieldSize5")
            Me.columnFieldSize6 = MyBase.Columns("FieldSize6")
            Me.columnFieldSize7 = MyBase.Columns("FieldSize7")
            Me.columnFieldSize8 = MyBase.Columns("FieldSize8")
            Me.columnFieldEnable1 = MyBase.Columns("FieldEnable1")
            Me.columnFieldEnable2 = MyBase.Columns("FieldEnable2")
            Me.columnFieldEnable3 = MyBase.Columns("FieldEnable3")
            Me.columnFieldEnable4 = MyBase.Columns("FieldEnable4")
            Me.columnFieldEnable5 = MyBase.Columns("FieldEnable5")
            Me.columnFieldEnable6 = MyBase.Columns("FieldEnable6")
            Me.columnFieldEnable7 = MyBase.Columns("FieldEnable7")
            Me.columnFieldEnable8 = MyBase.Columns("FieldEnable8")
        End Sub
        
    End Class
    
End Class
