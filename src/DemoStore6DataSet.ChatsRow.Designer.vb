Option Strict Off
Option Explicit On

Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ChatsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msn1Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Msn1ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Msn1Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Msn1ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msn2Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Msn2ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Msn2Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Msn2ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msn3Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Msn3ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Msn3Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Msn3ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msn4Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Msn4ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Msn4Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Msn4ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AolEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.AolEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AolEnable' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.AolEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AolID() As String
            Get
                Try 
                    Return CType(Me(Me.tableChats.AolIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AolID' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.AolIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aol1Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Aol1ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aol1Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Aol1ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aol2Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Aol2ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aol2Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Aol2ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aol3Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Aol3ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aol3Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Aol3ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aol4Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Aol4ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aol4Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Aol4ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GooEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.GooEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GooEnable' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.GooEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GooID() As String
            Get
                Try 
                    Return CType(Me(Me.tableChats.GooIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GooID' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.GooIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Goo1Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Goo1ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Goo1Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Goo1ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Goo2Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Goo2ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Goo2Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Goo2ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Goo3Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Goo3ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Goo3Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Goo3ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Goo4Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Goo4ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Goo4Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Goo4ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SkyEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.SkyEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkyEnable' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.SkyEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SkyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableChats.SkyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkyID' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.SkyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sky1Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Sky1ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sky1Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Sky1ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sky2Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Sky2ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sky2Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Sky2ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sky3Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Sky3ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sky3Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Sky3ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sky4Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Sky4ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sky4Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Sky4ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YahEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.YahEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YahEnable' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.YahEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YahID() As String
            Get
                Try 
                    Return CType(Me(Me.tableChats.YahIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YahID' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.YahIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yah1Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Yah1ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yah1Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Yah1ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yah2Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Yah2ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yah2Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Yah2ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yah3Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Yah3ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yah3Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Yah3ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yah4Chat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChats.Yah4ChatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yah4Chat' in table 'Chats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChats.Yah4ChatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsnEnableNull() As Boolean
            Return Me.IsNull(Me.tableChats.MsnEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsnEnableNull()
            Me(Me.tableChats.MsnEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsnIDNull() As Boolean
            Return Me.IsNull(Me.tableChats.MsnIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsnIDNull()
            Me(Me.tableChats.MsnIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsn1ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Msn1ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsn1ChatNull()
            Me(Me.tableChats.Msn1ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsn2ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Msn2ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsn2ChatNull()
            Me(Me.tableChats.Msn2ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsn3ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Msn3ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsn3ChatNull()
            Me(Me.tableChats.Msn3ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsn4ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Msn4ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsn4ChatNull()
            Me(Me.tableChats.Msn4ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAolEnableNull() As Boolean
            Return Me.IsNull(Me.tableChats.AolEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAolEnableNull()
            Me(Me.tableChats.AolEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAolIDNull() As Boolean
            Return Me.IsNull(Me.tableChats.AolIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAolIDNull()
            Me(Me.tableChats.AolIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAol1ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Aol1ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAol1ChatNull()
            Me(Me.tableChats.Aol1ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAol2ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Aol2ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAol2ChatNull()
            Me(Me.tableChats.Aol2ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAol3ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Aol3ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAol3ChatNull()
            Me(Me.tableChats.Aol3ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAol4ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Aol4ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAol4ChatNull()
            Me(Me.tableChats.Aol4ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGooEnableNull() As Boolean
            Return Me.IsNull(Me.tableChats.GooEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGooEnableNull()
            Me(Me.tableChats.GooEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGooIDNull() As Boolean
            Return Me.IsNull(Me.tableChats.GooIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGooIDNull()
            Me(Me.tableChats.GooIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoo1ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Goo1ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoo1ChatNull()
            Me(Me.tableChats.Goo1ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoo2ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Goo2ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoo2ChatNull()
            Me(Me.tableChats.Goo2ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoo3ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Goo3ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoo3ChatNull()
            Me(Me.tableChats.Goo3ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoo4ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Goo4ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoo4ChatNull()
            Me(Me.tableChats.Goo4ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSkyEnableNull() As Boolean
            Return Me.IsNull(Me.tableChats.SkyEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSkyEnableNull()
            Me(Me.tableChats.SkyEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSkyIDNull() As Boolean
            Return Me.IsNull(Me.tableChats.SkyIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSkyIDNull()
            Me(Me.tableChats.SkyIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSky1ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Sky1ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSky1ChatNull()
            Me(Me.tableChats.Sky1ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSky2ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Sky2ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSky2ChatNull()
            Me(Me.tableChats.Sky2ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSky3ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Sky3ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSky3ChatNull()
            Me(Me.tableChats.Sky3ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSky4ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Sky4ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSky4ChatNull()
            Me(Me.tableChats.Sky4ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYahEnableNull() As Boolean
            Return Me.IsNull(Me.tableChats.YahEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYahEnableNull()
            Me(Me.tableChats.YahEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYahIDNull() As Boolean
            Return Me.IsNull(Me.tableChats.YahIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYahIDNull()
            Me(Me.tableChats.YahIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYah1ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Yah1ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYah1ChatNull()
            Me(Me.tableChats.Yah1ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYah2ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Yah2ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYah2ChatNull()
            Me(Me.tableChats.Yah2ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYah3ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Yah3ChatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYah3ChatNull()
            Me(Me.tableChats.Yah3ChatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYah4ChatNull() As Boolean
            Return Me.IsNull(Me.tableChats.Yah4ChatColumn)
        End Function
        
    End Class
    
End Class
