Option Strict Off
Option Explicit On

Namespace ServerDBTableAdapters
    
    Partial Public Class AcCSDPOSUploadTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal StockID As String,  _
                    ByVal Qty As Global.System.Nullable(Of Decimal),  _
                    ByVal Cost As Global.System.Nullable(Of Decimal),  _
                    ByVal Price As Global.System.Nullable(Of Decimal),  _
                    ByVal Discount As Global.System.Nullable(Of Decimal),  _
                    ByVal Notes As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal BarCode As String,  _
                    ByVal UOM As String,  _
                    ByVal UomQty As Global.System.Nullable(Of Decimal),  _
                    ByVal StkPoint1 As Global.System.Nullable(Of Decimal),  _
                    ByVal StkPoint2 As Global.System.Nullable(Of Decimal),  _
                    ByVal StkPoint3 As Global.System.Nullable(Of Decimal),  _
                    ByVal StkPointMethod As String,  _
                    ByVal IsWeight As String,  _
                    ByVal IsPwp As String,  _
                    ByVal MixID As String,  _
                    ByVal IsSent As String,  _
                    ByVal IsStkQty As String,  _
                    ByVal IsFreeOne As String,  _
                    ByVal FOC As String,  _
                    ByVal MinPriceLogin As String,  _
                    ByVal RecNo As Global.System.Nullable(Of Integer),  _
                    ByVal ItemAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal NegativeQtyLogin As String,  _
                    ByVal DiscPercent As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountLogin As String,  _
                    ByVal StkPoint4 As Global.System.Nullable(Of Decimal),  _
                    ByVal StkPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal StkPointAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal IsWeightItem As String,  _
                    ByVal MinimumPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal PromoPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal StkDiscQty As Global.System.Nullable(Of Decimal),  _
                    ByVal StkDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal PwpPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal PwpAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountPromo As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountQtyDisc As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountMixMatch As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountPWP As Global.System.Nullable(Of Decimal),  _
                    ByVal MixNoOfItem As Global.System.Nullable(Of Integer),  _
                    ByVal MixDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountUser As Global.System.Nullable(Of Decimal),  _
                    ByVal FreeOneQty As Global.System.Nullable(Of Integer),  _
                    ByVal StkGroupPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal StkGroupPointAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxPerc As Global.System.Nullable(Of Decimal),  _
                    ByVal SMCode As String,  _
                    ByVal fGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal GSTRateD As Global.System.Nullable(Of Decimal),  _
                    ByVal sIsGSTCom As String,  _
                    ByVal GstPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal sIsGST As String,  _
                    ByVal PriceWGST As Global.System.Nullable(Of Decimal),  _
                    ByVal PriceWOGST As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscWGST As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscWOGST As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemTotalWGST As Global.System.Nullable(Of Decimal),  _
                    ByVal GSTComAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal GSTAccD As String,  _
                    ByVal GSTDeptD As String,  _
                    ByVal IsGstTaxExc As String,  _
                    ByVal AcGstTaxCode As String,  _
                    ByVal PriceInput As Global.System.Nullable(Of Decimal),  _
                    ByVal IsTradeIn As String,  _
                    ByVal Original_DocumentNo As String,  _
                    ByVal Original_ItemNo As Integer,  _
                    ByVal Original_StockID As String,  _
                    ByVal Original_Qty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Cost As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Price As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Discount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CreateBy As String,  _
                    ByVal Original_CreateDate As Date,  _
                    ByVal Original_EditBy As String,  _
                    ByVal Original_EditDate As Date,  _
                    ByVal Original_BarCode As String,  _
                    ByVal Original_UOM As String,  _
                    ByVal Original_UomQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkPoint1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkPoint2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkPoint3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkPointMethod As String,  _
                    ByVal Original_IsWeight As String,  _
                    ByVal Original_IsPwp As String,  _
                    ByVal Original_MixID As String,  _
                    ByVal Original_IsSent As String,  _
                    ByVal Original_IsStkQty As String,  _
                    ByVal Original_IsFreeOne As String,  _
                    ByVal Original_FOC As String,  _
                    ByVal Original_MinPriceLogin As String,  _
                    ByVal Original_RecNo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ItemAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ItemTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_NegativeQtyLogin As String,  _
                    ByVal Original_DiscPercent As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountLogin As String,  _
                    ByVal Original_StkPoint4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkPointAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IsWeightItem As String,  _
                    ByVal Original_MinimumPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PromoPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkDiscQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PwpPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PwpAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountPromo As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountQtyDisc As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountMixMatch As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountPWP As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MixNoOfItem As Global.System.Nullable(Of Integer),  _
                    ByVal Original_MixDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountUser As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_FreeOneQty As Global.System.Nullable(Of Integer),  _
                    ByVal Original_StkGroupPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkGroupPointAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPerc As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SMCode As String,  _
                    ByVal Original_fGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_GSTRateD As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_sIsGSTCom As String,  _
                    ByVal Original_GstPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_sIsGST As String,  _
                    ByVal Original_PriceWGST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PriceWOGST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscWGST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscWOGST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ItemTotalWGST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_GSTComAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_GSTAccD As String,  _
                    ByVal Original_GSTDeptD As String,  _
                    ByVal Original_IsGstTaxExc As String,  _
                    ByVal Original_AcGstTaxCode As String,  _
                    ByVal Original_PriceInput As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IsTradeIn As String) As Integer
            Return Me.Update(Original_DocumentNo, Original_ItemNo, StockID, Qty, Cost, Price, Discount, Notes, CreateBy, CreateDate, EditBy, EditDate, BarCode, UOM, UomQty, StkPoint1, StkPoint2, StkPoint3, StkPointMethod, IsWeight, IsPwp, MixID, IsSent, IsStkQty, IsFreeOne, FOC, MinPriceLogin, RecNo, ItemAmount, ItemTotal, NegativeQtyLogin, DiscPercent, DiscountLogin, StkPoint4, StkPoints, StkPointAmt, IsWeightItem, MinimumPrice, PromoPrice, StkDiscQty, StkDiscount, PwpPrice, PwpAmount, DiscountPromo, DiscountQtyDisc, DiscountMixMatch, DiscountPWP, MixNoOfItem, MixDiscount, DiscountUser, FreeOneQty, StkGroupPoints, StkGroupPointAmount, TaxPerc, SMCode, fGSTAmt, GSTRateD, sIsGSTCom, GstPrice, sIsGST, PriceWGST, PriceWOGST, DiscWGST, DiscWOGST, ItemTotalWGST, GSTComAmt, GSTAccD, GSTDeptD, IsGstTaxExc, AcGstTaxCode, PriceInput, IsTradeIn, Original_DocumentNo, Original_ItemNo, Original_StockID, Original_Qty, Original_Cost, Original_Price, Original_Discount, Original_CreateBy, Original_CreateDate, Original_EditBy, Original_EditDate, Original_BarCode, Original_UOM, Original_UomQty, Original_StkPoint1, Original_StkPoint2, Original_StkPoint3, Original_StkPointMethod, Original_IsWeight, Original_IsPwp, Original_MixID, Original_IsSent, Original_IsStkQty, Original_IsFreeOne, Original_FOC, Original_MinPriceLogin, Original_RecNo, Original_ItemAmount, Original_ItemTotal, Original_NegativeQtyLogin, Original_DiscPercent, Original_DiscountLogin, Original_StkPoint4, Original_StkPoints, Original_StkPointAmt, Original_IsWeightItem, Original_MinimumPrice, Original_PromoPrice, Original_StkDiscQty, Original_StkDiscount, Original_PwpPrice, Original_PwpAmount, Original_DiscountPromo, Original_DiscountQtyDisc, Original_DiscountMixMatch, Original_DiscountPWP, Original_MixNoOfItem, Original_MixDiscount, Original_DiscountUser, Original_FreeOneQty, Original_StkGroupPoints, Original_StkGroupPointAmount, Original_TaxPerc, Original_SMCode, Original_fGSTAmt, Original_GSTRateD, Original_sIsGSTCom, Original_GstPrice, Original_sIsGST, Original_PriceWGST, Original_PriceWOGST, Original_DiscWGST, Original_DiscWOGST, Original_ItemTotalWGST, Original_GSTComAmt, Original_GSTAccD, Original_GSTDeptD, Original_IsGstTaxExc, Original_AcGstTaxCode, Original_PriceInput, Original_IsTradeIn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteRecord(ByVal Original_DocumentNo As String, ByVal ItemNo As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                command.Parameters(0).Value = CType(Original_DocumentNo,String)
            End If
            command.Parameters(1).Value = CType(ItemNo,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
    End Class
    
End Namespace
