Option Strict Off
Option Explicit On

Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FormFieldsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldName4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldName4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldName4' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldName4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldName5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldName5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldName5' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldName5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldName6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldName6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldName6' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldName6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldName7() As String
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldName7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldName7' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldName7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldName8() As String
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldName8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldName8' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldName8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldSize1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldSize1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldSize1' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldSize1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldSize2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldSize2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldSize2' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldSize2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldSize3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldSize3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldSize3' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldSize3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldSize4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldSize4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldSize4' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldSize4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldSize5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldSize5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldSize5' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldSize5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldSize6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldSize6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldSize6' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldSize6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldSize7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldSize7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldSize7' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldSize7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldSize8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldSize8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldSize8' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldSize8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldEnable1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldEnable1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldEnable1' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldEnable1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldEnable2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldEnable2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldEnable2' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldEnable2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldEnable3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldEnable3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldEnable3' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldEnable3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldEnable4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldEnable4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldEnable4' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldEnable4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldEnable5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldEnable5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldEnable5' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldEnable5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldEnable6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldEnable6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldEnable6' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldEnable6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldEnable7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldEnable7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldEnable7' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldEnable7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldEnable8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormFields.FieldEnable8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldEnable8' in table 'FormFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormFields.FieldEnable8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldName1Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldName1Null()
            Me(Me.tableFormFields.FieldName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldName2Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldName2Null()
            Me(Me.tableFormFields.FieldName2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldName3Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldName3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldName3Null()
            Me(Me.tableFormFields.FieldName3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldName4Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldName4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldName4Null()
            Me(Me.tableFormFields.FieldName4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldName5Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldName5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldName5Null()
            Me(Me.tableFormFields.FieldName5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldName6Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldName6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldName6Null()
            Me(Me.tableFormFields.FieldName6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldName7Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldName7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldName7Null()
            Me(Me.tableFormFields.FieldName7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldName8Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldName8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldName8Null()
            Me(Me.tableFormFields.FieldName8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldSize1Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldSize1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldSize1Null()
            Me(Me.tableFormFields.FieldSize1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldSize2Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldSize2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldSize2Null()
            Me(Me.tableFormFields.FieldSize2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldSize3Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldSize3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldSize3Null()
            Me(Me.tableFormFields.FieldSize3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldSize4Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldSize4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldSize4Null()
            Me(Me.tableFormFields.FieldSize4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldSize5Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldSize5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldSize5Null()
            Me(Me.tableFormFields.FieldSize5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldSize6Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldSize6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldSize6Null()
            Me(Me.tableFormFields.FieldSize6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldSize7Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldSize7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldSize7Null()
            Me(Me.tableFormFields.FieldSize7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldSize8Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldSize8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldSize8Null()
            Me(Me.tableFormFields.FieldSize8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldEnable1Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldEnable1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldEnable1Null()
            Me(Me.tableFormFields.FieldEnable1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldEnable2Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldEnable2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldEnable2Null()
            Me(Me.tableFormFields.FieldEnable2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldEnable3Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldEnable3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldEnable3Null()
            Me(Me.tableFormFields.FieldEnable3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldEnable4Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldEnable4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldEnable4Null()
            Me(Me.tableFormFields.FieldEnable4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldEnable5Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldEnable5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldEnable5Null()
            Me(Me.tableFormFields.FieldEnable5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldEnable6Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldEnable6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldEnable6Null()
            Me(Me.tableFormFields.FieldEnable6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldEnable7Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldEnable7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldEnable7Null()
            Me(Me.tableFormFields.FieldEnable7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldEnable8Null() As Boolean
            Return Me.IsNull(Me.tableFormFields.FieldEnable8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldEnable8Null()
            Me(Me.tableFormFields.FieldEnable8Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class GeneralRow
        Inherits Global.System.Data.DataRow
        
        Private tableGeneral As GeneralDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGeneral = CType(Me.Table,GeneralDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GeneralID() As Integer
            Get
                Return CType(Me(Me.tableGeneral.GeneralIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGeneral.GeneralIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zip() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zip' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.EmailColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
