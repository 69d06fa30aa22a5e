Option Strict Off
Option Explicit On

Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OrdersDataTable
        Inherits Global.System.Data.TypedTableBase(Of OrdersRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnEmail_Order As Global.System.Data.DataColumn
        
        Private columnOrder_Number As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnName_Billing As Global.System.Data.DataColumn
        
        Private columnCompany_Billing As Global.System.Data.DataColumn
        
        Private columnAddress_Billing As Global.System.Data.DataColumn
        
        Private columnCity_Billing As Global.System.Data.DataColumn
        
        Private columnState_Billing As Global.System.Data.DataColumn
        
        Private columnZip_Billing As Global.System.Data.DataColumn
        
        Private columnCountry_Billing As Global.System.Data.DataColumn
        
        Private columnPhone_Billing As Global.System.Data.DataColumn
        
        Private columnName_Shipping As Global.System.Data.DataColumn
        
        Private columnCompany_Shipping As Global.System.Data.DataColumn
        
        Private columnAddress_Shipping As Global.System.Data.DataColumn
        
        Private columnCity_Shipping As Global.System.Data.DataColumn
        
        Private columnState_Shipping As Global.System.Data.DataColumn
        
        Private columnZip_Shipping As Global.System.Data.DataColumn
        
        Private columnCountry_Shipping As Global.System.Data.DataColumn
        
        Private columnPhone_Shipping As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnType_of_Payment As Global.System.Data.DataColumn
        
        Private columnName_on_Card As Global.System.Data.DataColumn
        
        Private columnCard_Number As Global.System.Data.DataColumn
        
        Private columnIssuing_Bank As Global.System.Data.DataColumn
        
        Private columnCVV2_Card_Code As Global.System.Data.DataColumn
        
        Private columnExpiration_Date As Global.System.Data.DataColumn
        
        Private columnSubTotal As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnFreight As Global.System.Data.DataColumn
        
        Private columnMethod As Global.System.Data.DataColumn
        
        Private columnTax As Global.System.Data.DataColumn
        
        Private columnComment As Global.System.Data.DataColumn
        
        Private columnExtra1Field As Global.System.Data.DataColumn
        
        Private columnExtra2Field As Global.System.Data.DataColumn
        
        Private columnExtra3Field As Global.System.Data.DataColumn
        
        Private columnExtra4Field As Global.System.Data.DataColumn
        
        Private columnExtra5Field As Global.System.Data.DataColumn
        
        Private columnExtra6Field As Global.System.Data.DataColumn
        
        Private columnExtra7Field As Global.System.Data.DataColumn
        
        Private columnExtra8Field As Global.System.Data.DataColumn
        
        Private columnExtra1FieldName As Global.System.Data.DataColumn
        
        Private columnExtra2FieldName As Global.System.Data.DataColumn
        
        Private columnExtra3FieldName As Global.System.Data.DataColumn
        
        Private columnExtra4FieldName As Global.System.Data.DataColumn
        
        Private columnExtra5FieldName As Global.System.Data.DataColumn
        
        Private columnExtra6FieldName As Global.System.Data.DataColumn
        
        Private columnExtra7FieldName As Global.System.Data.DataColumn
        
        Private columnExtra8FieldName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Orders"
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
        Public ReadOnly Property Email_OrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_Order
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Order_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrder_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Name_BillingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName_Billing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Company_BillingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany_Billing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_BillingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_Billing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property City_BillingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity_Billing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property State_BillingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState_Billing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Zip_BillingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZip_Billing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Country_BillingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry_Billing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Phone_BillingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone_Billing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Name_ShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName_Shipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Company_ShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany_Shipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_ShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_Shipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property City_ShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity_Shipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property State_ShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState_Shipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Zip_ShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZip_Shipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Country_ShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry_Shipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Phone_ShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone_Shipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Type_of_PaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType_of_Payment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Name_on_CardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName_on_Card
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Card_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Issuing_BankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssuing_Bank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CVV2_Card_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVV2_Card_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expiration_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpiration_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FreightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFreight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extra1FieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra1Field
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extra2FieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra2Field
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extra3FieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra3Field
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extra4FieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra4Field
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extra5FieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra5Field
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extra6FieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra6Field
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extra7FieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra7Field
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extra8FieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra8Field
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extra1FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra1FieldName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extra2FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra2FieldName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extra3FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra3FieldName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extra4FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra4FieldName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extra5FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra5FieldName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extra6FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra6FieldName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extra7FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra7FieldName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extra8FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra8FieldName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OrdersRow
            Get
                Return CType(Me.Rows(index),OrdersRow)
            End Get
        End Property
        
        Public Event OrdersRowChanging As OrdersRowChangeEventHandler
        
        Public Event OrdersRowChanged As OrdersRowChangeEventHandler
        
        Public Event OrdersRowDeleting As OrdersRowChangeEventHandler
        
        Public Event OrdersRowDeleted As OrdersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOrdersRow(ByVal row As OrdersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOrdersRow( _
                    ByVal ID As Integer,  _
                    ByVal Email_Order As String,  _
                    ByVal Order_Number As Integer,  _
                    ByVal _Date As String,  _
                    ByVal Email As String,  _
                    ByVal Name_Billing As String,  _
                    ByVal Company_Billing As String,  _
                    ByVal Address_Billing As String,  _
                    ByVal City_Billing As String,  _
                    ByVal State_Billing As String,  _
                    ByVal Zip_Billing As String,  _
                    ByVal Country_Billing As String,  _
                    ByVal Phone_Billing As String,  _
                    ByVal Name_Shipping As String,  _
                    ByVal Company_Shipping As String,  _
                    ByVal Address_Shipping As String,  _
                    ByVal City_Shipping As String,  _
                    ByVal State_Shipping As String,  _
                    ByVal Zip_Shipping As String,  _
                    ByVal Country_Shipping As String,  _
                    ByVal Phone_Shipping As String,  _
                    ByVal Description As String,  _
                    ByVal Type_of_Payment As String,  _
                    ByVal Name_on_Card As String,  _
                    ByVal Card_Number As String,  _
                    ByVal Issuing_Bank As String,  _
                    ByVal CVV2_Card_Code As String,  _
                    ByVal Expiration_Date As String,  _
                    ByVal SubTotal As String,  _
                    ByVal Amount As String,  _
                    ByVal Freight As String,  _
                    ByVal Method As String,  _
                    ByVal Tax As String,  _
                    ByVal Comment As String,  _
                    ByVal Extra1Field As String,  _
                    ByVal Extra2Field As String,  _
                    ByVal Extra3Field As String,  _
                    ByVal Extra4Field As String,  _
                    ByVal Extra5Field As String,  _
                    ByVal Extra6Field As String,  _
                    ByVal Extra7Field As String,  _
                    ByVal Extra8Field As String,  _
                    ByVal Extra1FieldName As String,  _
                    ByVal Extra2FieldName As String,  _
                    ByVal Extra3FieldName As String,  _
                    ByVal Extra4FieldName As String,  _
                    ByVal Extra5FieldName As String,  _
                    ByVal Extra6FieldName As String,  _
                    ByVal Extra7FieldName As String,  _
                    ByVal Extra8FieldName As String) As OrdersRow
            Dim rowOrdersRow As OrdersRow = CType(Me.NewRow,OrdersRow)
            Dim columnValuesArray() As Object = New Object() {ID, Email_Order, Order_Number, _Date, Email, Name_Billing, Company_Billing, Address_Billing, City_Billing, State_Billing, Zip_Billing, Country_Billing, Phone_Billing, Name_Shipping, Company_Shipping, Address_Shipping, City_Shipping, State_Shipping, Zip_Shipping, Country_Shipping, Phone_Shipping, Description, Type_of_Payment, Name_on_Card, Card_Number, Issuing_Bank, CVV2_Card_Code, Expiration_Date, SubTotal, Amount, Freight, Method, Tax, Comment, Extra1Field, Extra2Field, Extra3Field, Extra4Field, Extra5Field, Extra6Field, Extra7Field, Extra8Field, Extra1FieldName, Extra2FieldName, Extra3FieldName, Extra4FieldName, Extra5FieldName, Extra6FieldName, Extra7FieldName, Extra8FieldName}
            rowOrdersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOrdersRow)
            Return rowOrdersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As OrdersRow
            Return CType(Me.Rows.Find(New Object() {ID}),OrdersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OrdersDataTable = CType(MyBase.Clone,OrdersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OrdersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnEmail_Order = MyBase.Columns("Email Order")
            Me.columnOrder_Number = MyBase.Columns("Order Number")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnName_Billing = MyBase.Columns("Name Billing")
            Me.columnCompany_Billing = MyBase.Columns("Company Billing")
            Me.columnAddress_Billing = MyBase.Columns("Address Billing")
            Me.columnCity_Billing = MyBase.Columns("City Billing")
            Me.columnState_Billing = MyBase.Columns("State Billing")
            Me.columnZip_Billing = MyBase.Columns("Zip Billing")
            Me.columnCountry_Billing = MyBase.Columns("Country Billing")
            Me.columnPhone_Billing = MyBase.Columns("Phone Billing")
            Me.columnName_Shipping = MyBase.Columns("Name Shipping")
            Me.columnCompany_Shipping = MyBase.Columns("Company Shipping")
            Me.columnAddress_Shipping = MyBase.Columns("Address Shipping")
            Me.columnCity_Shipping = MyBase.Columns("City Shipping")
            Me.columnState_Shipping = MyBase.Columns("State Shipping")
            Me.columnZip_Shipping = MyBase.Columns("Zip Shipping")
            Me.columnCountry_Shipping = MyBase.Columns("Country Shipping")
            Me.columnPhone_Shipping = MyBase.Columns("Phone Shipping")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnType_of_Payment = MyBase.Columns("Type of Payment")
            Me.columnName_on_Card = MyBase.Columns("Name on Card")
            Me.columnCard_Number = MyBase.Columns("Card Number")
            Me.columnIssuing_Bank = MyBase.Columns("Issuing Bank")
            Me.columnCVV2_Card_Code = MyBase.Columns("CVV2 Card Code")
            Me.columnExpiration_Date = MyBase.Columns("Expiration Date")
            Me.columnSubTotal = MyBase.Columns("SubTotal")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnFreight = MyBase.Columns("Freight")
            Me.columnMethod = MyBase.Columns("Method")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnComment = MyBase.Columns("Comment")
            Me.columnExtra1Field = MyBase.Columns("Extra1Field")
            Me.columnExtra2Field = MyBase.Columns("Extra2Field")
            Me.columnExtra3Field = MyBase.Columns("Extra3Field")
            Me.columnExtra4Field = MyBase.Columns("Extra4Field")
            Me.columnExtra5Field = MyBase.Columns("Extra5Field")
            Me.columnExtra6Field = MyBase.Columns("Extra6Field")
            Me.columnExtra7Field = MyBase.Columns("Extra7Field")
            Me.columnExtra8Field = MyBase.Columns("Extra8Field")
            Me.columnExtra1FieldName = MyBase.Columns("Extra1FieldName")
            Me.columnExtra2FieldName = MyBase.Columns("Extra2FieldName")
            Me.columnExtra3FieldName = MyBase.Columns("Extra3FieldName")
            Me.columnExtra4FieldName = MyBase.Columns("Extra4FieldName")
            Me.columnExtra5FieldName = MyBase.Columns("Extra5FieldName")
            Me.columnExtra6FieldName = MyBase.Columns("Extra6FieldName")
            Me.columnExtra7FieldName = MyBase.Columns("Extra7FieldName")
            Me.columnExtra8FieldName = MyBase.Columns("Extra8FieldName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnEmail_Order = New Global.System.Data.DataColumn("Email Order", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_Order)
            Me.columnOrder_Number = New Global.System.Data.DataColumn("Order Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrder_Number)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnName_Billing = New Global.System.Data.DataColumn("Name Billing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName_Billing)
            Me.columnCompany_Billing = New Global.System.Data.DataColumn("Company Billing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany_Billing)
            Me.columnAddress_Billing = New Global.System.Data.DataColumn("Address Billing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress_Billing)
            Me.columnCity_Billing = New Global.System.Data.DataColumn("City Billing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity_Billing)
            Me.columnState_Billing = New Global.System.Data.DataColumn("State Billing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState_Billing)
            Me.columnZip_Billing = New Global.System.Data.DataColumn("Zip Billing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZip_Billing)
            Me.columnCountry_Billing = New Global.System.Data.DataColumn("Country Billing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry_Billing)
            Me.columnPhone_Billing = New Global.System.Data.DataColumn("Phone Billing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone_Billing)
            Me.columnName_Shipping = New Global.System.Data.DataColumn("Name Shipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName_Shipping)
            Me.columnCompany_Shipping = New Global.System.Data.DataColumn("Company Shipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany_Shipping)
            Me.columnAddress_Shipping = New Global.System.Data.DataColumn("Address Shipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress_Shipping)
            Me.columnCity_Shipping = New Global.System.Data.DataColumn("City Shipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity_Shipping)
            Me.columnState_Shipping = New Global.System.Data.DataColumn("State Shipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState_Shipping)
            Me.columnZip_Shipping = New Global.System.Data.DataColumn("Zip Shipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZip_Shipping)
            Me.columnCountry_Shipping = New Global.System.Data.DataColumn("Country Shipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry_Shipping)
            Me.columnPhone_Shipping = New Global.System.Data.DataColumn("Phone Shipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone_Shipping)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnType_of_Payment = New Global.System.Data.DataColumn("Type of Payment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType_of_Payment)
            Me.columnName_on_Card = New Global.System.Data.DataColumn("Name on Card", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName_on_Card)
            Me.columnCard_Number = New Global.System.Data.DataColumn("Card Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard_Number)
            Me.columnIssuing_Bank = New Global.System.Data.DataColumn("Issuing Bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuing_Bank)
            Me.columnCVV2_Card_Code = New Global.System.Data.DataColumn("CVV2 Card Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVV2_Card_Code)
            Me.columnExpiration_Date = New Global.System.Data.DataColumn("Expiration Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiration_Date)
            Me.columnSubTotal = New Global.System.Data.DataColumn("SubTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotal)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnFreight = New Global.System.Data.DataColumn("Freight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreight)
            Me.columnMethod = New Global.System.Data.DataColumn("Method", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod)
            Me.columnTax = New Global.System.Data.DataColumn("Tax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax)
            Me.columnComment = New Global.System.Data.DataColumn("Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment)
            Me.columnExtra1Field = New Global.System.Data.DataColumn("Extra1Field", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra1Field)
            Me.columnExtra2Field = New Global.System.Data.DataColumn("Extra2Field", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra2Field)
            Me.columnExtra3Field = New Global.System.Data.DataColumn("Extra3Field", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra3Field)
            Me.columnExtra4Field = New Global.System.Data.DataColumn("Extra4Field", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra4Field)
            Me.columnExtra5Field = New Global.System.Data.DataColumn("Extra5Field", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra5Field)
            Me.columnExtra6Field = New Global.System.Data.DataColumn("Extra6Field", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra6Field)
            Me.columnExtra7Field = New Global.System.Data.DataColumn("Extra7Field", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra7Field)
            Me.columnExtra8Field = New Global.System.Data.DataColumn("Extra8Field", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra8Field)
            Me.columnExtra1FieldName = New Global.System.Data.DataColumn("Extra1FieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra1FieldName)
            Me.columnExtra2FieldName = New Global.System.Data.DataColumn("Extra2FieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra2FieldName)
            Me.columnExtra3FieldName = New Global.System.Data.DataColumn("Extra3FieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra3FieldName)
            Me.columnExtra4FieldName = New Global.System.Data.DataColumn("Extra4FieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra4FieldName)
            Me.columnExtra5FieldName = New Global.System.Data.DataColumn("Extra5FieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra5FieldName)
            Me.columnExtra6FieldName = New Global.System.Data.DataColumn("Extra6FieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra6FieldName)
            Me.columnExtra7FieldName = New Global.System.Data.DataColumn("Extra7FieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra7FieldName)
            Me.columnExtra8FieldName = New Global.System.Data.DataColumn("Extra8FieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra8FieldName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnEmail_Order.MaxLength = 536870910
            Me.columnDate.MaxLength = 50
            Me.columnEmail.MaxLength = 536870910
            Me.columnName_Billing.MaxLength = 50
            Me.columnCompany_Billing.MaxLength = 250
            Me.columnAddress_Billing.MaxLength = 50
            Me.columnCity_Billing.MaxLength = 50
            Me.columnState_Billing.MaxLength = 50
            Me.columnZip_Billing.MaxLength = 50
            Me.columnCountry_Billing.MaxLength = 50
            Me.columnPhone_Billing.MaxLength = 50
            Me.columnName_Shipping.MaxLength = 50
            Me.columnCompany_Shipping.MaxLength = 250
            Me.columnAddress_Shipping.MaxLength = 50
            Me.columnCity_Shipping.MaxLength = 50
            Me.columnState_Shipping.MaxLength = 50
            Me.columnZip_Shipping.MaxLength = 50
            Me.columnCountry_Shipping.MaxLength = 50
            Me.columnPhone_Shipping.MaxLength = 50
            Me.columnDescription.MaxLength = 536870910
            Me.columnType_of_Payment.MaxLength = 50
            Me.columnName_on_Card.MaxLength = 50
            Me.columnCard_Number.MaxLength = 50
            Me.columnIssuing_Bank.MaxLength = 50
            Me.columnCVV2_Card_Code.MaxLength = 50
            Me.columnExpiration_Date.MaxLength = 50
            Me.columnSubTotal.MaxLength = 50
            Me.columnAmount.MaxLength = 50
            Me.columnFreight.MaxLength = 50
            Me.columnMethod.MaxLength = 50
            Me.columnTax.MaxLength = 50
            Me.columnComment.MaxLength = 536870910
            Me.columnExtra1Field.MaxLength = 100
            Me.columnExtra2Field.MaxLength = 100
            Me.columnExtra3Field.MaxLength = 100
            Me.columnExtra4Field.MaxLength = 100
            Me.columnExtra5Field.MaxLength = 100
            Me.columnExtra6Field.MaxLength = 100
            Me.columnExtra7Field.MaxLength = 100
            Me.columnExtra8Field.MaxLength = 100
            Me.columnExtra1FieldName.MaxLength = 100
            Me.columnExtra2FieldName.MaxLength = 100
            Me.columnExtra3FieldName.MaxLength = 100
            Me.columnExtra4FieldName.MaxLength = 100
            Me.columnExtra5FieldName.MaxLength = 100
            Me.columnExtra6FieldName.MaxLength = 100
            Me.columnExtra7FieldName.MaxLength = 100
            Me.columnExtra8FieldName.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOrdersRow() As OrdersRow
            Return CType(Me.NewRow,OrdersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OrdersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OrdersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OrdersRowChangedEvent) Is Nothing) Then
                RaiseEvent OrdersRowChanged(Me, New OrdersRowChangeEvent(CType(e.Row,OrdersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OrdersRowChangingEvent) Is Nothing) Then
                RaiseEvent OrdersRowChanging(Me, New OrdersRowChangeEvent(CType(e.Row,OrdersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OrdersRowDeletedEvent) Is Nothing) Then
                RaiseEvent OrdersRowDeleted(Me, New OrdersRowChangeEvent(CType(e.Row,OrdersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OrdersRowDeletingEvent) Is Nothing) Then
                RaiseEvent OrdersRowDeleting(Me, New OrdersRowChangeEvent(CType(e.Row,OrdersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOrdersRow(ByVal row As OrdersRow)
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
            attribute2.FixedValue = "OrdersDataTable"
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
        
        Private Sub OrdersDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs)
            If (e.Column.ColumnName = Me.EmailColumn.ColumnName) Then
            End If
            
        End Sub
        
    End Class
    
End Class
