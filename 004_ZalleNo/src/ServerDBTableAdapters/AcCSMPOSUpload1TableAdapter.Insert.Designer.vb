Namespace ServerDBTableAdapters
    
    Partial Public Class AcCSMPOSUpload1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal DocumentNo As String,  _
                    ByVal CardID As String,  _
                    ByVal DocumentDate As Global.System.Nullable(Of Date),  _
                    ByVal SalesPerson As String,  _
                    ByVal Area As String,  _
                    ByVal ShipVia As String,  _
                    ByVal ShipAttention As String,  _
                    ByVal ShipAddress1 As String,  _
                    ByVal ShipAddress2 As String,  _
                    ByVal ShipAddress3 As String,  _
                    ByVal ShipAddress4 As String,  _
                    ByVal ShipTel1 As String,  _
                    ByVal ShipTel2 As String,  _
                    ByVal Amount As Global.System.Nullable(Of Decimal),  _
                    ByVal Discount As Global.System.Nullable(Of Decimal),  _
                    ByVal Tax As Global.System.Nullable(Of Decimal),  _
                    ByVal Remark As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Global.System.Nullable(Of Date),  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Global.System.Nullable(Of Date),  _
                    ByVal Counter As String,  _
                    ByVal IsSync As String,  _
                    ByVal Terminal As String,  _
                    ByVal Cash As Global.System.Nullable(Of Decimal),  _
                    ByVal Cashier As String,  _
                    ByVal TotalQty As Global.System.Nullable(Of Double),  _
                    ByVal Change As Global.System.Nullable(Of Decimal),  _
                    ByVal DocumentTime As Global.System.Nullable(Of Date),  _
                    ByVal Card As Global.System.Nullable(Of Decimal),  _
                    ByVal Other As Global.System.Nullable(Of Decimal),  _
                    ByVal CardNo As String,  _
                    ByVal BankCharges As Global.System.Nullable(Of Decimal),  _
                    ByVal ApprovalCode As String,  _
                    ByVal CardType As String,  _
                    ByVal CardAccount As String,  _
                    ByVal TableNo As String,  _
                    ByVal Tax1 As Global.System.Nullable(Of Decimal),  _
                    ByVal BankChargesType As String,  _
                    ByVal Point1 As Global.System.Nullable(Of Double),  _
                    ByVal Point2 As Global.System.Nullable(Of Double),  _
                    ByVal Point3 As Global.System.Nullable(Of Double),  _
                    ByVal PointMethod As String,  _
                    ByVal Points As Global.System.Nullable(Of Decimal),  _
                    ByVal PointAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal AllowPoint As String,  _
                    ByVal UploadDate As Global.System.Nullable(Of Date),  _
                    ByVal PointExcludeDiscount As String,  _
                    ByVal SupervisorLogin As String,  _
                    ByVal Void As String,  _
                    ByVal IsVoidSync As String,  _
                    ByVal TermID As String,  _
                    ByVal JobNo As String,  _
                    ByVal DeleteLogin As String,  _
                    ByVal Point4 As Global.System.Nullable(Of Decimal),  _
                    ByVal VoidLogin As String,  _
                    ByVal DiscountLogin As String,  _
                    ByVal ItemDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal NetAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal PointCollect As Global.System.Nullable(Of Decimal),  _
                    ByVal Status As String,  _
                    ByVal Pax As Global.System.Nullable(Of Integer),  _
                    ByVal Type As String,  _
                    ByVal CentBalance As Global.System.Nullable(Of Decimal)) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            If (CardID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CardID,String)
            End If
            If (DocumentDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(DocumentDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (SalesPerson Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(SalesPerson,String)
            End If
            If (Area Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Area,String)
            End If
            If (ShipVia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ShipVia,String)
            End If
            If (ShipAttention Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ShipAttention,String)
            End If
            If (ShipAddress1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ShipAddress1,String)
            End If
            If (ShipAddress2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ShipAddress2,String)
            End If
            If (ShipAddress3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ShipAddress3,String)
            End If
            If (ShipAddress4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ShipAddress4,String)
            End If
            If (ShipTel1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ShipTel1,String)
            End If
            If (ShipTel2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ShipTel2,String)
            End If
            If (Amount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Amount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Discount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Discount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Tax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Tax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Remark Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Remark,String)
            End If
            If (CreateBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CreateBy,String)
            End If
            If (CreateDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CreateDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (EditBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(EditBy,String)
            End If
            If (EditDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(EditDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Counter Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Counter,String)
            End If
            If (IsSync Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(IsSync,String)
            End If
            If (Terminal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Terminal,String)
            End If
            If (Cash.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Cash.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Cashier Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Cashier,String)
            End If
            If (TotalQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(TotalQty.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Change.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Change.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DocumentTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(DocumentTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Card.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Card.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Other.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Other.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (CardNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(CardNo,String)
            End If
            If (BankCharges.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(BankCharges.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ApprovalCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ApprovalCode,String)
            End If
            If (CardType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(CardType,String)
            End If
            If (CardAccount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(CardAccount,String)
            End If
            If (TableNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(TableNo,String)
            End If
            If (Tax1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Tax1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (BankChargesType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(BankChargesType,String)
            End If
            If (Point1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Point1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Point2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Point2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Point3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Point3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (PointMethod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(PointMethod,String)
            End If
            If (Points.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Points.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (PointAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(PointAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (AllowPoint Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(AllowPoint,String)
            End If
            If (UploadDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(UploadDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (PointExcludeDiscount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(PointExcludeDiscount,String)
            End If
            If (SupervisorLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(SupervisorLogin,String)
            End If
            If (Void Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Void,String)
            End If
            If (IsVoidSync Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(IsVoidSync,String)
            End If
            If (TermID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(TermID,String)
            End If
            If (JobNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(JobNo,String)
            End If
            If (DeleteLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(DeleteLogin,String)
            End If
            If (Point4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Point4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (VoidLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(VoidLogin,String)
            End If
            If (DiscountLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(DiscountLogin,String)
            End If
            If (ItemDiscount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(ItemDiscount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (NetAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(NetAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (PointCollect.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(PointCollect.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Status Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Status,String)
            End If
            If (Pax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Pax.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Type Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(Type,String)
            End If
            If (CentBalance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(CentBalance.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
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
