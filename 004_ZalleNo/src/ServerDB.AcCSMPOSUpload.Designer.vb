Option Strict Off
Option Explicit On

Partial Public Class ServerDB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSMPOSUploadDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSMPOSUploadRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnCardID = MyBase.Columns("CardID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnSalesPerson = MyBase.Columns("SalesPerson")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnShipVia = MyBase.Columns("ShipVia")
            Me.columnShipAttention = MyBase.Columns("ShipAttention")
            Me.columnShipAddress1 = MyBase.Columns("ShipAddress1")
            Me.columnShipAddress2 = MyBase.Columns("ShipAddress2")
            Me.columnShipAddress3 = MyBase.Columns("ShipAddress3")
            Me.columnShipAddress4 = MyBase.Columns("ShipAddress4")
            Me.columnShipTel1 = MyBase.Columns("ShipTel1")
            Me.columnShipTel2 = MyBase.Columns("ShipTel2")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnCounter = MyBase.Columns("Counter")
            Me.columnIsSync = MyBase.Columns("IsSync")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnCash = MyBase.Columns("Cash")
            Me.columnCashier = MyBase.Columns("Cashier")
            Me.columnTotalQty = MyBase.Columns("TotalQty")
            Me.columnChange = MyBase.Columns("Change")
            Me.columnDocumentTime = MyBase.Columns("DocumentTime")
            Me.columnCard = MyBase.Columns("Card")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnCardNo = MyBase.Columns("CardNo")
            Me.columnBankCharges = MyBase.Columns("BankCharges")
            Me.columnApprovalCode = MyBase.Columns("ApprovalCode")
            Me.columnCardType = MyBase.Columns("CardType")
            Me.columnCardAccount = MyBase.Columns("CardAccount")
            Me.columnTableNo = MyBase.Columns("TableNo")
            Me.columnTax1 = MyBase.Columns("Tax1")
            Me.columnBankChargesType = MyBase.Columns("BankChargesType")
            Me.columnPoint1 = MyBase.Columns("Point1")
            Me.columnPoint2 = MyBase.Columns("Point2")
            Me.columnPoint3 = MyBase.Columns("Point3")
            Me.columnPointMethod = MyBase.Columns("PointMethod")
            Me.columnPoints = MyBase.Columns("Points")
            Me.columnPointAmount = MyBase.Columns("PointAmount")
            Me.columnAllowPoint = MyBase.Columns("AllowPoint")
            Me.columnUploadDate = MyBase.Columns("UploadDate")
            Me.columnPointExcludeDiscount = MyBase.Columns("PointExcludeDiscount")
            Me.columnSupervisorLogin = MyBase.Columns("SupervisorLogin")
            Me.columnVoid = MyBase.Columns("Void")
            Me.columnIsVoidSync = MyBase.Columns("IsVoidSync")
            Me.columnTermID = MyBase.Columns("TermID")
            Me.columnJobNo = MyBase.Columns("JobNo")
            Me.columnDeleteLogin = MyBase.Columns("DeleteLogin")
            Me.columnPoint4 = MyBase.Columns("Point4")
            Me.columnVoidLogin = MyBase.Columns("VoidLogin")
            Me.columnDiscountLogin = MyBase.Columns("DiscountLogin")
            Me.columnItemDiscount = MyBase.Columns("ItemDiscount")
            Me.columnNetAmount = MyBase.Columns("NetAmount")
            Me.columnPointCollect = MyBase.Columns("PointCollect")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnPax = MyBase.Columns("Pax")
            Me.columnType = MyBase.Columns("Type")
            Me.columnCentBalance = MyBase.Columns("CentBalance")
            Me.columnfGSTAmt = MyBase.Columns("fGSTAmt")
            Me.columnfGSTRate = MyBase.Columns("fGSTRate")
            Me.columnGSTAcc = MyBase.Columns("GSTAcc")
            Me.columnNonGSTAcc = MyBase.Columns("NonGSTAcc")
            Me.columnGSTDept = MyBase.Columns("GSTDept")
            Me.columnIsGSTReg = MyBase.Columns("IsGSTReg")
            Me.columnfGSTAmtExc = MyBase.Columns("fGSTAmtExc")
            Me.columnTax1fGSTAmt = MyBase.Columns("Tax1fGSTAmt")
            Me.columnTax1WGST = MyBase.Columns("Tax1WGST")
            Me.columnTax1WOGST = MyBase.Columns("Tax1WOGST")
            Me.columnfGSTAmtDep = MyBase.Columns("fGSTAmtDep")
            Me.columnIsTax1CompoundTax = MyBase.Columns("IsTax1CompoundTax")
            Me.columnTax1AcGstTaxCode = MyBase.Columns("Tax1AcGstTaxCode")
            Me.columnIsGSTFullTaxInv = MyBase.Columns("IsGSTFullTaxInv")
            Me.columnIsInv = MyBase.Columns("IsInv")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocumentNo = New Global.System.Data.DataColumn("DocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNo)
            Me.columnCardID = New Global.System.Data.DataColumn("CardID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnSalesPerson = New Global.System.Data.DataColumn("SalesPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesPerson)
            Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnShipVia = New Global.System.Data.DataColumn("ShipVia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipVia)
            Me.columnShipAttention = New Global.System.Data.DataColumn("ShipAttention", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipAttention)
            Me.columnShipAddress1 = New Global.System.Data.DataColumn("ShipAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipAddress1)
            Me.columnShipAddress2 = New Global.System.Data.DataColumn("ShipAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipAddress2)
            Me.columnShipAddress3 = New Global.System.Data.DataColumn("ShipAddress3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipAddress3)
            Me.columnShipAddress4 = New Global.System.Data.DataColumn("ShipAddress4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipAddress4)
            Me.columnShipTel1 = New Global.System.Data.DataColumn("ShipTel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipTel1)
            Me.columnShipTel2 = New Global.System.Data.DataColumn("ShipTel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipTel2)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnTax = New Global.System.Data.DataColumn("Tax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnCounter = New Global.System.Data.DataColumn("Counter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounter)
            Me.columnIsSync = New Global.System.Data.DataColumn("IsSync", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSync)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnCash = New Global.System.Data.DataColumn("Cash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCash)
            Me.columnCashier = New Global.System.Data.DataColumn("Cashier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashier)
            Me.columnTotalQty = New Global.System.Data.DataColumn("TotalQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalQty)
            Me.columnChange = New Global.System.Data.DataColumn("Change", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChange)
            Me.columnDocumentTime = New Global.System.Data.DataColumn("DocumentTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTime)
            Me.columnCard = New Global.System.Data.DataColumn("Card", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnCardNo = New Global.System.Data.DataColumn("CardNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardNo)
            Me.columnBankCharges = New Global.System.Data.DataColumn("BankCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankCharges)
            Me.columnApprovalCode = New Global.System.Data.DataColumn("ApprovalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalCode)
            Me.columnCardType = New Global.System.Data.DataColumn("CardType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardType)
            Me.columnCardAccount = New Global.System.Data.DataColumn("CardAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardAccount)
            Me.columnTableNo = New Global.System.Data.DataColumn("TableNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableNo)
            Me.columnTax1 = New Global.System.Data.DataColumn("Tax1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1)
            Me.columnBankChargesType = New Global.System.Data.DataColumn("BankChargesType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankChargesType)
            Me.columnPoint1 = New Global.System.Data.DataColumn("Point1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoint1)
            Me.columnPoint2 = New Global.System.Data.DataColumn("Point2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoint2)
            Me.columnPoint3 = New Global.System.Data.DataColumn("Point3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoint3)
            Me.columnPointMethod = New Global.System.Data.DataColumn("PointMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointMethod)
            Me.columnPoints = New Global.System.Data.DataColumn("Points", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoints)
            Me.columnPointAmount = New Global.System.Data.DataColumn("PointAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointAmount)
            Me.columnAllowPoint = New Global.System.Data.DataColumn("AllowPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowPoint)
            Me.columnUploadDate = New Global.System.Data.DataColumn("UploadDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadDate)
            Me.columnPointExcludeDiscount = New Global.System.Data.DataColumn("PointExcludeDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointExcludeDiscount)
            Me.columnSupervisorLogin = New Global.System.Data.DataColumn("SupervisorLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupervisorLogin)
            Me.columnVoid = New Global.System.Data.DataColumn("Void", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoid)
            Me.columnIsVoidSync = New Global.System.Data.DataColumn("IsVoidSync", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsVoidSync)
            Me.columnTermID = New Global.System.Data.DataColumn("TermID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermID)
            Me.columnJobNo = New Global.System.Data.DataColumn("JobNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobNo)
            Me.columnDeleteLogin = New Global.System.Data.DataColumn("DeleteLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteLogin)
            Me.columnPoint4 = New Global.System.Data.DataColumn("Point4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoint4)
            Me.columnVoidLogin = New Global.System.Data.DataColumn("VoidLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoidLogin)
            Me.columnDiscountLogin = New Global.System.Data.DataColumn("DiscountLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountLogin)
            Me.columnItemDiscount = New Global.System.Data.DataColumn("ItemDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscount)
            Me.columnNetAmount = New Global.System.Data.DataColumn("NetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetAmount)
            Me.columnPointCollect = New Global.System.Data.DataColumn("PointCollect", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointCollect)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnPax = New Global.System.Data.DataColumn("Pax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPax)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnCentBalance = New Global.System.Data.DataColumn("CentBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCentBalance)
            Me.columnfGSTAmt = New Global.System.Data.DataColumn("fGSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfGSTAmt)
            Me.columnfGSTRate = New Global.System.Data.DataColumn("fGSTRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfGSTRate)
            Me.columnGSTAcc = New Global.System.Data.DataColumn("GSTAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAcc)
            Me.columnNonGSTAcc = New Global.System.Data.DataColumn("NonGSTAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonGSTAcc)
            Me.columnGSTDept = New Global.System.Data.DataColumn("GSTDept", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTDept)
            Me.columnIsGSTReg = New Global.System.Data.DataColumn("IsGSTReg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGSTReg)
            Me.columnfGSTAmtExc = New Global.System.Data.DataColumn("fGSTAmtExc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfGSTAmtExc)
            Me.columnTax1fGSTAmt = New Global.System.Data.DataColumn("Tax1fGSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1fGSTAmt)
            Me.columnTax1WGST = New Global.System.Data.DataColumn("Tax1WGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1WGST)
            Me.columnTax1WOGST = New Global.System.Data.DataColumn("Tax1WOGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1WOGST)
            Me.columnfGSTAmtDep = New Global.System.Data.DataColumn("fGSTAmtDep", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfGSTAmtDep)
            Me.columnIsTax1CompoundTax = New Global.System.Data.DataColumn("IsTax1CompoundTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTax1CompoundTax)
            Me.columnTax1AcGstTaxCode = New Global.System.Data.DataColumn("Tax1AcGstTaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1AcGstTaxCode)
            Me.columnIsGSTFullTaxInv = New Global.System.Data.DataColumn("IsGSTFullTaxInv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGSTFullTaxInv)
            Me.columnIsInv = New Global.System.Data.DataColumn("IsInv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsInv)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDocumentNo}, true))
            Me.columnDocumentNo.AllowDBNull = false
            Me.columnDocumentNo.Unique = true
            Me.columnDocumentNo.MaxLength = 20
            Me.columnCardID.MaxLength = 20
            Me.columnSalesPerson.MaxLength = 10
            Me.columnArea.MaxLength = 10
            Me.columnShipVia.MaxLength = 20
            Me.columnShipAttention.MaxLength = 50
            Me.columnShipAddress1.MaxLength = 50
            Me.columnShipAddress2.MaxLength = 50
            Me.columnShipAddress3.MaxLength = 50
            Me.columnShipAddress4.MaxLength = 50
            Me.columnShipTel1.MaxLength = 20
            Me.columnShipTel2.MaxLength = 20
            Me.columnRemark.MaxLength = 100
            Me.columnCreateBy.MaxLength = 10
            Me.columnEditBy.MaxLength = 10
            Me.columnCounter.MaxLength = 10
            Me.columnIsSync.MaxLength = 1
            Me.columnTerminal.MaxLength = 10
            Me.columnCashier.MaxLength = 10
            Me.columnCardNo.MaxLength = 20
            Me.columnApprovalCode.MaxLength = 20
            Me.columnCardType.MaxLength = 20
            Me.columnCardAccount.MaxLength = 10
            Me.columnTableNo.MaxLength = 20
            Me.columnBankChargesType.MaxLength = 5
            Me.columnPointMethod.MaxLength = 1
            Me.columnAllowPoint.MaxLength = 1
            Me.columnPointExcludeDiscount.MaxLength = 1
            Me.columnSupervisorLogin.MaxLength = 10
            Me.columnVoid.MaxLength = 1
            Me.columnIsVoidSync.MaxLength = 1
            Me.columnTermID.MaxLength = 10
            Me.columnJobNo.MaxLength = 10
            Me.columnDeleteLogin.MaxLength = 10
            Me.columnVoidLogin.MaxLength = 10
            Me.columnDiscountLogin.MaxLength = 10
            Me.columnStatus.MaxLength = 1
            Me.columnType.MaxLength = 50
            Me.columnGSTAcc.MaxLength = 20
            Me.columnNonGSTAcc.MaxLength = 20
            Me.columnGSTDept.MaxLength = 20
            Me.columnIsGSTReg.MaxLength = 1
            Me.columnIsTax1CompoundTax.MaxLength = 1
            Me.columnTax1AcGstTaxCode.MaxLength = 10
            Me.columnIsGSTFullTaxInv.MaxLength = 1
            Me.columnIsInv.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewAcCSMPOSUploadRow() As AcCSMPOSUploadRow
            Return CType(Me.NewRow,AcCSMPOSUploadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCSMPOSUploadRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCSMPOSUploadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcCSMPOSUploadRowChanged(Me, New AcCSMPOSUploadRowChangeEvent(CType(e.Row,AcCSMPOSUploadRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcCSMPOSUploadRowChanging(Me, New AcCSMPOSUploadRowChangeEvent(CType(e.Row,AcCSMPOSUploadRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcCSMPOSUploadRowDeleted(Me, New AcCSMPOSUploadRowChangeEvent(CType(e.Row,AcCSMPOSUploadRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcCSMPOSUploadRowDeleting(Me, New AcCSMPOSUploadRowChangeEvent(CType(e.Row,AcCSMPOSUploadRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveAcCSMPOSUploadRow(ByVal row As AcCSMPOSUploadRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ServerDB = New ServerDB()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcCSMPOSUploadDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
