Partial Public Class ServerDB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vwGetStkAllDataTable
        Inherits Global.System.Data.TypedTableBase(Of vwGetStkAllRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vwGetStkAllDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCode = MyBase.Columns("Code")
            Me.columnUom = MyBase.Columns("Uom")
            Me.columnIsBaseUom = MyBase.Columns("IsBaseUom")
            Me.columnBaseUom = MyBase.Columns("BaseUom")
            Me.columnOperator = MyBase.Columns("Operator")
            Me.columnConversion_rate = MyBase.Columns("Conversion_rate")
            Me.columnUomPrice = MyBase.Columns("UomPrice")
            Me.columnBarCode = MyBase.Columns("BarCode")
            Me.columnPOSPrice = MyBase.Columns("POSPrice")
            Me.columnUomDescription = MyBase.Columns("UomDescription")
            Me.columnDescription1 = MyBase.Columns("Description1")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnPrice1 = MyBase.Columns("Price1")
            Me.columnPrice2 = MyBase.Columns("Price2")
            Me.columnPrice3 = MyBase.Columns("Price3")
            Me.columnPrice4 = MyBase.Columns("Price4")
            Me.columnPrice5 = MyBase.Columns("Price5")
            Me.columnMargin = MyBase.Columns("Margin")
            Me.columnMinimumQty = MyBase.Columns("MinimumQty")
            Me.columnReOrderQty = MyBase.Columns("ReOrderQty")
            Me.columnBalanceQty = MyBase.Columns("BalanceQty")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnGrp = MyBase.Columns("Grp")
            Me.columnBrand = MyBase.Columns("Brand")
            Me.columnSalesAccount = MyBase.Columns("SalesAccount")
            Me.columnSalesReturn = MyBase.Columns("SalesReturn")
            Me.columnColour = MyBase.Columns("Colour")
            Me.columnSizes = MyBase.Columns("Sizes")
            Me.columnMinimumPrice = MyBase.Columns("MinimumPrice")
            Me.columnUomPoints = MyBase.Columns("UomPoints")
            Me.columnUomRedeemPoints = MyBase.Columns("UomRedeemPoints")
            Me.columnPOSPoints = MyBase.Columns("POSPoints")
            Me.columnPOSRedeemPoints = MyBase.Columns("POSRedeemPoints")
            Me.columnISBN = MyBase.Columns("ISBN")
            Me.columnPwp = MyBase.Columns("Pwp")
            Me.columnPwpDate = MyBase.Columns("PwpDate")
            Me.columnUomPwpAmount = MyBase.Columns("UomPwpAmount")
            Me.columnUomPwpPrice = MyBase.Columns("UomPwpPrice")
            Me.columnPOSPwpAmount = MyBase.Columns("POSPwpAmount")
            Me.columnPOSPwpPrice = MyBase.Columns("POSPwpPrice")
            Me.columnMixID = MyBase.Columns("MixID")
            Me.columnDiscQty = MyBase.Columns("DiscQty")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnDownloadBal = MyBase.Columns("DownloadBal")
            Me.columnCalcBal = MyBase.Columns("CalcBal")
            Me.columnUomIsFreeOne = MyBase.Columns("UomIsFreeOne")
            Me.columnPOSIsFreeOne = MyBase.Columns("POSIsFreeOne")
            Me.columnPromoPrice = MyBase.Columns("PromoPrice")
            Me.columnTimeFrom = MyBase.Columns("TimeFrom")
            Me.columnTimeTo = MyBase.Columns("TimeTo")
            Me.columnIsSerial = MyBase.Columns("IsSerial")
            Me.columnIsWeightItem = MyBase.Columns("IsWeightItem")
            Me.columnStkStaDate = MyBase.Columns("StkStaDate")
            Me.columnPwpEndDate = MyBase.Columns("PwpEndDate")
            Me.columnFreeStaDate = MyBase.Columns("FreeStaDate")
            Me.columnFreeEndDate = MyBase.Columns("FreeEndDate")
            Me.columnchPriceExc = MyBase.Columns("chPriceExc")
            Me.columnCounter = MyBase.Columns("Counter")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnPromoType = MyBase.Columns("PromoType")
            Me.columnDiscUomQty = MyBase.Columns("DiscUomQty")
            Me.columnUomDiscount = MyBase.Columns("UomDiscount")
            Me.columnIsValue = MyBase.Columns("IsValue")
            Me.columnsIsGSTCom = MyBase.Columns("sIsGSTCom")
            Me.columnPurchasesAccount = MyBase.Columns("PurchasesAccount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnUom = New Global.System.Data.DataColumn("Uom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUom)
            Me.columnIsBaseUom = New Global.System.Data.DataColumn("IsBaseUom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBaseUom)
            Me.columnBaseUom = New Global.System.Data.DataColumn("BaseUom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseUom)
            Me.columnOperator = New Global.System.Data.DataColumn("Operator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnOperator.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "OperatorColumn")
            Me.columnOperator.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnOperator")
            Me.columnOperator.ExtendedProperties.Add("Generator_UserColumnName", "Operator")
            MyBase.Columns.Add(Me.columnOperator)
            Me.columnConversion_rate = New Global.System.Data.DataColumn("Conversion_rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConversion_rate)
            Me.columnUomPrice = New Global.System.Data.DataColumn("UomPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomPrice)
            Me.columnBarCode = New Global.System.Data.DataColumn("BarCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarCode)
            Me.columnPOSPrice = New Global.System.Data.DataColumn("POSPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSPrice)
            Me.columnUomDescription = New Global.System.Data.DataColumn("UomDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomDescription)
            Me.columnDescription1 = New Global.System.Data.DataColumn("Description1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription1)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnPrice1 = New Global.System.Data.DataColumn("Price1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice1)
            Me.columnPrice2 = New Global.System.Data.DataColumn("Price2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice2)
            Me.columnPrice3 = New Global.System.Data.DataColumn("Price3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice3)
            Me.columnPrice4 = New Global.System.Data.DataColumn("Price4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice4)
            Me.columnPrice5 = New Global.System.Data.DataColumn("Price5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice5)
            Me.columnMargin = New Global.System.Data.DataColumn("Margin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMargin)
            Me.columnMinimumQty = New Global.System.Data.DataColumn("MinimumQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumQty)
            Me.columnReOrderQty = New Global.System.Data.DataColumn("ReOrderQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReOrderQty)
            Me.columnBalanceQty = New Global.System.Data.DataColumn("BalanceQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalanceQty)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnGrp = New Global.System.Data.DataColumn("Grp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrp)
            Me.columnBrand = New Global.System.Data.DataColumn("Brand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrand)
            Me.columnSalesAccount = New Global.System.Data.DataColumn("SalesAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesAccount)
            Me.columnSalesReturn = New Global.System.Data.DataColumn("SalesReturn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesReturn)
            Me.columnColour = New Global.System.Data.DataColumn("Colour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColour)
            Me.columnSizes = New Global.System.Data.DataColumn("Sizes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSizes)
            Me.columnMinimumPrice = New Global.System.Data.DataColumn("MinimumPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumPrice)
            Me.columnUomPoints = New Global.System.Data.DataColumn("UomPoints", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomPoints)
            Me.columnUomRedeemPoints = New Global.System.Data.DataColumn("UomRedeemPoints", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomRedeemPoints)
            Me.columnPOSPoints = New Global.System.Data.DataColumn("POSPoints", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSPoints)
            Me.columnPOSRedeemPoints = New Global.System.Data.DataColumn("POSRedeemPoints", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSRedeemPoints)
            Me.columnISBN = New Global.System.Data.DataColumn("ISBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISBN)
            Me.columnPwp = New Global.System.Data.DataColumn("Pwp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwp)
            Me.columnPwpDate = New Global.System.Data.DataColumn("PwpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpDate)
            Me.columnUomPwpAmount = New Global.System.Data.DataColumn("UomPwpAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomPwpAmount)
            Me.columnUomPwpPrice = New Global.System.Data.DataColumn("UomPwpPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomPwpPrice)
            Me.columnPOSPwpAmount = New Global.System.Data.DataColumn("POSPwpAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSPwpAmount)
            Me.columnPOSPwpPrice = New Global.System.Data.DataColumn("POSPwpPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSPwpPrice)
            Me.columnMixID = New Global.System.Data.DataColumn("MixID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixID)
            Me.columnDiscQty = New Global.System.Data.DataColumn("DiscQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscQty)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnDownloadBal = New Global.System.Data.DataColumn("DownloadBal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadBal)
            Me.columnCalcBal = New Global.System.Data.DataColumn("CalcBal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcBal)
            Me.columnUomIsFreeOne = New Global.System.Data.DataColumn("UomIsFreeOne", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomIsFreeOne)
            Me.columnPOSIsFreeOne = New Global.System.Data.DataColumn("POSIsFreeOne", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSIsFreeOne)
            Me.columnPromoPrice = New Global.System.Data.DataColumn("PromoPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoPrice)
            Me.columnTimeFrom = New Global.System.Data.DataColumn("TimeFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeFrom)
            Me.columnTimeTo = New Global.System.Data.DataColumn("TimeTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeTo)
            Me.columnIsSerial = New Global.System.Data.DataColumn("IsSerial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSerial)
            Me.columnIsWeightItem = New Global.System.Data.DataColumn("IsWeightItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsWeightItem)
            Me.columnStkStaDate = New Global.System.Data.DataColumn("StkStaDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkStaDate)
            Me.columnPwpEndDate = New Global.System.Data.DataColumn("PwpEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpEndDate)
            Me.columnFreeStaDate = New Global.System.Data.DataColumn("FreeStaDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreeStaDate)
            Me.columnFreeEndDate = New Global.System.Data.DataColumn("FreeEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreeEndDate)
            Me.columnchPriceExc = New Global.System.Data.DataColumn("chPriceExc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchPriceExc)
            Me.columnCounter = New Global.System.Data.DataColumn("Counter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounter)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnPromoType = New Global.System.Data.DataColumn("PromoType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoType)
            Me.columnDiscUomQty = New Global.System.Data.DataColumn("DiscUomQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscUomQty)
            Me.columnUomDiscount = New Global.System.Data.DataColumn("UomDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomDiscount)
            Me.columnIsValue = New Global.System.Data.DataColumn("IsValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsValue)
            Me.columnsIsGSTCom = New Global.System.Data.DataColumn("sIsGSTCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsGSTCom)
            Me.columnPurchasesAccount = New Global.System.Data.DataColumn("PurchasesAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchasesAccount)
            Me.columnCode.AllowDBNull = false
            Me.columnCode.MaxLength = 20
            Me.columnUom.AllowDBNull = false
            Me.columnUom.MaxLength = 5
            Me.columnIsBaseUom.AllowDBNull = false
            Me.columnIsBaseUom.MaxLength = 1
            Me.columnBaseUom.AllowDBNull = false
            Me.columnBaseUom.MaxLength = 5
            Me.columnOperator.AllowDBNull = false
            Me.columnOperator.MaxLength = 1
            Me.columnConversion_rate.AllowDBNull = false
            Me.columnUomPrice.AllowDBNull = false
            Me.columnBarCode.MaxLength = 20
            Me.columnPOSPrice.ReadOnly = true
            Me.columnUomDescription.MaxLength = 100
            Me.columnDescription1.MaxLength = 100
            Me.columnCategory.AllowDBNull = false
            Me.columnCategory.MaxLength = 10
            Me.columnCost.ReadOnly = true
            Me.columnMargin.ReadOnly = true
            Me.columnMinimumQty.ReadOnly = true
            Me.columnReOrderQty.ReadOnly = true
            Me.columnBalanceQty.ReadOnly = true
            Me.columnNotes.MaxLength = Integer.MaxValue
            Me.columnGrp.MaxLength = 10
            Me.columnBrand.MaxLength = 10
            Me.columnSalesAccount.AllowDBNull = false
            Me.columnSalesAccount.MaxLength = 10
            Me.columnSalesReturn.AllowDBNull = false
            Me.columnSalesReturn.MaxLength = 10
            Me.columnColour.MaxLength = 10
            Me.columnSizes.MaxLength = 10
            Me.columnISBN.MaxLength = 30
            Me.columnPwp.MaxLength = 1
            Me.columnPwpDate.ReadOnly = true
            Me.columnMixID.MaxLength = 20
            Me.columnDiscQty.ReadOnly = true
            Me.columnDiscount.ReadOnly = true
            Me.columnDownloadBal.ReadOnly = true
            Me.columnCalcBal.ReadOnly = true
            Me.columnUomIsFreeOne.MaxLength = 1
            Me.columnPOSIsFreeOne.MaxLength = 1
            Me.columnPromoPrice.ReadOnly = true
            Me.columnTimeFrom.ReadOnly = true
            Me.columnTimeTo.ReadOnly = true
            Me.columnIsSerial.AllowDBNull = false
            Me.columnIsSerial.MaxLength = 1
            Me.columnIsWeightItem.MaxLength = 1
            Me.columnStkStaDate.ReadOnly = true
            Me.columnPwpEndDate.ReadOnly = true
            Me.columnFreeStaDate.ReadOnly = true
            Me.columnFreeEndDate.ReadOnly = true
            Me.columnchPriceExc.MaxLength = 1
            Me.columnCounter.AllowDBNull = false
            Me.columnCounter.MaxLength = 10
            Me.columnEditDate.AllowDBNull = false
            Me.columnPromoType.MaxLength = 20
            Me.columnIsValue.MaxLength = 1
            Me.columnsIsGSTCom.MaxLength = 1
            Me.columnPurchasesAccount.AllowDBNull = false
            Me.columnPurchasesAccount.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewvwGetStkAllRow() As vwGetStkAllRow
            Return CType(Me.NewRow,vwGetStkAllRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vwGetStkAllRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vwGetStkAllRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vwGetStkAllRowChanged(Me, New vwGetStkAllRowChangeEvent(CType(e.Row,vwGetStkAllRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vwGetStkAllRowChanging(Me, New vwGetStkAllRowChangeEvent(CType(e.Row,vwGetStkAllRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vwGetStkAllRowDeleted(Me, New vwGetStkAllRowChangeEvent(CType(e.Row,vwGetStkAllRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vwGetStkAllRowDeleting(Me, New vwGetStkAllRowChangeEvent(CType(e.Row,vwGetStkAllRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemovevwGetStkAllRow(ByVal row As vwGetStkAllRow)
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
            attribute2.FixedValue = "vwGetStkAllDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcSmDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSmRow)
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnCommission As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnIsNew As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcSm"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcSmRowChanging As AcSmRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcSmRowChanged As AcSmRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcSmRowDeleting As AcSmRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AcSmRowDeleted As AcSmRowChangeEventHandler
        
    End Class
    
End Class
