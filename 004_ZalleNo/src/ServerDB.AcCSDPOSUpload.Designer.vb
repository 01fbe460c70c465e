Option Strict Off
Option Explicit On

Partial Public Class ServerDB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSDPOSUploadDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSDPOSUploadRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcCSDPOSUploadRowDeleting As AcCSDPOSUploadRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcCSDPOSUploadRowDeleted As AcCSDPOSUploadRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddAcCSDPOSUploadRow(ByVal row As AcCSDPOSUploadRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddAcCSDPOSUploadRow( _
                    ByVal DocumentNo As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal StockID As String,  _
                    ByVal Qty As Decimal,  _
                    ByVal Cost As Decimal,  _
                    ByVal Price As Decimal,  _
                    ByVal Discount As Decimal,  _
                    ByVal Notes As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal BarCode As String,  _
                    ByVal UOM As String,  _
                    ByVal UomQty As Decimal,  _
                    ByVal StkPoint1 As Decimal,  _
                    ByVal StkPoint2 As Decimal,  _
                    ByVal StkPoint3 As Decimal,  _
                    ByVal StkPointMethod As String,  _
                    ByVal IsWeight As String,  _
                    ByVal IsPwp As String,  _
                    ByVal MixID As String,  _
                    ByVal IsSent As String,  _
                    ByVal IsStkQty As String,  _
                    ByVal IsFreeOne As String,  _
                    ByVal FOC As String,  _
                    ByVal MinPriceLogin As String,  _
                    ByVal RecNo As Integer,  _
                    ByVal ItemAmount As Decimal,  _
                    ByVal ItemTotal As Decimal,  _
                    ByVal NegativeQtyLogin As String,  _
                    ByVal DiscPercent As Decimal,  _
                    ByVal DiscountLogin As String,  _
                    ByVal StkPoint4 As Decimal,  _
                    ByVal StkPoints As Decimal,  _
                    ByVal StkPointAmt As Decimal,  _
                    ByVal IsWeightItem As String,  _
                    ByVal MinimumPrice As Decimal,  _
                    ByVal PromoPrice As Decimal,  _
                    ByVal StkDiscQty As Decimal,  _
                    ByVal StkDiscount As Decimal,  _
                    ByVal PwpPrice As Decimal,  _
                    ByVal PwpAmount As Decimal,  _
                    ByVal DiscountPromo As Decimal,  _
                    ByVal DiscountQtyDisc As Decimal,  _
                    ByVal DiscountMixMatch As Decimal,  _
                    ByVal DiscountPWP As Decimal,  _
                    ByVal MixNoOfItem As Integer,  _
                    ByVal MixDiscount As Decimal,  _
                    ByVal DiscountUser As Decimal,  _
                    ByVal FreeOneQty As Integer,  _
                    ByVal StkGroupPoints As Decimal,  _
                    ByVal StkGroupPointAmount As Decimal,  _
                    ByVal TaxPerc As Decimal,  _
                    ByVal SMCode As String,  _
                    ByVal fGSTAmt As Decimal,  _
                    ByVal GSTRateD As Decimal,  _
                    ByVal sIsGSTCom As String,  _
                    ByVal GstPrice As Decimal,  _
                    ByVal sIsGST As String,  _
                    ByVal PriceWGST As Decimal,  _
                    ByVal PriceWOGST As Decimal,  _
                    ByVal DiscWGST As Decimal,  _
                    ByVal DiscWOGST As Decimal,  _
                    ByVal ItemTotalWGST As Decimal,  _
                    ByVal GSTComAmt As Decimal,  _
                    ByVal GSTAccD As String,  _
                    ByVal GSTDeptD As String,  _
                    ByVal IsGstTaxExc As String,  _
                    ByVal AcGstTaxCode As String,  _
                    ByVal PriceInput As Decimal,  _
                    ByVal IsTradeIn As String) As AcCSDPOSUploadRow
            Dim rowAcCSDPOSUploadRow As AcCSDPOSUploadRow = CType(Me.NewRow,AcCSDPOSUploadRow)
            Dim columnValuesArray() As Object = New Object() {DocumentNo, ItemNo, StockID, Qty, Cost, Price, Discount, Notes, CreateBy, CreateDate, EditBy, EditDate, BarCode, UOM, UomQty, StkPoint1, StkPoint2, StkPoint3, StkPointMethod, IsWeight, IsPwp, MixID, IsSent, IsStkQty, IsFreeOne, FOC, MinPriceLogin, RecNo, ItemAmount, ItemTotal, NegativeQtyLogin, DiscPercent, DiscountLogin, StkPoint4, StkPoints, StkPointAmt, IsWeightItem, MinimumPrice, PromoPrice, StkDiscQty, StkDiscount, PwpPrice, PwpAmount, DiscountPromo, DiscountQtyDisc, DiscountMixMatch, DiscountPWP, MixNoOfItem, MixDiscount, DiscountUser, FreeOneQty, StkGroupPoints, StkGroupPointAmount, TaxPerc, SMCode, fGSTAmt, GSTRateD, sIsGSTCom, GstPrice, sIsGST, PriceWGST, PriceWOGST, DiscWGST, DiscWOGST, ItemTotalWGST, GSTComAmt, GSTAccD, GSTDeptD, IsGstTaxExc, AcGstTaxCode, PriceInput, IsTradeIn}
            rowAcCSDPOSUploadRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCSDPOSUploadRow)
            Return rowAcCSDPOSUploadRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByDocumentNoItemNo(ByVal DocumentNo As String, ByVal ItemNo As Integer) As AcCSDPOSUploadRow
            Return CType(Me.Rows.Find(New Object() {DocumentNo, ItemNo}),AcCSDPOSUploadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCSDPOSUploadDataTable = CType(MyBase.Clone,AcCSDPOSUploadDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCSDPOSUploadDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnStockID = MyBase.Columns("StockID")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnBarCode = MyBase.Columns("BarCode")
            Me.columnUOM = MyBase.Columns("UOM")
            Me.columnUomQty = MyBase.Columns("UomQty")
            Me.columnStkPoint1 = MyBase.Columns("StkPoint1")
            Me.columnStkPoint2 = MyBase.Columns("StkPoint2")
            Me.columnStkPoint3 = MyBase.Columns("StkPoint3")
            Me.columnStkPointMethod = MyBase.Columns("StkPointMethod")
            Me.columnIsWeight = MyBase.Columns("IsWeight")
            Me.columnIsPwp = MyBase.Columns("IsPwp")
            Me.columnMixID = MyBase.Columns("MixID")
            Me.columnIsSent = MyBase.Columns("IsSent")
            Me.columnIsStkQty = MyBase.Columns("IsStkQty")
            Me.columnIsFreeOne = MyBase.Columns("IsFreeOne")
            Me.columnFOC = MyBase.Columns("FOC")
            Me.columnMinPriceLogin = MyBase.Columns("MinPriceLogin")
            Me.columnRecNo = MyBase.Columns("RecNo")
            Me.columnItemAmount = MyBase.Columns("ItemAmount")
            Me.columnItemTotal = MyBase.Columns("ItemTotal")
            Me.columnNegativeQtyLogin = MyBase.Columns("NegativeQtyLogin")
            Me.columnDiscPercent = MyBase.Columns("DiscPercent")
            Me.columnDiscountLogin = MyBase.Columns("DiscountLogin")
            Me.columnStkPoint4 = MyBase.Columns("StkPoint4")
            Me.columnStkPoints = MyBase.Columns("StkPoints")
            Me.columnStkPointAmt = MyBase.Columns("StkPointAmt")
            Me.columnIsWeightItem = MyBase.Columns("IsWeightItem")
            Me.columnMinimumPrice = MyBase.Columns("MinimumPrice")
            Me.columnPromoPrice = MyBase.Columns("PromoPrice")
            Me.columnStkDiscQty = MyBase.Columns("StkDiscQty")
            Me.columnStkDiscount = MyBase.Columns("StkDiscount")
            Me.columnPwpPrice = MyBase.Columns("PwpPrice")
            Me.columnPwpAmount = MyBase.Columns("PwpAmount")
            Me.columnDiscountPromo = MyBase.Columns("DiscountPromo")
            Me.columnDiscountQtyDisc = MyBase.Columns("DiscountQtyDisc")
            Me.columnDiscountMixMatch = MyBase.Columns("DiscountMixMatch")
            Me.columnDiscountPWP = MyBase.Columns("DiscountPWP")
            Me.columnMixNoOfItem = MyBase.Columns("MixNoOfItem")
            Me.columnMixDiscount = MyBase.Columns("MixDiscount")
            Me.columnDiscountUser = MyBase.Columns("DiscountUser")
            Me.columnFreeOneQty = MyBase.Columns("FreeOneQty")
            Me.columnStkGroupPoints = MyBase.Columns("StkGroupPoints")
            Me.columnStkGroupPointAmount = MyBase.Columns("StkGroupPointAmount")
            Me.columnTaxPerc = MyBase.Columns("TaxPerc")
            Me.columnSMCode = MyBase.Columns("SMCode")
            Me.columnfGSTAmt = MyBase.Columns("fGSTAmt")
            Me.columnGSTRateD = MyBase.Columns("GSTRateD")
            Me.columnsIsGSTCom = MyBase.Columns("sIsGSTCom")
            Me.columnGstPrice = MyBase.Columns("GstPrice")
            Me.columnsIsGST = MyBase.Columns("sIsGST")
            Me.columnPriceWGST = MyBase.Columns("PriceWGST")
            Me.columnPriceWOGST = MyBase.Columns("PriceWOGST")
            Me.columnDiscWGST = MyBase.Columns("DiscWGST")
            Me.columnDiscWOGST = MyBase.Columns("DiscWOGST")
            Me.columnItemTotalWGST = MyBase.Columns("ItemTotalWGST")
            Me.columnGSTComAmt = MyBase.Columns("GSTComAmt")
            Me.columnGSTAccD = MyBase.Columns("GSTAccD")
            Me.columnGSTDeptD = MyBase.Columns("GSTDeptD")
            Me.columnIsGstTaxExc = MyBase.Columns("IsGstTaxExc")
            Me.columnAcGstTaxCode = MyBase.Columns("AcGstTaxCode")
            Me.columnPriceInput = MyBase.Columns("PriceInput")
            Me.columnIsTradeIn = MyBase.Columns("IsTradeIn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocumentNo = New Global.System.Data.DataColumn("DocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNo)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnStockID = New Global.System.Data.DataColumn("StockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockID)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnBarCode = New Global.System.Data.DataColumn("BarCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarCode)
            Me.columnUOM = New Global.System.Data.DataColumn("UOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM)
            Me.columnUomQty = New Global.System.Data.DataColumn("UomQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomQty)
            Me.columnStkPoint1 = New Global.System.Data.DataColumn("StkPoint1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkPoint1)
            Me.columnStkPoint2 = New Global.System.Data.DataColumn("StkPoint2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkPoint2)
            Me.columnStkPoint3 = New Global.System.Data.DataColumn("StkPoint3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkPoint3)
            Me.columnStkPointMethod = New Global.System.Data.DataColumn("StkPointMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkPointMethod)
            Me.columnIsWeight = New Global.System.Data.DataColumn("IsWeight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsWeight)
            Me.columnIsPwp = New Global.System.Data.DataColumn("IsPwp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPwp)
            Me.columnMixID = New Global.System.Data.DataColumn("MixID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixID)
            Me.columnIsSent = New Global.System.Data.DataColumn("IsSent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSent)
            Me.columnIsStkQty = New Global.System.Data.DataColumn("IsStkQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStkQty)
            Me.columnIsFreeOne = New Global.System.Data.DataColumn("IsFreeOne", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsFreeOne)
            Me.columnFOC = New Global.System.Data.DataColumn("FOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOC)
            Me.columnMinPriceLogin = New Global.System.Data.DataColumn("MinPriceLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinPriceLogin)
            Me.columnRecNo = New Global.System.Data.DataColumn("RecNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecNo)
            Me.columnItemAmount = New Global.System.Data.DataColumn("ItemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemAmount)
            Me.columnItemTotal = New Global.System.Data.DataColumn("ItemTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotal)
            Me.columnNegativeQtyLogin = New Global.System.Data.DataColumn("NegativeQtyLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNegativeQtyLogin)
            Me.columnDiscPercent = New Global.System.Data.DataColumn("DiscPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscPercent)
            Me.columnDiscountLogin = New Global.System.Data.DataColumn("DiscountLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountLogin)
            Me.columnStkPoint4 = New Global.System.Data.DataColumn("StkPoint4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkPoint4)
            Me.columnStkPoints = New Global.System.Data.DataColumn("StkPoints", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkPoints)
            Me.columnStkPointAmt = New Global.System.Data.DataColumn("StkPointAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkPointAmt)
            Me.columnIsWeightItem = New Global.System.Data.DataColumn("IsWeightItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsWeightItem)
            Me.columnMinimumPrice = New Global.System.Data.DataColumn("MinimumPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumPrice)
            Me.columnPromoPrice = New Global.System.Data.DataColumn("PromoPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoPrice)
            Me.columnStkDiscQty = New Global.System.Data.DataColumn("StkDiscQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkDiscQty)
            Me.columnStkDiscount = New Global.System.Data.DataColumn("StkDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkDiscount)
            Me.columnPwpPrice = New Global.System.Data.DataColumn("PwpPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpPrice)
            Me.columnPwpAmount = New Global.System.Data.DataColumn("PwpAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpAmount)
            Me.columnDiscountPromo = New Global.System.Data.DataColumn("DiscountPromo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountPromo)
            Me.columnDiscountQtyDisc = New Global.System.Data.DataColumn("DiscountQtyDisc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountQtyDisc)
            Me.columnDiscountMixMatch = New Global.System.Data.DataColumn("DiscountMixMatch", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountMixMatch)
            Me.columnDiscountPWP = New Global.System.Data.DataColumn("DiscountPWP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountPWP)
            Me.columnMixNoOfItem = New Global.System.Data.DataColumn("MixNoOfItem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixNoOfItem)
            Me.columnMixDiscount = New Global.System.Data.DataColumn("MixDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixDiscount)
            Me.columnDiscountUser = New Global.System.Data.DataColumn("DiscountUser", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountUser)
            Me.columnFreeOneQty = New Global.System.Data.DataColumn("FreeOneQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreeOneQty)
            Me.columnStkGroupPoints = New Global.System.Data.DataColumn("StkGroupPoints", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkGroupPoints)
            Me.columnStkGroupPointAmount = New Global.System.Data.DataColumn("StkGroupPointAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkGroupPointAmount)
            Me.columnTaxPerc = New Global.System.Data.DataColumn("TaxPerc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxPerc)
            Me.columnSMCode = New Global.System.Data.DataColumn("SMCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMCode)
            Me.columnfGSTAmt = New Global.System.Data.DataColumn("fGSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfGSTAmt)
            Me.columnGSTRateD = New Global.System.Data.DataColumn("GSTRateD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRateD)
            Me.columnsIsGSTCom = New Global.System.Data.DataColumn("sIsGSTCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsGSTCom)
            Me.columnGstPrice = New Global.System.Data.DataColumn("GstPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGstPrice)
            Me.columnsIsGST = New Global.System.Data.DataColumn("sIsGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsGST)
            Me.columnPriceWGST = New Global.System.Data.DataColumn("PriceWGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceWGST)
            Me.columnPriceWOGST = New Global.System.Data.DataColumn("PriceWOGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceWOGST)
            Me.columnDiscWGST = New Global.System.Data.DataColumn("DiscWGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscWGST)
            Me.columnDiscWOGST = New Global.System.Data.DataColumn("DiscWOGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscWOGST)
            Me.columnItemTotalWGST = New Global.System.Data.DataColumn("ItemTotalWGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotalWGST)
            Me.columnGSTComAmt = New Global.System.Data.DataColumn("GSTComAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTComAmt)
            Me.columnGSTAccD = New Global.System.Data.DataColumn("GSTAccD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAccD)
            Me.columnGSTDeptD = New Global.System.Data.DataColumn("GSTDeptD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTDeptD)
            Me.columnIsGstTaxExc = New Global.System.Data.DataColumn("IsGstTaxExc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGstTaxExc)
            Me.columnAcGstTaxCode = New Global.System.Data.DataColumn("AcGstTaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGstTaxCode)
            Me.columnPriceInput = New Global.System.Data.DataColumn("PriceInput", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceInput)
            Me.columnIsTradeIn = New Global.System.Data.DataColumn("IsTradeIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTradeIn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDocumentNo, Me.columnItemNo}, true))
            Me.columnDocumentNo.AllowDBNull = false
            Me.columnDocumentNo.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnStockID.MaxLength = 20
            Me.columnNotes.MaxLength = 2147483647
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 10
            Me.columnCreateDate.AllowDBNull = false
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.MaxLength = 10
            Me.columnEditDate.AllowDBNull = false
            Me.columnBarCode.MaxLength = 20
            Me.columnUOM.MaxLength = 5
            Me.columnStkPointMethod.MaxLength = 1
            Me.columnIsWeight.MaxLength = 1
            Me.columnIsPwp.MaxLength = 1
            Me.columnMixID.MaxLength = 20
            Me.columnIsSent.MaxLength = 1
            Me.columnIsStkQty.MaxLength = 1
            Me.columnIsFreeOne.MaxLength = 1
            Me.columnFOC.MaxLength = 1
            Me.columnMinPriceLogin.MaxLength = 10
            Me.columnNegativeQtyLogin.MaxLength = 10
            Me.columnDiscountLogin.MaxLength = 10
            Me.columnIsWeightItem.MaxLength = 1
            Me.columnSMCode.MaxLength = 10
            Me.columnsIsGSTCom.MaxLength = 1
            Me.columnsIsGST.MaxLength = 1
            Me.columnGSTAccD.MaxLength = 20
            Me.columnGSTDeptD.MaxLength = 20
            Me.columnIsGstTaxExc.MaxLength = 1
            Me.columnAcGstTaxCode.MaxLength = 10
            Me.columnIsTradeIn.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewAcCSDPOSUploadRow() As AcCSDPOSUploadRow
            Return CType(Me.NewRow,AcCSDPOSUploadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCSDPOSUploadRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCSDPOSUploadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCSDPOSUploadRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCSDPOSUploadRowChanged(Me, New AcCSDPOSUploadRowChangeEvent(CType(e.Row,AcCSDPOSUploadRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcCSDPOSUploadRowChangingEvent) Is Nothing) Then
                RaiseEvent AcCSDPOSUploadRowChanging(Me, New AcCSDPOSUploadRowChangeEvent(CType(e.Row,AcCSDPOSUploadRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcCSDPOSUploadRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcCSDPOSUploadRowDeleted(Me, New AcCSDPOSUploadRowChangeEvent(CType(e.Row,AcCSDPOSUploadRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
