Option Strict Off
Option Explicit On

Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class GeneralRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BackupEmail() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.BackupEmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackupEmail' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.BackupEmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Payment() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.PaymentColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Payment' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.PaymentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TaxName1() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.TaxName1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxName1' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.TaxName1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TaxName2() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.TaxName2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxName2' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.TaxName2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TaxName3() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.TaxName3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxName3' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.TaxName3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tax1Shipping() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableGeneral.Tax1ShippingColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1Shipping' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableGeneral.Tax1ShippingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tax2Shipping() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableGeneral.Tax2ShippingColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax2Shipping' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableGeneral.Tax2ShippingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tax3Shipping() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableGeneral.Tax3ShippingColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax3Shipping' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableGeneral.Tax3ShippingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ItemsPerScreen() As Double
            Get
                Try
                    Return CType(Me(Me.tableGeneral.ItemsPerScreenColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemsPerScreen' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableGeneral.ItemsPerScreenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ItemsRow() As Integer
            Get
                Try
                    Return CType(Me(Me.tableGeneral.ItemsRowColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemsRow' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableGeneral.ItemsRowColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LogoImage() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.LogoImageColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogoImage' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.LogoImageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PriceChange() As Double
            Get
                Try
                    Return CType(Me(Me.tableGeneral.PriceChangeColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceChange' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableGeneral.PriceChangeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PriceChangeType() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.PriceChangeTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceChangeType' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.PriceChangeTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ToolbarPosition() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.ToolbarPositionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToolbarPosition' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.ToolbarPositionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HightToolbar() As Integer
            Get
                Try
                    Return CType(Me(Me.tableGeneral.HightToolbarColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HightToolbar' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableGeneral.HightToolbarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OrderBy() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.OrderByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderBy' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.OrderByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DispSearch() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableGeneral.DispSearchColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispSearch' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableGeneral.DispSearchColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DispBlend() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableGeneral.DispBlendColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispBlend' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableGeneral.DispBlendColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DomainName() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.DomainNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DomainName' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.DomainNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserFTP() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.UserFTPColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFTP' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.UserFTPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Password() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.PasswordColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.PasswordColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SiteFTP() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.SiteFTPColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteFTP' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.SiteFTPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PathFTP() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.PathFTPColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PathFTP' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.PathFTPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ImageControl() As Integer
            Get
                Try
                    Return CType(Me(Me.tableGeneral.ImageControlColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageControl' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableGeneral.ImageControlColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ImagesWidth() As Double
            Get
                Try
                    Return CType(Me(Me.tableGeneral.ImagesWidthColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImagesWidth' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableGeneral.ImagesWidthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ImagesHeigth() As Double
            Get
                Try
                    Return CType(Me(Me.tableGeneral.ImagesHeigthColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImagesHeigth' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableGeneral.ImagesHeigthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MenuWidth() As Double
            Get
                Try
                    Return CType(Me(Me.tableGeneral.MenuWidthColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MenuWidth' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableGeneral.MenuWidthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CurrencyType() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.CurrencyTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyType' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.CurrencyTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ConfirmationEmail() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.ConfirmationEmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConfirmationEmail' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.ConfirmationEmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Keywords() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.KeywordsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Keywords' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.KeywordsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Encrypted() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableGeneral.EncryptedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Encrypted' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableGeneral.EncryptedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PassEncrypt() As Integer
            Get
                Try
                    Return CType(Me(Me.tableGeneral.PassEncryptColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassEncrypt' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableGeneral.PassEncryptColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SendType() As Double
            Get
                Try
                    Return CType(Me(Me.tableGeneral.SendTypeColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SendType' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableGeneral.SendTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FieldItems() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.FieldItemsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldItems' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.FieldItemsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FieldTotal() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.FieldTotalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldTotal' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.FieldTotalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FieldFreight() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.FieldFreightColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldFreight' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.FieldFreightColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FieldSalesTax() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.FieldSalesTaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldSalesTax' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.FieldSalesTaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FieldTotalOrder() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.FieldTotalOrderColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldTotalOrder' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.FieldTotalOrderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FieldPayType() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.FieldPayTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldPayType' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.FieldPayTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FieldOrder() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.FieldOrderColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldOrder' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.FieldOrderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FieldConfirmation() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.FieldConfirmationColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldConfirmation' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.FieldConfirmationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FieldSendInfo() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.FieldSendInfoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldSendInfo' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.FieldSendInfoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SingleLine() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableGeneral.SingleLineColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SingleLine' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableGeneral.SingleLineColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DisplayTotalOrder() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableGeneral.DisplayTotalOrderColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayTotalOrder' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableGeneral.DisplayTotalOrderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PayPal() As String
            Get
                Try
                    Return CType(Me(Me.tableGeneral.PayPalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayPal' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableGeneral.PayPalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EnablePayPal() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableGeneral.EnablePayPalColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnablePayPal' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableGeneral.EnablePayPalColumn) = value
            End Set
        End Property

    End Class

End Class
