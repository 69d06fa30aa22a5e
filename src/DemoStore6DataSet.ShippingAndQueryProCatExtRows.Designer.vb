Option Strict Off
Option Explicit On

Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShippingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSh1TableBoxNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Sh1TableBoxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSh1TableBoxNull()
            Me(Me.tableShipping.Sh1TableBoxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSh2TableBoxNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Sh2TableBoxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSh2TableBoxNull()
            Me(Me.tableShipping.Sh2TableBoxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSh3TableBoxNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Sh3TableBoxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSh3TableBoxNull()
            Me(Me.tableShipping.Sh3TableBoxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSh4TableBoxNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Sh4TableBoxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSh4TableBoxNull()
            Me(Me.tableShipping.Sh4TableBoxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSh5TableBoxNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Sh5TableBoxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSh5TableBoxNull()
            Me(Me.tableShipping.Sh5TableBoxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSh6TableBoxNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Sh6TableBoxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSh6TableBoxNull()
            Me(Me.tableShipping.Sh6TableBoxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSh7TableBoxNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Sh7TableBoxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSh7TableBoxNull()
            Me(Me.tableShipping.Sh7TableBoxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSh8TableBoxNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Sh8TableBoxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSh8TableBoxNull()
            Me(Me.tableShipping.Sh8TableBoxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSh9TableBoxNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Sh9TableBoxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSh9TableBoxNull()
            Me(Me.tableShipping.Sh9TableBoxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSh10TableBoxNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Sh10TableBoxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSh10TableBoxNull()
            Me(Me.tableShipping.Sh10TableBoxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUPS0Null() As Boolean
            Return Me.IsNull(Me.tableShipping.UPS0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUPS0Null()
            Me(Me.tableShipping.UPS0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUPS1Null() As Boolean
            Return Me.IsNull(Me.tableShipping.UPS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUPS1Null()
            Me(Me.tableShipping.UPS1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUPS2Null() As Boolean
            Return Me.IsNull(Me.tableShipping.UPS2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUPS2Null()
            Me(Me.tableShipping.UPS2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUPS3Null() As Boolean
            Return Me.IsNull(Me.tableShipping.UPS3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUPS3Null()
            Me(Me.tableShipping.UPS3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUPS4Null() As Boolean
            Return Me.IsNull(Me.tableShipping.UPS4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUPS4Null()
            Me(Me.tableShipping.UPS4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUPS5Null() As Boolean
            Return Me.IsNull(Me.tableShipping.UPS5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUPS5Null()
            Me(Me.tableShipping.UPS5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSPS0Null() As Boolean
            Return Me.IsNull(Me.tableShipping.USPS0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSPS0Null()
            Me(Me.tableShipping.USPS0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSPS1Null() As Boolean
            Return Me.IsNull(Me.tableShipping.USPS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSPS1Null()
            Me(Me.tableShipping.USPS1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSPS2Null() As Boolean
            Return Me.IsNull(Me.tableShipping.USPS2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSPS2Null()
            Me(Me.tableShipping.USPS2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSPS3Null() As Boolean
            Return Me.IsNull(Me.tableShipping.USPS3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSPS3Null()
            Me(Me.tableShipping.USPS3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSPS4Null() As Boolean
            Return Me.IsNull(Me.tableShipping.USPS4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSPS4Null()
            Me(Me.tableShipping.USPS4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSPS5Null() As Boolean
            Return Me.IsNull(Me.tableShipping.USPS5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSPS5Null()
            Me(Me.tableShipping.USPS5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFEDEX0Null() As Boolean
            Return Me.IsNull(Me.tableShipping.FEDEX0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFEDEX0Null()
            Me(Me.tableShipping.FEDEX0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFEDEX1Null() As Boolean
            Return Me.IsNull(Me.tableShipping.FEDEX1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFEDEX1Null()
            Me(Me.tableShipping.FEDEX1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPACNull() As Boolean
            Return Me.IsNull(Me.tableShipping.PACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPACNull()
            Me(Me.tableShipping.PACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEDEXNull() As Boolean
            Return Me.IsNull(Me.tableShipping.SEDEXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEDEXNull()
            Me(Me.tableShipping.SEDEXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEDEX10Null() As Boolean
            Return Me.IsNull(Me.tableShipping.SEDEX10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEDEX10Null()
            Me(Me.tableShipping.SEDEX10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEDEXCobrarNull() As Boolean
            Return Me.IsNull(Me.tableShipping.SEDEXCobrarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEDEXCobrarNull()
            Me(Me.tableShipping.SEDEXCobrarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEDEXHOJENull() As Boolean
            Return Me.IsNull(Me.tableShipping.SEDEXHOJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEDEXHOJENull()
            Me(Me.tableShipping.SEDEXHOJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseSEDEXNull() As Boolean
            Return Me.IsNull(Me.tableShipping.eSEDEXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteSEDEXNull()
            Me(Me.tableShipping.eSEDEXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMALOTENull() As Boolean
            Return Me.IsNull(Me.tableShipping.MALOTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMALOTENull()
            Me(Me.tableShipping.MALOTEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class QueryProCatExtRow
        Inherits Global.System.Data.DataRow
        
        Private tableQueryProCatExt As QueryProCatExtDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQueryProCatExt = CType(Me.Table,QueryProCatExtDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemN() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.ItemNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemN' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.ItemNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CatCtrl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.CatCtrlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CatCtrl' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.CatCtrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_Htm() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.L_HtmColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_Htm' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.L_HtmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Htm() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.D_HtmColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_Htm' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.D_HtmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special_Price() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.Special_PriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special Price' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.Special_PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sales_Price() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.Sales_PriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sales Price' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.Sales_PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cost_Price() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.Cost_PriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cost Price' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.Cost_PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weigth() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.WeigthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weigth' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.WeigthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Image() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.ImageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Image' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.ImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StretchImage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.StretchImageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StretchImage' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.StretchImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImageW() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.ImageWColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageW' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.ImageWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImageH() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.ImageHColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageH' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.ImageHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Customize() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.CustomizeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Customize' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.CustomizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Options1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.Options1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Options1' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.Options1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Options2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.Options2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Options2' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.Options2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Options3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.Options3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Options3' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.Options3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OptDesc1() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.OptDesc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OptDesc1' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.OptDesc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OptDesc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.OptDesc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OptDesc2' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.OptDesc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OptDesc3() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.OptDesc3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OptDesc3' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.OptDesc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowFirstPage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.ShowFirstPageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowFirstPage' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.ShowFirstPageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CatKEY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.CatKEYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CatKEY' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.CatKEYColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
