Namespace DemoStore6DataSetTableAdapters
    
    Partial Public Class ShippingTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal ShippingID As Global.System.Nullable(Of Integer),  _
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
                    ByVal MALOTE As Boolean) As Integer
            If (ShippingID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ShippingID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (TypeShipping.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(TypeShipping.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (HandlingFee.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(HandlingFee.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Min0Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Min0Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Min1Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Min1Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Min2Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Min2Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Min3Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Min3Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Min4Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Min4Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Min5Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Min5Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Max0Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Max0Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Max1Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Max1Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Max2Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Max2Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Max3Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Max3Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Max4Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Max4Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Max5Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Max5Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Free0Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Free0Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Free1Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Free1Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Free2Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Free2Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Free3Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Free3Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Free4Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Free4Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Free5Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Free5Method.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Enable2Method,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Enable3Method,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Enable4Method,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Enable5Method,Boolean)
            If (Method1Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Method1Name,String)
            End If
            If (Method2Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Method2Name,String)
            End If
            If (Method3Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Method3Name,String)
            End If
            If (Method4Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Method4Name,String)
            End If
            If (Method5Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Method5Name,String)
            End If
            If (ShRangeType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ShRangeType,String)
            End If
            If (Sh0TableBox.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Sh0TableBox.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Sh1TableBox.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Sh1TableBox.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Sh2TableBox.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Sh2TableBox.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Sh3TableBox.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Sh3TableBox.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Sh4TableBox.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Sh4TableBox.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Sh5TableBox.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Sh5TableBox.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Sh6TableBox.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Sh6TableBox.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Sh7TableBox.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Sh7TableBox.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Sh8TableBox.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Sh8TableBox.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Sh9TableBox.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Sh9TableBox.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Sh10TableBox.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Sh10TableBox.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(UPS0,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(UPS1,Boolean)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(UPS2,Boolean)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(UPS3,Boolean)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(UPS4,Boolean)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(UPS5,Boolean)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(USPS0,Boolean)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(USPS1,Boolean)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(USPS2,Boolean)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(USPS3,Boolean)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(USPS4,Boolean)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(USPS5,Boolean)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(FEDEX0,Boolean)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(FEDEX1,Boolean)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(PAC,Boolean)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(SEDEX,Boolean)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(SEDEX10,Boolean)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(SEDEXCobrar,Boolean)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(SEDEXHOJE,Boolean)
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(eSEDEX,Boolean)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(MALOTE,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
