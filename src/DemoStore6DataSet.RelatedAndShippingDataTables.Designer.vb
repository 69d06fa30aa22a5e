Option Strict Off
Option Explicit On

Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RelatedDataTable
        Inherits Global.System.Data.TypedTableBase(Of RelatedRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DemoStore6DataSet = New DemoStore6DataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RelatedDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class ShippingDataTable
        Inherits Global.System.Data.TypedTableBase(Of ShippingRow)
        
        Private columnShippingID As Global.System.Data.DataColumn
        
        Private columnTypeShipping As Global.System.Data.DataColumn
        
        Private columnHandlingFee As Global.System.Data.DataColumn
        
        Private columnMin0Method As Global.System.Data.DataColumn
        
        Private columnMin1Method As Global.System.Data.DataColumn
        
        Private columnMin2Method As Global.System.Data.DataColumn
        
        Private columnMin3Method As Global.System.Data.DataColumn
        
        Private columnMin4Method As Global.System.Data.DataColumn
        
        Private columnMin5Method As Global.System.Data.DataColumn
        
        Private columnMax0Method As Global.System.Data.DataColumn
        
        Private columnMax1Method As Global.System.Data.DataColumn
        
        Private columnMax2Method As Global.System.Data.DataColumn
        
        Private columnMax3Method As Global.System.Data.DataColumn
        
        Private columnMax4Method As Global.System.Data.DataColumn
        
        Private columnMax5Method As Global.System.Data.DataColumn
        
        Private columnFree0Method As Global.System.Data.DataColumn
        
        Private columnFree1Method As Global.System.Data.DataColumn
        
        Private columnFree2Method As Global.System.Data.DataColumn
        
        Private columnFree3Method As Global.System.Data.DataColumn
        
        Private columnFree4Method As Global.System.Data.DataColumn
        
        Private columnFree5Method As Global.System.Data.DataColumn
        
        Private columnEnable2Method As Global.System.Data.DataColumn
        
        Private columnEnable3Method As Global.System.Data.DataColumn
        
        Private columnEnable4Method As Global.System.Data.DataColumn
        
        Private columnEnable5Method As Global.System.Data.DataColumn
        
        Private columnMethod1Name As Global.System.Data.DataColumn
        
        Private columnMethod2Name As Global.System.Data.DataColumn
        
        Private columnMethod3Name As Global.System.Data.DataColumn
        
        Private columnMethod4Name As Global.System.Data.DataColumn
        
        Private columnMethod5Name As Global.System.Data.DataColumn
        
        Private columnShRangeType As Global.System.Data.DataColumn
        
        Private columnSh0TableBox As Global.System.Data.DataColumn
        
        Private columnSh1TableBox As Global.System.Data.DataColumn
        
        Private columnSh2TableBox As Global.System.Data.DataColumn
        
        Private columnSh3TableBox As Global.System.Data.DataColumn
        
        Private columnSh4TableBox As Global.System.Data.DataColumn
        
        Private columnSh5TableBox As Global.System.Data.DataColumn
        
        Private columnSh6TableBox As Global.System.Data.DataColumn
        
        Private columnSh7TableBox As Global.System.Data.DataColumn
        
        Private columnSh8TableBox As Global.System.Data.DataColumn
        
        Private columnSh9TableBox As Global.System.Data.DataColumn
        
        Private columnSh10TableBox As Global.System.Data.DataColumn
        
        Private columnUPS0 As Global.System.Data.DataColumn
        
        Private columnUPS1 As Global.System.Data.DataColumn
        
        Private columnUPS2 As Global.System.Data.DataColumn
        
        Private columnUPS3 As Global.System.Data.DataColumn
        
        Private columnUPS4 As Global.System.Data.DataColumn
        
        Private columnUPS5 As Global.System.Data.DataColumn
        
        Private columnUSPS0 As Global.System.Data.DataColumn
        
        Private columnUSPS1 As Global.System.Data.DataColumn
        
        Private columnUSPS2 As Global.System.Data.DataColumn
        
        Private columnUSPS3 As Global.System.Data.DataColumn
        
        Private columnUSPS4 As Global.System.Data.DataColumn
        
        Private columnUSPS5 As Global.System.Data.DataColumn
        
        Private columnFEDEX0 As Global.System.Data.DataColumn
        
        Private columnFEDEX1 As Global.System.Data.DataColumn
        
        Private columnPAC As Global.System.Data.DataColumn
        
        Private columnSEDEX As Global.System.Data.DataColumn
        
        Private columnSEDEX10 As Global.System.Data.DataColumn
        
        Private columnSEDEXCobrar As Global.System.Data.DataColumn
        
        Private columnSEDEXHOJE As Global.System.Data.DataColumn
        
        Private columneSEDEX As Global.System.Data.DataColumn
        
        Private columnMALOTE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Shipping"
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
        Public ReadOnly Property ShippingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShippingID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeShipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HandlingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandlingFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Min0MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMin0Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Min1MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMin1Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Min2MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMin2Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Min3MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMin3Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Min4MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMin4Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Min5MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMin5Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Max0MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMax0Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Max1MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMax1Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Max2MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMax2Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Max3MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMax3Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Max4MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMax4Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Max5MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMax5Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Free0MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFree0Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Free1MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFree1Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Free2MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFree2Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Free3MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFree3Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Free4MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFree4Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Free5MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFree5Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enable2MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable2Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enable3MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable3Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enable4MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable4Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enable5MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable5Method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Method1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod1Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Method2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod2Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Method3NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod3Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Method4NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod4Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Method5NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod5Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShRangeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShRangeType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sh0TableBoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSh0TableBox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sh1TableBoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSh1TableBox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sh2TableBoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSh2TableBox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sh3TableBoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSh3TableBox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sh4TableBoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSh4TableBox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sh5TableBoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSh5TableBox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sh6TableBoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSh6TableBox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sh7TableBoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSh7TableBox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sh8TableBoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSh8TableBox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sh9TableBoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSh9TableBox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sh10TableBoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSh10TableBox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UPS0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPS0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UPS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPS1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UPS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPS2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UPS3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPS3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UPS4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPS4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UPS5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPS5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USPS0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSPS0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USPS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSPS1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USPS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSPS2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USPS3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSPS3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USPS4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSPS4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USPS5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSPS5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FEDEX0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEDEX0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FEDEX1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEDEX1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEDEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEDEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEDEX10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEDEX10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEDEXCobrarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEDEXCobrar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEDEXHOJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEDEXHOJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eSEDEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneSEDEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MALOTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMALOTE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ShippingRow
            Get
                Return CType(Me.Rows(index),ShippingRow)
            End Get
        End Property
        
        Public Event ShippingRowChanging As ShippingRowChangeEventHandler
        
        Public Event ShippingRowChanged As ShippingRowChangeEventHandler
        
        Public Event ShippingRowDeleting As ShippingRowChangeEventHandler
        
        Public Event ShippingRowDeleted As ShippingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddShippingRow(ByVal row As ShippingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddShippingRow( _
                    ByVal ShippingID As Integer,  _
                    ByVal TypeShipping As Double,  _
                    ByVal HandlingFee As Double,  _
                    ByVal Min0Method As Double,  _
                    ByVal Min1Method As Double,  _
                    ByVal Min2Method As Double,  _
                    ByVal Min3Method As Double,  _
                    ByVal Min4Method As Double,  _
                    ByVal Min5Method As Double,  _
                    ByVal Max0Method As Double,  _
                    ByVal Max1Method As Double,  _
                    ByVal Max2Method As Double,  _
                    ByVal Max3Method As Double,  _
                    ByVal Max4Method As Double,  _
                    ByVal Max5Method As Double,  _
                    ByVal Free0Method As Double,  _
                    ByVal Free1Method As Double,  _
                    ByVal Free2Method As Double,  _
                    ByVal Free3Method As Double,  _
                    ByVal Free4Method As Double,  _
                    ByVal Free5Method As Double,  _
                    ByVal Enable2Method As Boolean,  _
                    ByVal Enable3Method As Boolean,  _
                    ByVal Enable4Method As Boolean,  _
                    ByVal Enable5Method As Boolean,  _
                    ByVal Method1Name As String,  _
                    ByVal Method2Name As String,  _
                    ByVal Method3Name As String,  _
                    ByVal Method4Name As String,  _
                    ByVal Method5Name As String,  _
                    ByVal ShRangeType As String,  _
                    ByVal Sh0TableBox As Double,  _
                    ByVal Sh1TableBox As Double,  _
                    ByVal Sh2TableBox As Double,  _
                    ByVal Sh3TableBox As Double,  _
                    ByVal Sh4TableBox As Double,  _
                    ByVal Sh5TableBox As Double,  _
                    ByVal Sh6TableBox As Double,  _
                    ByVal Sh7TableBox As Double,  _
                    ByVal Sh8TableBox As Double,  _
                    ByVal Sh9TableBox As Double,  _
                    ByVal Sh10TableBox As Double,  _
                    ByVal UPS0 As Boolean,  _
                    ByVal UPS1 As Boolean,  _
                    ByVal UPS2 As Boolean,  _
                    ByVal UPS3 As Boolean,  _
                    ByVal UPS4 As Boolean,  _
                    ByVal UPS5 As Boolean,  _
                    ByVal USPS0 As Boolean,  _
                    ByVal USPS1 As Boolean,  _
                    ByVal USPS2 As Boolean,  _
                    ByVal USPS3 As Boolean,  _
                    ByVal USPS4 As Boolean,  _
                    ByVal USPS5 As Boolean,  _
                    ByVal FEDEX0 As Boolean,  _
                    ByVal FEDEX1 As Boolean,  _
                    ByVal PAC As Boolean,  _
                    ByVal SEDEX As Boolean,  _
                    ByVal SEDEX10 As Boolean,  _
                    ByVal SEDEXCobrar As Boolean,  _
                    ByVal SEDEXHOJE As Boolean,  _
                    ByVal eSEDEX As Boolean,  _
                    ByVal MALOTE As Boolean) As ShippingRow
            Dim rowShippingRow As ShippingRow = CType(Me.NewRow,ShippingRow)
            Dim columnValuesArray() As Object = New Object() {ShippingID, TypeShipping, HandlingFee, Min0Method, Min1Method, Min2Method, Min3Method, Min4Method, Min5Method, Max0Method, Max1Method, Max2Method, Max3Method, Max4Method, Max5Method, Free0Method, Free1Method, Free2Method, Free3Method, Free4Method, Free5Method, Enable2Method, Enable3Method, Enable4Method, Enable5Method, Method1Name, Method2Name, Method3Name, Method4Name, Method5Name, ShRangeType, Sh0TableBox, Sh1TableBox, Sh2TableBox, Sh3TableBox, Sh4TableBox, Sh5TableBox, Sh6TableBox, Sh7TableBox, Sh8TableBox, Sh9TableBox, Sh10TableBox, UPS0, UPS1, UPS2, UPS3, UPS4, UPS5, USPS0, USPS1, USPS2, USPS3, USPS4, USPS5, FEDEX0, FEDEX1, PAC, SEDEX, SEDEX10, SEDEXCobrar, SEDEXHOJE, eSEDEX, MALOTE}
            rowShippingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowShippingRow)
            Return rowShippingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByShippingID(ByVal ShippingID As Integer) As ShippingRow
            Return CType(Me.Rows.Find(New Object() {ShippingID}),ShippingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ShippingDataTable = CType(MyBase.Clone,ShippingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ShippingDataTable
        End Function
        
    End Class
    
End Class
