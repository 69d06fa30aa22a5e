Option Strict Off
Option Explicit On

Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProductsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTechnicalSpecsNull()
            Me(Me.tableProducts.TechnicalSpecsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInventoryNull() As Boolean
            Return Me.IsNull(Me.tableProducts.InventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInventoryNull()
            Me(Me.tableProducts.InventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCatExtRows() As CatExtRow()
            If (Me.Table.ChildRelations("ProductsCatExt") Is Nothing) Then
                Return New CatExtRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ProductsCatExt")),CatExtRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetExImagesRows() As ExImagesRow()
            If (Me.Table.ChildRelations("ProductsExImages") Is Nothing) Then
                Return New ExImagesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ProductsExImages")),ExImagesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOptionsRows() As OptionsRow()
            If (Me.Table.ChildRelations("ProductsOptions") Is Nothing) Then
                Return New OptionsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ProductsOptions")),OptionsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRelatedRowsByProductsRelated() As RelatedRow()
            If (Me.Table.ChildRelations("ProductsRelated") Is Nothing) Then
                Return New RelatedRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ProductsRelated")),RelatedRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRelatedRowsByProductsRelated1() As RelatedRow()
            If (Me.Table.ChildRelations("ProductsRelated1") Is Nothing) Then
                Return New RelatedRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ProductsRelated1")),RelatedRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RelatedRow
        Inherits Global.System.Data.DataRow
        
        Private tableRelated As RelatedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRelated = CType(Me.Table,RelatedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RelatedID() As Integer
            Get
                Return CType(Me(Me.tableRelated.RelatedIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRelated.RelatedIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RelKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRelated.RelKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelKey' in table 'Related' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelated.RelKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRelated.ProKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProKey' in table 'Related' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelated.ProKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductsRowByProductsRelated() As ProductsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ProductsRelated")),ProductsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ProductsRelated"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductsRowByProductsRelated1() As ProductsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ProductsRelated1")),ProductsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ProductsRelated1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRelKeyNull() As Boolean
            Return Me.IsNull(Me.tableRelated.RelKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRelKeyNull()
            Me(Me.tableRelated.RelKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProKeyNull() As Boolean
            Return Me.IsNull(Me.tableRelated.ProKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProKeyNull()
            Me(Me.tableRelated.ProKeyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ShippingRow
        Inherits Global.System.Data.DataRow
        
        Private tableShipping As ShippingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableShipping = CType(Me.Table,ShippingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShippingID() As Integer
            Get
                Return CType(Me(Me.tableShipping.ShippingIDColumn),Integer)
            End Get
            Set
                Me(Me.tableShipping.ShippingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeShipping() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.TypeShippingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeShipping' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.TypeShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HandlingFee() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.HandlingFeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HandlingFee' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.HandlingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Min0Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Min0MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Min0Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Min0MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Min1Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Min1MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Min1Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Min1MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Min2Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Min2MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Min2Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Min2MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Min3Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Min3MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Min3Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Min3MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Min4Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Min4MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Min4Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Min4MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Min5Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Min5MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Min5Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Min5MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Max0Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Max0MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max0Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Max0MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Max1Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Max1MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max1Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Max1MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Max2Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Max2MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max2Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Max2MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Max3Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Max3MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max3Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Max3MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Max4Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Max4MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max4Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Max4MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Max5Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Max5MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max5Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Max5MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Free0Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Free0MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Free0Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Free0MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Free1Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Free1MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Free1Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Free1MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Free2Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Free2MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Free2Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Free2MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Free3Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Free3MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Free3Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Free3MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Free4Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Free4MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Free4Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Free4MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Free5Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Free5MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Free5Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Free5MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enable2Method() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Enable2MethodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable2Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Enable2MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enable3Method() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Enable3MethodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable3Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Enable3MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enable4Method() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Enable4MethodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable4Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Enable4MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enable5Method() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Enable5MethodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable5Method' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Enable5MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Method1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method1Name' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Method1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Method2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method2Name' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Method2NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method3Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Method3NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method3Name' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Method3NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method4Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Method4NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method4Name' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Method4NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method5Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Method5NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method5Name' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Method5NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShRangeType() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipping.ShRangeTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShRangeType' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.ShRangeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sh0TableBox() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Sh0TableBoxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sh0TableBox' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Sh0TableBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sh1TableBox() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Sh1TableBoxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sh1TableBox' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Sh1TableBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sh2TableBox() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Sh2TableBoxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sh2TableBox' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Sh2TableBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sh3TableBox() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Sh3TableBoxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sh3TableBox' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Sh3TableBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sh4TableBox() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Sh4TableBoxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sh4TableBox' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Sh4TableBoxColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
