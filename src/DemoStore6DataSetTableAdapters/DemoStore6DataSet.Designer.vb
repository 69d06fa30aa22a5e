Option Strict Off
Option Explicit On

Namespace DemoStore6DataSetTableAdapters
    
    Partial Public Class ShippingTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>  _
        Public Overridable Overloads Function Update( _
                    ByVal TypeShipping As Global.System.Nullable(Of Double),  _
                    ByVal HandlingFee As Global.System.Nullable(Of Double),  _
                    ByVal Min0Method As Global.System.Nullable(Of Double),  _
                    ByVal Min1Method As Global.System.Nullable(Of Double),  _
                    ByVal Min2Method As Global.System.Nullable(Of Double),  _
                    ByVal Min3Method As Global.System.Nullable(Of Double),  _
                    ByVal Min4Method As Global.System.Nullable(Of Double),  _
                    ByVal Min5Method As Global.System.Nullable(Of Double),  _
                    ByVal Max0Method As Global.System.Nullable(Of Double),  _
                    ByVal Max1Method As Global.System.Nullable(Of Double),  _
                    ByVal Max2Method As Global.System.Nullable(Of Double),  _
                    ByVal Max3Method As Global.System.Nullable(Of Double),  _
                    ByVal Max4Method As Global.System.Nullable(Of Double),  _
                    ByVal Max5Method As Global.System.Nullable(Of Double),  _
                    ByVal Free0Method As Global.System.Nullable(Of Double),  _
                    ByVal Free1Method As Global.System.Nullable(Of Double),  _
                    ByVal Free2Method As Global.System.Nullable(Of Double),  _
                    ByVal Free3Method As Global.System.Nullable(Of Double),  _
                    ByVal Free4Method As Global.System.Nullable(Of Double),  _
                    ByVal Free5Method As Global.System.Nullable(Of Double),  _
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
                    ByVal Sh0TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Sh1TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Sh2TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Sh3TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Sh4TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Sh5TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Sh6TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Sh7TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Sh8TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Sh9TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Sh10TableBox As Global.System.Nullable(Of Double),  _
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
                    ByVal MALOTE As Boolean,  _
                    ByVal Original_ShippingID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TypeShipping As Global.System.Nullable(Of Double),  _
                    ByVal Original_HandlingFee As Global.System.Nullable(Of Double),  _
                    ByVal Original_Min0Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Min1Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Min2Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Min3Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Min4Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Min5Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Max0Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Max1Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Max2Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Max3Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Max4Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Max5Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Free0Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Free1Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Free2Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Free3Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Free4Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Free5Method As Global.System.Nullable(Of Double),  _
                    ByVal Original_Enable2Method As Boolean,  _
                    ByVal Original_Enable3Method As Boolean,  _
                    ByVal Original_Enable4Method As Boolean,  _
                    ByVal Original_Enable5Method As Boolean,  _
                    ByVal Original_Method1Name As String,  _
                    ByVal Original_Method2Name As String,  _
                    ByVal Original_Method3Name As String,  _
                    ByVal Original_Method4Name As String,  _
                    ByVal Original_Method5Name As String,  _
                    ByVal Original_ShRangeType As String,  _
                    ByVal Original_Sh0TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Original_Sh1TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Original_Sh2TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Original_Sh3TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Original_Sh4TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Original_Sh5TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Original_Sh6TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Original_Sh7TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Original_Sh8TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Original_Sh9TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Original_Sh10TableBox As Global.System.Nullable(Of Double),  _
                    ByVal Original_UPS0 As Boolean,  _
                    ByVal Original_UPS1 As Boolean,  _
                    ByVal Original_UPS2 As Boolean,  _
                    ByVal Original_UPS3 As Boolean,  _
                    ByVal Original_UPS4 As Boolean,  _
                    ByVal Original_UPS5 As Boolean,  _
                    ByVal Original_USPS0 As Boolean,  _
                    ByVal Original_USPS1 As Boolean,  _
                    ByVal Original_USPS2 As Boolean,  _
                    ByVal Original_USPS3 As Boolean,  _
                    ByVal Original_USPS4 As Boolean,  _
                    ByVal Original_USPS5 As Boolean,  _
                    ByVal Original_FEDEX0 As Boolean,  _
                    ByVal Original_FEDEX1 As Boolean,  _
                    ByVal Original_PAC As Boolean,  _
                    ByVal Original_SEDEX As Boolean,  _
                    ByVal Original_SEDEX10 As Boolean,  _
                    ByVal Original_SEDEXCobrar As Boolean,  _
                    ByVal Original_SEDEXHOJE As Boolean,  _
                    ByVal Original_eSEDEX As Boolean,  _
                    ByVal Original_MALOTE As Boolean) As Integer
            Return Me.Update(Original_ShippingID, TypeShipping, HandlingFee, Min0Method, Min1Method, Min2Method, Min3Method, Min4Method, Min5Method, Max0Method, Max1Method, Max2Method, Max3Method, Max4Method, Max5Method, Free0Method, Free1Method, Free2Method, Free3Method, Free4Method, Free5Method, Enable2Method, Enable3Method, Enable4Method, Enable5Method, Method1Name, Method2Name, Method3Name, Method4Name, Method5Name, ShRangeType, Sh0TableBox, Sh1TableBox, Sh2TableBox, Sh3TableBox, Sh4TableBox, Sh5TableBox, Sh6TableBox, Sh7TableBox, Sh8TableBox, Sh9TableBox, Sh10TableBox, UPS0, UPS1, UPS2, UPS3, UPS4, UPS5, USPS0, USPS1, USPS2, USPS3, USPS4, USPS5, FEDEX0, FEDEX1, PAC, SEDEX, SEDEX10, SEDEXCobrar, SEDEXHOJE, eSEDEX, MALOTE, Original_ShippingID, Original_TypeShipping, Original_HandlingFee, Original_Min0Method, Original_Min1Method, Original_Min2Method, Original_Min3Method, Original_Min4Method, Original_Min5Method, Original_Max0Method, Original_Max1Method, Original_Max2Method, Original_Max3Method, Original_Max4Method, Original_Max5Method, Original_Free0Method, Original_Free1Method, Original_Free2Method, Original_Free3Method, Original_Free4Method, Original_Free5Method, Original_Enable2Method, Original_Enable3Method, Original_Enable4Method, Original_Enable5Method, Original_Method1Name, Original_Method2Name, Original_Method3Name, Original_Method4Name, Original_Method5Name, Original_ShRangeType, Original_Sh0TableBox, Original_Sh1TableBox, Original_Sh2TableBox, Original_Sh3TableBox, Original_Sh4TableBox, Original_Sh5TableBox, Original_Sh6TableBox, Original_Sh7TableBox, Original_Sh8TableBox, Original_Sh9TableBox, Original_Sh10TableBox, Original_UPS0, Original_UPS1, Original_UPS2, Original_UPS3, Original_UPS4, Original_UPS5, Original_USPS0, Original_USPS1, Original_USPS2, Original_USPS3, Original_USPS4, Original_USPS5, Original_FEDEX0, Original_FEDEX1, Original_PAC, Original_SEDEX, Original_SEDEX10, Original_SEDEXCobrar, Original_SEDEXHOJE, Original_eSEDEX, Original_MALOTE)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class QueryProCatExtTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "QueryProCatExt"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("ItemN", "ItemN")
            tableMapping.ColumnMappings.Add("CatCtrl", "CatCtrl")
            tableMapping.ColumnMappings.Add("Category", "Category")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("Description", "Description")
            tableMapping.ColumnMappings.Add("L_Htm", "L_Htm")
            tableMapping.ColumnMappings.Add("D_Htm", "D_Htm")
            tableMapping.ColumnMappings.Add("Special Price", "Special Price")
            tableMapping.ColumnMappings.Add("Sales Price", "Sales Price")
            tableMapping.ColumnMappings.Add("Cost Price", "Cost Price")
            tableMapping.ColumnMappings.Add("Weigth", "Weigth")
            tableMapping.ColumnMappings.Add("Image", "Image")
            tableMapping.ColumnMappings.Add("StretchImage", "StretchImage")
            tableMapping.ColumnMappings.Add("ImageW", "ImageW")
            tableMapping.ColumnMappings.Add("ImageH", "ImageH")
            tableMapping.ColumnMappings.Add("Customize", "Customize")
            tableMapping.ColumnMappings.Add("Options1", "Options1")
            tableMapping.ColumnMappings.Add("Options2", "Options2")
            tableMapping.ColumnMappings.Add("Options3", "Options3")
            tableMapping.ColumnMappings.Add("OptDesc1", "OptDesc1")
            tableMapping.ColumnMappings.Add("OptDesc2", "OptDesc2")
            tableMapping.ColumnMappings.Add("OptDesc3", "OptDesc3")
            tableMapping.ColumnMappings.Add("ShowFirstPage", "ShowFirstPage")
            tableMapping.ColumnMappings.Add("CatKEY", "CatKEY")
            tableMapping.ColumnMappings.Add("MinQty", "MinQty")
            tableMapping.ColumnMappings.Add("MaxQty", "MaxQty")
            tableMapping.ColumnMappings.Add("SteQty", "SteQty")
            tableMapping.ColumnMappings.Add("OnSaleFirst", "OnSaleFirst")
            tableMapping.ColumnMappings.Add("chkSaleCat", "chkSaleCat")
            tableMapping.ColumnMappings.Add("Enable", "Enable")
            tableMapping.ColumnMappings.Add("LImage", "LImage")
            tableMapping.ColumnMappings.Add("LDescription", "LDescription")
            tableMapping.ColumnMappings.Add("EnableRegular", "EnableRegular")
            tableMapping.ColumnMappings.Add("DisplayProduct", "DisplayProduct")
            tableMapping.ColumnMappings.Add("txtSales", "txtSales")
            tableMapping.ColumnMappings.Add("txtRegular", "txtRegular")
            tableMapping.ColumnMappings.Add("DisplayItemN", "DisplayItemN")
            tableMapping.ColumnMappings.Add("DiscountGroup", "DiscountGroup")
            tableMapping.ColumnMappings.Add("DisplayOptType", "DisplayOptType")
            tableMapping.ColumnMappings.Add("OptionTitle", "OptionTitle")
            tableMapping.ColumnMappings.Add("CouponGroup", "CouponGroup")
            tableMapping.ColumnMappings.Add("NoTax", "NoTax")
            tableMapping.ColumnMappings.Add("Brand", "Brand")
            tableMapping.ColumnMappings.Add("DownloadFile", "DownloadFile")
            tableMapping.ColumnMappings.Add("Position", "Position")
            tableMapping.ColumnMappings.Add("TechnicalSpecs", "TechnicalSpecs")
            tableMapping.ColumnMappings.Add("Inventory", "Inventory")
            tableMapping.ColumnMappings.Add("CategoryID", "CategoryID")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.DemoStore6ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, ItemN, CatCtrl, Category, Name, Description, L_Htm, D_Htm, [Special P"& _ 
                "rice], [Sales Price], [Cost Price], Weigth, [Image], StretchImage, ImageW, Image"& _ 
                "H, Customize, Options1, Options2, Options3, OptDesc1, OptDesc2, OptDesc3, ShowFir"& _ 
                "stPage, CatKEY, MinQty, MaxQty, SteQty, OnSaleFirst, chkSaleCat, Enable, LImage,"& _ 
                " LDescription, EnableRegular, DisplayProduct, txtSales, txtRegular, DisplayItemN,"& _ 
                " DiscountGroup, DisplayOptType, OptionTitle, CouponGroup, NoTax, Brand, DownloadF"& _ 
                "ile, [Position], TechnicalSpecs, Inventory, CategoryID FROM QueryProCatExt"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DemoStore6DataSet.QueryProCatExtDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DemoStore6DataSet.QueryProCatExtDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DemoStore6DataSet.QueryProCatExtDataTable = New DemoStore6DataSet.QueryProCatExtDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class QueryRelatedTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "QueryRelated"
            tableMapping.ColumnMappings.Add("RelatedID", "RelatedID")
            tableMapping.ColumnMappings.Add("RelKey", "RelKey")
            tableMapping.ColumnMappings.Add("ProKey", "ProKey")
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("ItemN", "ItemN")
            tableMapping.ColumnMappings.Add("CatCtrl", "CatCtrl")
            tableMapping.ColumnMappings.Add("Category", "Category")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("Description", "Description")
            tableMapping.ColumnMappings.Add("L_Htm", "L_Htm")
            tableMapping.ColumnMappings.Add("D_Htm", "D_Htm")
            tableMapping.ColumnMappings.Add("Special Price", "Special Price")
            tableMapping.ColumnMappings.Add("Sales Price", "Sales Price")
            tableMapping.ColumnMappings.Add("Cost Price", "Cost Price")
            tableMapping.ColumnMappings.Add("Weigth", "Weigth")
            tableMapping.ColumnMappings.Add("Image", "Image")
            tableMapping.ColumnMappings.Add("StretchImage", "StretchImage")
            tableMapping.ColumnMappings.Add("ImageW", "ImageW")
            tableMapping.ColumnMappings.Add("ImageH", "ImageH")
            tableMapping.ColumnMappings.Add("Customize", "Customize")
            tableMapping.ColumnMappings.Add("Options1", "Options1")
            tableMapping.ColumnMappings.Add("Options2", "Options2")
            tableMapping.ColumnMappings.Add("Options3", "Options3")
            tableMapping.ColumnMappings.Add("OptDesc1", "OptDesc1")
            tableMapping.ColumnMappings.Add("OptDesc2", "OptDesc2")
            tableMapping.ColumnMappings.Add("OptDesc3", "OptDesc3")
            tableMapping.ColumnMappings.Add("ShowFirstPage", "ShowFirstPage")
            tableMapping.ColumnMappings.Add("CatKEY", "CatKEY")
            tableMapping.ColumnMappings.Add("MinQty", "MinQty")
            tableMapping.ColumnMappings.Add("MaxQty", "MaxQty")
            tableMapping.ColumnMappings.Add("SteQty", "SteQty")
            tableMapping.ColumnMappings.Add("OnSaleFirst", "OnSaleFirst")
            tableMapping.ColumnMappings.Add("chkSaleCat", "chkSaleCat")
            tableMapping.ColumnMappings.Add("Enable", "Enable")
            tableMapping.ColumnMappings.Add("LImage", "LImage")
            tableMapping.ColumnMappings.Add("LDescription", "LDescription")
            tableMapping.ColumnMappings.Add("EnableRegular", "EnableRegular")
            tableMapping.ColumnMappings.Add("DisplayProduct", "DisplayProduct")
            tableMapping.ColumnMappings.Add("txtSales", "txtSales")
            tableMapping.ColumnMappings.Add("txtRegular", "txtRegular")
            tableMapping.ColumnMappings.Add("DisplayItemN", "DisplayItemN")
            tableMapping.ColumnMappings.Add("DiscountGroup", "DiscountGroup")
            tableMapping.ColumnMappings.Add("DisplayOptType", "DisplayOptType")
            tableMapping.ColumnMappings.Add("OptionTitle", "OptionTitle")
            tableMapping.ColumnMappings.Add("CouponGroup", "CouponGroup")
            tableMapping.ColumnMappings.Add("NoTax", "NoTax")
            tableMapping.ColumnMappings.Add("Brand", "Brand")
            tableMapping.ColumnMappings.Add("DownloadFile", "DownloadFile")
            tableMapping.ColumnMappings.Add("Position", "Position")
            tableMapping.ColumnMappings.Add("TechnicalSpecs", "TechnicalSpecs")
            tableMapping.ColumnMappings.Add("Inventory", "Inventory")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.DemoStore6ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT RelatedID, RelKey, ProKey, ID, ItemN, CatCtrl, Category, Name, Descriptio"& _ 
                "n, L_Htm, D_Htm, [Special Price], [Sales Price], [Cost Price], Weigth, [Image], "& _ 
                "StretchImage, ImageW, ImageH, Customize, Options1, Options2, Options3, OptDesc1, "& _ 
                "OptDesc2, OptDesc3, ShowFirstPage, CatKEY, MinQty, MaxQty, SteQty, OnSaleFirst, c"& _ 
                "hkSaleCat, Enable, LImage, LDescription, EnableRegular, DisplayProduct, txtSales,"& _ 
                " txtRegular, DisplayItemN, DiscountGroup, DisplayOptType, OptionTitle, CouponGrou"& _ 
                "p, NoTax, Brand, DownloadFile, [Position], TechnicalSpecs, Inventory FROM QueryRe"& _ 
                "lated"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DemoStore6DataSet.QueryRelatedDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DemoStore6DataSet.QueryRelatedDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DemoStore6DataSet.QueryRelatedDataTable = New DemoStore6DataSet.QueryRelatedDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
