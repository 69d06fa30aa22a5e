Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShippingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sh5TableBox() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Sh5TableBoxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sh5TableBox' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Sh5TableBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sh6TableBox() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Sh6TableBoxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sh6TableBox' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Sh6TableBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sh7TableBox() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Sh7TableBoxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sh7TableBox' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Sh7TableBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sh8TableBox() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Sh8TableBoxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sh8TableBox' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Sh8TableBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sh9TableBox() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Sh9TableBoxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sh9TableBox' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Sh9TableBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sh10TableBox() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShipping.Sh10TableBoxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sh10TableBox' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.Sh10TableBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UPS0() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.UPS0Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPS0' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.UPS0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UPS1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.UPS1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPS1' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.UPS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UPS2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.UPS2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPS2' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.UPS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UPS3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.UPS3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPS3' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.UPS3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UPS4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.UPS4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPS4' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.UPS4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UPS5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.UPS5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPS5' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.UPS5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USPS0() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.USPS0Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USPS0' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.USPS0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USPS1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.USPS1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USPS1' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.USPS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USPS2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.USPS2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USPS2' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.USPS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USPS3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.USPS3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USPS3' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.USPS3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USPS4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.USPS4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USPS4' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.USPS4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USPS5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.USPS5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USPS5' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.USPS5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FEDEX0() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.FEDEX0Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FEDEX0' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.FEDEX0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FEDEX1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.FEDEX1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FEDEX1' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.FEDEX1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.PACColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAC' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.PACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEDEX() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.SEDEXColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEDEX' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.SEDEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEDEX10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.SEDEX10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEDEX10' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.SEDEX10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEDEXCobrar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.SEDEXCobrarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEDEXCobrar' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.SEDEXCobrarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEDEXHOJE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.SEDEXHOJEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEDEXHOJE' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.SEDEXHOJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eSEDEX() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.eSEDEXColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eSEDEX' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.eSEDEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MALOTE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipping.MALOTEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MALOTE' in table 'Shipping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipping.MALOTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeShippingNull() As Boolean
            Return Me.IsNull(Me.tableShipping.TypeShippingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeShippingNull()
            Me(Me.tableShipping.TypeShippingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandlingFeeNull() As Boolean
            Return Me.IsNull(Me.tableShipping.HandlingFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandlingFeeNull()
            Me(Me.tableShipping.HandlingFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMin0MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Min0MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMin0MethodNull()
            Me(Me.tableShipping.Min0MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMin1MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Min1MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMin1MethodNull()
            Me(Me.tableShipping.Min1MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMin2MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Min2MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMin2MethodNull()
            Me(Me.tableShipping.Min2MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMin3MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Min3MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMin3MethodNull()
            Me(Me.tableShipping.Min3MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMin4MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Min4MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMin4MethodNull()
            Me(Me.tableShipping.Min4MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMin5MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Min5MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMin5MethodNull()
            Me(Me.tableShipping.Min5MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMax0MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Max0MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMax0MethodNull()
            Me(Me.tableShipping.Max0MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMax1MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Max1MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMax1MethodNull()
            Me(Me.tableShipping.Max1MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMax2MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Max2MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMax2MethodNull()
            Me(Me.tableShipping.Max2MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMax3MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Max3MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMax3MethodNull()
            Me(Me.tableShipping.Max3MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMax4MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Max4MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMax4MethodNull()
            Me(Me.tableShipping.Max4MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMax5MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Max5MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMax5MethodNull()
            Me(Me.tableShipping.Max5MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFree0MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Free0MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFree0MethodNull()
            Me(Me.tableShipping.Free0MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFree1MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Free1MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFree1MethodNull()
            Me(Me.tableShipping.Free1MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFree2MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Free2MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFree2MethodNull()
            Me(Me.tableShipping.Free2MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFree3MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Free3MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFree3MethodNull()
            Me(Me.tableShipping.Free3MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFree4MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Free4MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFree4MethodNull()
            Me(Me.tableShipping.Free4MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFree5MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Free5MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFree5MethodNull()
            Me(Me.tableShipping.Free5MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnable2MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Enable2MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnable2MethodNull()
            Me(Me.tableShipping.Enable2MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnable3MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Enable3MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnable3MethodNull()
            Me(Me.tableShipping.Enable3MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnable4MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Enable4MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnable4MethodNull()
            Me(Me.tableShipping.Enable4MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnable5MethodNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Enable5MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnable5MethodNull()
            Me(Me.tableShipping.Enable5MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethod1NameNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Method1NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethod1NameNull()
            Me(Me.tableShipping.Method1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethod2NameNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Method2NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethod2NameNull()
            Me(Me.tableShipping.Method2NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethod3NameNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Method3NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethod3NameNull()
            Me(Me.tableShipping.Method3NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethod4NameNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Method4NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethod4NameNull()
            Me(Me.tableShipping.Method4NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethod5NameNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Method5NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethod5NameNull()
            Me(Me.tableShipping.Method5NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShRangeTypeNull() As Boolean
            Return Me.IsNull(Me.tableShipping.ShRangeTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShRangeTypeNull()
            Me(Me.tableShipping.ShRangeTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSh0TableBoxNull() As Boolean
            Return Me.IsNull(Me.tableShipping.Sh0TableBoxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSh0TableBoxNull()
            Me(Me.tableShipping.Sh0TableBoxColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
