Namespace ServerDBTableAdapters
    
    Partial Public Class AcCSMPOSUpload1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal CentBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DocumentNo As String,  _
                    ByVal Original_CardID As String,  _
                    ByVal Original_DocumentDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_SalesPerson As String,  _
                    ByVal Original_Area As String,  _
                    ByVal Original_ShipVia As String,  _
                    ByVal Original_ShipAttention As String,  _
                    ByVal Original_ShipAddress1 As String,  _
                    ByVal Original_ShipAddress2 As String,  _
                    ByVal Original_ShipAddress3 As String,  _
                    ByVal Original_ShipAddress4 As String,  _
                    ByVal Original_ShipTel1 As String,  _
                    ByVal Original_ShipTel2 As String,  _
                    ByVal Original_Amount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Discount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Tax As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Remark As String,  _
                    ByVal Original_CreateBy As String,  _
                    ByVal Original_CreateDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_EditBy As String,  _
                    ByVal Original_EditDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_Counter As String,  _
                    ByVal Original_IsSync As String,  _
                    ByVal Original_Terminal As String,  _
                    ByVal Original_Cash As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Cashier As String,  _
                    ByVal Original_TotalQty As Global.System.Nullable(Of Double),  _
                    ByVal Original_Change As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DocumentTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_Card As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Other As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CardNo As String,  _
                    ByVal Original_BankCharges As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ApprovalCode As String,  _
                    ByVal Original_CardType As String,  _
                    ByVal Original_CardAccount As String,  _
                    ByVal Original_TableNo As String,  _
                    ByVal Original_Tax1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_BankChargesType As String,  _
                    ByVal Original_Point1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_Point2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_Point3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PointMethod As String,  _
                    ByVal Original_Points As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PointAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_AllowPoint As String,  _
                    ByVal Original_UploadDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_PointExcludeDiscount As String,  _
                    ByVal Original_SupervisorLogin As String,  _
                    ByVal Original_Void As String,  _
                    ByVal Original_IsVoidSync As String,  _
                    ByVal Original_TermID As String,  _
                    ByVal Original_JobNo As String,  _
                    ByVal Original_DeleteLogin As String,  _
                    ByVal Original_Point4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_VoidLogin As String,  _
                    ByVal Original_DiscountLogin As String,  _
                    ByVal Original_ItemDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_NetAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PointCollect As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Status As String,  _
                    ByVal Original_Pax As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Type As String,  _
                    ByVal Original_CentBalance As Global.System.Nullable(Of Decimal)) As Integer
            Return Me.Update(Original_DocumentNo, CardID, DocumentDate, SalesPerson, Area, ShipVia, ShipAttention, ShipAddress1, ShipAddress2, ShipAddress3, ShipAddress4, ShipTel1, ShipTel2, Amount, Discount, Tax, Remark, CreateBy, CreateDate, EditBy, EditDate, Counter, IsSync, Terminal, Cash, Cashier, TotalQty, Change, DocumentTime, Card, Other, CardNo, BankCharges, ApprovalCode, CardType, CardAccount, TableNo, Tax1, BankChargesType, Point1, Point2, Point3, PointMethod, Points, PointAmount, AllowPoint, UploadDate, PointExcludeDiscount, SupervisorLogin, Void, IsVoidSync, TermID, JobNo, DeleteLogin, Point4, VoidLogin, DiscountLogin, ItemDiscount, NetAmount, PointCollect, Status, Pax, Type, CentBalance, Original_DocumentNo, Original_CardID, Original_DocumentDate, Original_SalesPerson, Original_Area, Original_ShipVia, Original_ShipAttention, Original_ShipAddress1, Original_ShipAddress2, Original_ShipAddress3, Original_ShipAddress4, Original_ShipTel1, Original_ShipTel2, Original_Amount, Original_Discount, Original_Tax, Original_Remark, Original_CreateBy, Original_CreateDate, Original_EditBy, Original_EditDate, Original_Counter, Original_IsSync, Original_Terminal, Original_Cash, Original_Cashier, Original_TotalQty, Original_Change, Original_DocumentTime, Original_Card, Original_Other, Original_CardNo, Original_BankCharges, Original_ApprovalCode, Original_CardType, Original_CardAccount, Original_TableNo, Original_Tax1, Original_BankChargesType, Original_Point1, Original_Point2, Original_Point3, Original_PointMethod, Original_Points, Original_PointAmount, Original_AllowPoint, Original_UploadDate, Original_PointExcludeDiscount, Original_SupervisorLogin, Original_Void, Original_IsVoidSync, Original_TermID, Original_JobNo, Original_DeleteLogin, Original_Point4, Original_VoidLogin, Original_DiscountLogin, Original_ItemDiscount, Original_NetAmount, Original_PointCollect, Original_Status, Original_Pax, Original_Type, Original_CentBalance)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteRecord(ByVal Original_DocumentNo As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                command.Parameters(0).Value = CType(Original_DocumentNo,String)
            End If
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
