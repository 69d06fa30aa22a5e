Option Strict Off
Option Explicit On

Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class QueryRelatedRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoTaxNull()
            Me(Me.tableQueryRelated.NoTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrandNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.BrandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrandNull()
            Me(Me.tableQueryRelated.BrandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDownloadFileNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.DownloadFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDownloadFileNull()
            Me(Me.tableQueryRelated.DownloadFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.PositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPositionNull()
            Me(Me.tableQueryRelated.PositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTechnicalSpecsNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.TechnicalSpecsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTechnicalSpecsNull()
            Me(Me.tableQueryRelated.TechnicalSpecsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInventoryNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.InventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInventoryNull()
            Me(Me.tableQueryRelated.InventoryColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SocialNetworkRow
        Inherits Global.System.Data.DataRow
        
        Private tableSocialNetwork As SocialNetworkDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSocialNetwork = CType(Me.Table,SocialNetworkDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SocialNetworkID() As Integer
            Get
                Return CType(Me(Me.tableSocialNetwork.SocialNetworkIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSocialNetwork.SocialNetworkIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FB_Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.FB_EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FB_Enable' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.FB_EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FB_LayoutStyle() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.FB_LayoutStyleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FB_LayoutStyle' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.FB_LayoutStyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FB_VerbDisplay() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.FB_VerbDisplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FB_VerbDisplay' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.FB_VerbDisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FB_ColorScheme() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.FB_ColorSchemeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FB_ColorScheme' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.FB_ColorSchemeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TW_Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.TW_EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TW_Enable' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.TW_EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TW_via() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.TW_viaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TW_via' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.TW_viaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TW_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.TW_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TW_text' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.TW_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TW_related() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.TW_relatedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TW_related' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.TW_relatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TW_count() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.TW_countColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TW_count' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.TW_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt_extra0() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.txt_extra0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt_extra0' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.txt_extra0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt_extra1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.txt_extra1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt_extra1' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.txt_extra1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt_extra2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.txt_extra2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt_extra2' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.txt_extra2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt_extra3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.txt_extra3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt_extra3' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.txt_extra3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt_extra4() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.txt_extra4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt_extra4' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.txt_extra4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt_extra5() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.txt_extra5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt_extra5' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.txt_extra5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt_extra6() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.txt_extra6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt_extra6' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.txt_extra6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt_extra7() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.txt_extra7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt_extra7' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.txt_extra7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt_extra8() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.txt_extra8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt_extra8' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.txt_extra8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt_extra9() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.txt_extra9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt_extra9' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.txt_extra9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boo_extra0() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.boo_extra0Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boo_extra0' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.boo_extra0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boo_extra1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.boo_extra1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boo_extra1' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.boo_extra1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boo_extra2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.boo_extra2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boo_extra2' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.boo_extra2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boo_extra3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.boo_extra3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boo_extra3' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.boo_extra3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boo_extra4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.boo_extra4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boo_extra4' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.boo_extra4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FB_Width() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.FB_WidthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FB_Width' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.FB_WidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FB_ShowFaces() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.FB_ShowFacesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FB_ShowFaces' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.FB_ShowFacesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FB_Font() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocialNetwork.FB_FontColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FB_Font' in table 'SocialNetwork' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocialNetwork.FB_FontColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFB_EnableNull() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.FB_EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFB_EnableNull()
            Me(Me.tableSocialNetwork.FB_EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFB_LayoutStyleNull() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.FB_LayoutStyleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFB_LayoutStyleNull()
            Me(Me.tableSocialNetwork.FB_LayoutStyleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFB_VerbDisplayNull() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.FB_VerbDisplayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFB_VerbDisplayNull()
            Me(Me.tableSocialNetwork.FB_VerbDisplayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFB_ColorSchemeNull() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.FB_ColorSchemeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFB_ColorSchemeNull()
            Me(Me.tableSocialNetwork.FB_ColorSchemeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTW_EnableNull() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.TW_EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTW_EnableNull()
            Me(Me.tableSocialNetwork.TW_EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTW_viaNull() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.TW_viaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTW_viaNull()
            Me(Me.tableSocialNetwork.TW_viaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTW_textNull() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.TW_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTW_textNull()
            Me(Me.tableSocialNetwork.TW_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTW_relatedNull() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.TW_relatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTW_relatedNull()
            Me(Me.tableSocialNetwork.TW_relatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTW_countNull() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.TW_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTW_countNull()
            Me(Me.tableSocialNetwork.TW_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt_extra0Null() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.txt_extra0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt_extra0Null()
            Me(Me.tableSocialNetwork.txt_extra0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt_extra1Null() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.txt_extra1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt_extra1Null()
            Me(Me.tableSocialNetwork.txt_extra1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt_extra2Null() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.txt_extra2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt_extra2Null()
            Me(Me.tableSocialNetwork.txt_extra2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt_extra3Null() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.txt_extra3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt_extra3Null()
            Me(Me.tableSocialNetwork.txt_extra3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt_extra4Null() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.txt_extra4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt_extra4Null()
            Me(Me.tableSocialNetwork.txt_extra4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt_extra5Null() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.txt_extra5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt_extra5Null()
            Me(Me.tableSocialNetwork.txt_extra5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt_extra6Null() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.txt_extra6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt_extra6Null()
            Me(Me.tableSocialNetwork.txt_extra6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt_extra7Null() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.txt_extra7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt_extra7Null()
            Me(Me.tableSocialNetwork.txt_extra7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt_extra8Null() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.txt_extra8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt_extra8Null()
            Me(Me.tableSocialNetwork.txt_extra8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt_extra9Null() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.txt_extra9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt_extra9Null()
            Me(Me.tableSocialNetwork.txt_extra9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isboo_extra0Null() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.boo_extra0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setboo_extra0Null()
            Me(Me.tableSocialNetwork.boo_extra0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isboo_extra1Null() As Boolean
            Return Me.IsNull(Me.tableSocialNetwork.boo_extra1Column)
        End Function
        
    End Class
    
End Class
