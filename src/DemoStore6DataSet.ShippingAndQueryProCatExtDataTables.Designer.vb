Option Strict Off
Option Explicit On

Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShippingDataTable
        Inherits Global.System.Data.TypedTableBase(Of ShippingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnShippingID = MyBase.Columns("ShippingID")
            Me.columnTypeShipping = MyBase.Columns("TypeShipping")
            Me.columnHandlingFee = MyBase.Columns("HandlingFee")
            Me.columnMin0Method = MyBase.Columns("Min0Method")
            Me.columnMin1Method = MyBase.Columns("Min1Method")
            Me.columnMin2Method = MyBase.Columns("Min2Method")
            Me.columnMin3Method = MyBase.Columns("Min3Method")
            Me.columnMin4Method = MyBase.Columns("Min4Method")
            Me.columnMin5Method = MyBase.Columns("Min5Method")
            Me.columnMax0Method = MyBase.Columns("Max0Method")
            Me.columnMax1Method = MyBase.Columns("Max1Method")
            Me.columnMax2Method = MyBase.Columns("Max2Method")
            Me.columnMax3Method = MyBase.Columns("Max3Method")
            Me.columnMax4Method = MyBase.Columns("Max4Method")
            Me.columnMax5Method = MyBase.Columns("Max5Method")
            Me.columnFree0Method = MyBase.Columns("Free0Method")
            Me.columnFree1Method = MyBase.Columns("Free1Method")
            Me.columnFree2Method = MyBase.Columns("Free2Method")
            Me.columnFree3Method = MyBase.Columns("Free3Method")
            Me.columnFree4Method = MyBase.Columns("Free4Method")
            Me.columnFree5Method = MyBase.Columns("Free5Method")
            Me.columnEnable2Method = MyBase.Columns("Enable2Method")
            Me.columnEnable3Method = MyBase.Columns("Enable3Method")
            Me.columnEnable4Method = MyBase.Columns("Enable4Method")
            Me.columnEnable5Method = MyBase.Columns("Enable5Method")
            Me.columnMethod1Name = MyBase.Columns("Method1Name")
            Me.columnMethod2Name = MyBase.Columns("Method2Name")
            Me.columnMethod3Name = MyBase.Columns("Method3Name")
            Me.columnMethod4Name = MyBase.Columns("Method4Name")
            Me.columnMethod5Name = MyBase.Columns("Method5Name")
            Me.columnShRangeType = MyBase.Columns("ShRangeType")
            Me.columnSh0TableBox = MyBase.Columns("Sh0TableBox")
            Me.columnSh1TableBox = MyBase.Columns("Sh1TableBox")
            Me.columnSh2TableBox = MyBase.Columns("Sh2TableBox")
            Me.columnSh3TableBox = MyBase.Columns("Sh3TableBox")
            Me.columnSh4TableBox = MyBase.Columns("Sh4TableBox")
            Me.columnSh5TableBox = MyBase.Columns("Sh5TableBox")
            Me.columnSh6TableBox = MyBase.Columns("Sh6TableBox")
            Me.columnSh7TableBox = MyBase.Columns("Sh7TableBox")
            Me.columnSh8TableBox = MyBase.Columns("Sh8TableBox")
            Me.columnSh9TableBox = MyBase.Columns("Sh9TableBox")
            Me.columnSh10TableBox = MyBase.Columns("Sh10TableBox")
            Me.columnUPS0 = MyBase.Columns("UPS0")
            Me.columnUPS1 = MyBase.Columns("UPS1")
            Me.columnUPS2 = MyBase.Columns("UPS2")
            Me.columnUPS3 = MyBase.Columns("UPS3")
            Me.columnUPS4 = MyBase.Columns("UPS4")
            Me.columnUPS5 = MyBase.Columns("UPS5")
            Me.columnUSPS0 = MyBase.Columns("USPS0")
            Me.columnUSPS1 = MyBase.Columns("USPS1")
            Me.columnUSPS2 = MyBase.Columns("USPS2")
            Me.columnUSPS3 = MyBase.Columns("USPS3")
            Me.columnUSPS4 = MyBase.Columns("USPS4")
            Me.columnUSPS5 = MyBase.Columns("USPS5")
            Me.columnFEDEX0 = MyBase.Columns("FEDEX0")
            Me.columnFEDEX1 = MyBase.Columns("FEDEX1")
            Me.columnPAC = MyBase.Columns("PAC")
            Me.columnSEDEX = MyBase.Columns("SEDEX")
            Me.columnSEDEX10 = MyBase.Columns("SEDEX10")
            Me.columnSEDEXCobrar = MyBase.Columns("SEDEXCobrar")
            Me.columnSEDEXHOJE = MyBase.Columns("SEDEXHOJE")
            Me.columneSEDEX = MyBase.Columns("eSEDEX")
            Me.columnMALOTE = MyBase.Columns("MALOTE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnShippingID = New Global.System.Data.DataColumn("ShippingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingID)
            Me.columnTypeShipping = New Global.System.Data.DataColumn("TypeShipping", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeShipping)
            Me.columnHandlingFee = New Global.System.Data.DataColumn("HandlingFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandlingFee)
            Me.columnMin0Method = New Global.System.Data.DataColumn("Min0Method", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMin0Method)
            Me.columnMin1Method = New Global.System.Data.DataColumn("Min1Method", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMin1Method)
            Me.columnMin2Method = New Global.System.Data.DataColumn("Min2Method", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMin2Method)
            Me.columnMin3Method = New Global.System.Data.DataColumn("Min3Method", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMin3Method)
            Me.columnMin4Method = New Global.System.Data.DataColumn("Min4Method", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMin4Method)
            Me.columnMin5Method = New Global.System.Data.DataColumn("Min5Method", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMin5Method)
            Me.columnMax0Method = New Global.System.Data.DataColumn("Max0Method", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax0Method)
            Me.columnMax1Method = New Global.System.Data.DataColumn("Max1Method", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax1Method)
            Me.columnMax2Method = New Global.System.Data.DataColumn("Max2Method", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax2Method)
            Me.columnMax3Method = New Global.System.Data.DataColumn("Max3Method", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax3Method)
            Me.columnMax4Method = New Global.System.Data.DataColumn("Max4Method", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax4Method)
            Me.columnMax5Method = New Global.System.Data.DataColumn("Max5Method", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax5Method)
            Me.columnFree0Method = New Global.System.Data.DataColumn("Free0Method", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFree0Method)
            Me.columnFree1Method = New Global.System.Data.DataColumn("Free1Method", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFree1Method)
            Me.columnFree2Method = New Global.System.Data.DataColumn("Free2Method", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFree2Method)
            Me.columnFree3Method = New Global.System.Data.DataColumn("Free3Method", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFree3Method)
            Me.columnFree4Method = New Global.System.Data.DataColumn("Free4Method", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFree4Method)
            Me.columnFree5Method = New Global.System.Data.DataColumn("Free5Method", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFree5Method)
            Me.columnEnable2Method = New Global.System.Data.DataColumn("Enable2Method", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable2Method)
            Me.columnEnable3Method = New Global.System.Data.DataColumn("Enable3Method", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable3Method)
            Me.columnEnable4Method = New Global.System.Data.DataColumn("Enable4Method", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable4Method)
            Me.columnEnable5Method = New Global.System.Data.DataColumn("Enable5Method", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable5Method)
            Me.columnMethod1Name = New Global.System.Data.DataColumn("Method1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod1Name)
            Me.columnMethod2Name = New Global.System.Data.DataColumn("Method2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod2Name)
            Me.columnMethod3Name = New Global.System.Data.DataColumn("Method3Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod3Name)
            Me.columnMethod4Name = New Global.System.Data.DataColumn("Method4Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod4Name)
            Me.columnMethod5Name = New Global.System.Data.DataColumn("Method5Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod5Name)
            Me.columnShRangeType = New Global.System.Data.DataColumn("ShRangeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShRangeType)
            Me.columnSh0TableBox = New Global.System.Data.DataColumn("Sh0TableBox", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSh0TableBox)
            Me.columnSh1TableBox = New Global.System.Data.DataColumn("Sh1TableBox", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSh1TableBox)
            Me.columnSh2TableBox = New Global.System.Data.DataColumn("Sh2TableBox", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSh2TableBox)
            Me.columnSh3TableBox = New Global.System.Data.DataColumn("Sh3TableBox", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSh3TableBox)
            Me.columnSh4TableBox = New Global.System.Data.DataColumn("Sh4TableBox", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSh4TableBox)
            Me.columnSh5TableBox = New Global.System.Data.DataColumn("Sh5TableBox", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSh5TableBox)
            Me.columnSh6TableBox = New Global.System.Data.DataColumn("Sh6TableBox", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSh6TableBox)
            Me.columnSh7TableBox = New Global.System.Data.DataColumn("Sh7TableBox", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSh7TableBox)
            Me.columnSh8TableBox = New Global.System.Data.DataColumn("Sh8TableBox", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSh8TableBox)
            Me.columnSh9TableBox = New Global.System.Data.DataColumn("Sh9TableBox", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSh9TableBox)
            Me.columnSh10TableBox = New Global.System.Data.DataColumn("Sh10TableBox", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSh10TableBox)
            Me.columnUPS0 = New Global.System.Data.DataColumn("UPS0", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPS0)
            Me.columnUPS1 = New Global.System.Data.DataColumn("UPS1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPS1)
            Me.columnUPS2 = New Global.System.Data.DataColumn("UPS2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPS2)
            Me.columnUPS3 = New Global.System.Data.DataColumn("UPS3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPS3)
            Me.columnUPS4 = New Global.System.Data.DataColumn("UPS4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPS4)
            Me.columnUPS5 = New Global.System.Data.DataColumn("UPS5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPS5)
            Me.columnUSPS0 = New Global.System.Data.DataColumn("USPS0", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSPS0)
            Me.columnUSPS1 = New Global.System.Data.DataColumn("USPS1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSPS1)
            Me.columnUSPS2 = New Global.System.Data.DataColumn("USPS2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSPS2)
            Me.columnUSPS3 = New Global.System.Data.DataColumn("USPS3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSPS3)
            Me.columnUSPS4 = New Global.System.Data.DataColumn("USPS4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSPS4)
            Me.columnUSPS5 = New Global.System.Data.DataColumn("USPS5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSPS5)
            Me.columnFEDEX0 = New Global.System.Data.DataColumn("FEDEX0", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEDEX0)
            Me.columnFEDEX1 = New Global.System.Data.DataColumn("FEDEX1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEDEX1)
            Me.columnPAC = New Global.System.Data.DataColumn("PAC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAC)
            Me.columnSEDEX = New Global.System.Data.DataColumn("SEDEX", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEDEX)
            Me.columnSEDEX10 = New Global.System.Data.DataColumn("SEDEX10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEDEX10)
            Me.columnSEDEXCobrar = New Global.System.Data.DataColumn("SEDEXCobrar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEDEXCobrar)
            Me.columnSEDEXHOJE = New Global.System.Data.DataColumn("SEDEXHOJE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEDEXHOJE)
            Me.columneSEDEX = New Global.System.Data.DataColumn("eSEDEX", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneSEDEX)
            Me.columnMALOTE = New Global.System.Data.DataColumn("MALOTE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMALOTE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnShippingID}, true))
            Me.columnShippingID.AllowDBNull = false
            Me.columnShippingID.Unique = true
            Me.columnMethod1Name.MaxLength = 50
            Me.columnMethod2Name.MaxLength = 50
            Me.columnMethod3Name.MaxLength = 50
            Me.columnMethod4Name.MaxLength = 50
            Me.columnMethod5Name.MaxLength = 50
            Me.columnShRangeType.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewShippingRow() As ShippingRow
            Return CType(Me.NewRow,ShippingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShippingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShippingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ShippingRowChanged(Me, New ShippingRowChangeEvent(CType(e.Row,ShippingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ShippingRowChanging(Me, New ShippingRowChangeEvent(CType(e.Row,ShippingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ShippingRowDeleted(Me, New ShippingRowChangeEvent(CType(e.Row,ShippingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ShippingRowDeleting(Me, New ShippingRowChangeEvent(CType(e.Row,ShippingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveShippingRow(ByVal row As ShippingRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "ShippingDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class QueryProCatExtDataTable
        Inherits Global.System.Data.TypedTableBase(Of QueryProCatExtRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnItemN As Global.System.Data.DataColumn
        
        Private columnCatCtrl As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnL_Htm As Global.System.Data.DataColumn
        
        Private columnD_Htm As Global.System.Data.DataColumn
        
        Private columnSpecial_Price As Global.System.Data.DataColumn
        
        Private columnSales_Price As Global.System.Data.DataColumn
        
        Private columnCost_Price As Global.System.Data.DataColumn
        
        Private columnWeigth As Global.System.Data.DataColumn
        
        Private columnImage As Global.System.Data.DataColumn
        
        Private columnStretchImage As Global.System.Data.DataColumn
        
        Private columnImageW As Global.System.Data.DataColumn
        
        Private columnImageH As Global.System.Data.DataColumn
        
        Private columnCustomize As Global.System.Data.DataColumn
        
        Private columnOptions1 As Global.System.Data.DataColumn
        
        Private columnOptions2 As Global.System.Data.DataColumn
        
        Private columnOptions3 As Global.System.Data.DataColumn
        
        Private columnOptDesc1 As Global.System.Data.DataColumn
        
        Private columnOptDesc2 As Global.System.Data.DataColumn
        
        Private columnOptDesc3 As Global.System.Data.DataColumn
        
        Private columnShowFirstPage As Global.System.Data.DataColumn
        
        Private columnCatKEY As Global.System.Data.DataColumn
        
        Private columnMinQty As Global.System.Data.DataColumn
        
        Private columnMaxQty As Global.System.Data.DataColumn
        
        Private columnSteQty As Global.System.Data.DataColumn
        
        Private columnOnSaleFirst As Global.System.Data.DataColumn
        
        Private columnchkSaleCat As Global.System.Data.DataColumn
        
        Private columnEnable As Global.System.Data.DataColumn
        
        Private columnLImage As Global.System.Data.DataColumn
        
        Private columnLDescription As Global.System.Data.DataColumn
        
        Private columnEnableRegular As Global.System.Data.DataColumn
        
        Private columnDisplayProduct As Global.System.Data.DataColumn
        
        Private columntxtSales As Global.System.Data.DataColumn
        
        Private columntxtRegular As Global.System.Data.DataColumn
        
        Private columnDisplayItemN As Global.System.Data.DataColumn
        
        Private columnDiscountGroup As Global.System.Data.DataColumn
        
        Private columnDisplayOptType As Global.System.Data.DataColumn
        
        Private columnOptionTitle As Global.System.Data.DataColumn
        
        Private columnCouponGroup As Global.System.Data.DataColumn
        
        Private columnNoTax As Global.System.Data.DataColumn
        
        Private columnBrand As Global.System.Data.DataColumn
        
        Private columnDownloadFile As Global.System.Data.DataColumn
        
        Private columnPosition As Global.System.Data.DataColumn
        
        Private columnTechnicalSpecs As Global.System.Data.DataColumn
        
        Private columnInventory As Global.System.Data.DataColumn
        
        Private columnCategoryID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "QueryProCatExt"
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
        Public ReadOnly Property ItemNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CatCtrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCatCtrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_HtmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_Htm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_HtmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Htm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Special_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecial_Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sales_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSales_Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cost_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCost_Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeigthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeigth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StretchImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStretchImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Options1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptions1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Options2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptions2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Options3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptions3
            End Get
        End Property
        
        Public Event QueryProCatExtRowChanging As QueryProCatExtRowChangeEventHandler
        
        Public Event QueryProCatExtRowChanged As QueryProCatExtRowChangeEventHandler
        
        Public Event QueryProCatExtRowDeleting As QueryProCatExtRowChangeEventHandler
        
        Public Event QueryProCatExtRowDeleted As QueryProCatExtRowChangeEventHandler
        
    End Class
    
End Class
