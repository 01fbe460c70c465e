Namespace ServerDBTableAdapters
    
    Partial Public Class AcCSDPOSUpload1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal DocumentNo As String, ByVal ItemNo As Integer, ByVal StockID As String, ByVal Qty As Global.System.Nullable(Of Decimal), ByVal Cost As Global.System.Nullable(Of Decimal), ByVal Price As Global.System.Nullable(Of Decimal), ByVal Discount As Global.System.Nullable(Of Decimal), ByVal Notes As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal BarCode As String, ByVal UOM As String, ByVal UomQty As Global.System.Nullable(Of Decimal), ByVal StkPoint1 As Global.System.Nullable(Of Decimal), ByVal StkPoint2 As Global.System.Nullable(Of Decimal), ByVal StkPoint3 As Global.System.Nullable(Of Decimal), ByVal StkPointMethod As String, ByVal IsWeight As String, ByVal IsPwp As String, ByVal MixID As String, ByVal IsSent As String, ByVal IsStkQty As String, ByVal IsFreeOne As String, ByVal FOC As String, ByVal MinPriceLogin As String, ByVal RecNo As Global.System.Nullable(Of Integer), ByVal ItemAmount As Global.System.Nullable(Of Decimal), ByVal ItemTotal As Global.System.Nullable(Of Decimal), ByVal NegativeQtyLogin As String, ByVal DiscPercent As Global.System.Nullable(Of Decimal), ByVal DiscountLogin As String, ByVal StkPoint4 As Global.System.Nullable(Of Decimal), ByVal StkPoints As Global.System.Nullable(Of Decimal), ByVal StkPointAmt As Global.System.Nullable(Of Decimal), ByVal IsWeightItem As String, ByVal MinimumPrice As Global.System.Nullable(Of Decimal), ByVal PromoPrice As Global.System.Nullable(Of Decimal), ByVal StkDiscQty As Global.System.Nullable(Of Decimal), ByVal StkDiscount As Global.System.Nullable(Of Decimal), ByVal PwpPrice As Global.System.Nullable(Of Decimal), ByVal PwpAmount As Global.System.Nullable(Of Decimal), ByVal DiscountPromo As Global.System.Nullable(Of Decimal), ByVal DiscountQtyDisc As Global.System.Nullable(Of Decimal), ByVal DiscountMixMatch As Global.System.Nullable(Of Decimal), ByVal DiscountPWP As Global.System.Nullable(Of Decimal), ByVal MixNoOfItem As Global.System.Nullable(Of Integer), ByVal MixDiscount As Global.System.Nullable(Of Decimal), ByVal DiscountUser As Global.System.Nullable(Of Decimal), ByVal FreeOneQty As Global.System.Nullable(Of Integer), ByVal StkGroupPoints As Global.System.Nullable(Of Decimal), ByVal StkGroupPointAmount As Global.System.Nullable(Of Decimal), ByVal TaxPerc As Global.System.Nullable(Of Decimal), ByVal SMCode As String) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(ItemNo,Integer)
            If (StockID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(StockID,String)
            End If
            If (Qty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Qty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Cost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Cost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Price.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Price.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Discount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Discount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Notes,String)
            End If
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CreateBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(CreateDate,Date)
            If (EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EditBy")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(EditBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(EditDate,Date)
            If (BarCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(BarCode,String)
            End If
            If (UOM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(UOM,String)
            End If
            If (UomQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(UomQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (StkPoint1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(StkPoint1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (StkPoint2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(StkPoint2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (StkPoint3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(StkPoint3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (StkPointMethod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(StkPointMethod,String)
            End If
            If (IsWeight Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(IsWeight,String)
            End If
            If (IsPwp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(IsPwp,String)
            End If
            If (MixID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(MixID,String)
            End If
            If (IsSent Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(IsSent,String)
            End If
            If (IsStkQty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(IsStkQty,String)
            End If
            If (IsFreeOne Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(IsFreeOne,String)
            End If
            If (FOC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(FOC,String)
            End If
            If (MinPriceLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(MinPriceLogin,String)
            End If
            If (RecNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(RecNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (ItemAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ItemAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ItemTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ItemTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (NegativeQtyLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(NegativeQtyLogin,String)
            End If
            If (DiscPercent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(DiscPercent.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DiscountLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(DiscountLogin,String)
            End If
            If (StkPoint4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(StkPoint4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (StkPoints.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(StkPoints.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (StkPointAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(StkPointAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (IsWeightItem Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(IsWeightItem,String)
            End If
            If (MinimumPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(MinimumPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (PromoPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(PromoPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (StkDiscQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(StkDiscQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (StkDiscount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(StkDiscount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (PwpPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(PwpPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (PwpAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(PwpAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (DiscountPromo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(DiscountPromo.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DiscountQtyDisc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DiscountQtyDisc.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (DiscountMixMatch.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(DiscountMixMatch.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (DiscountPWP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(DiscountPWP.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (MixNoOfItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(MixNoOfItem.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (MixDiscount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(MixDiscount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (DiscountUser.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(DiscountUser.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (FreeOneQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(FreeOneQty.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (StkGroupPoints.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(StkGroupPoints.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (StkGroupPointAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(StkGroupPointAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (TaxPerc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(TaxPerc.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (SMCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SMCode")
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(SMCode,String)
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
