Option Strict Off
Option Explicit On

Partial Public Class ServerDB
    Inherits Global.System.Data.DataSet

    Private tablevwGetStkAll As vwGetStkAllDataTable

    Private tableAcSm As AcSmDataTable

    Private tableAcCshInOut As AcCshInOutDataTable

    Private tableAcCshCnt As AcCshCntDataTable

    Private tableAcCSMPOSUpload As AcCSMPOSUploadDataTable

    Private tableAcCSDPOSUpload As AcCSDPOSUploadDataTable

    Private tableAcCSMPOSUpload1 As AcCSMPOSUpload1DataTable

    Private tableAcCSDPOSUpload1 As AcCSDPOSUpload1DataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ServerDB"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablevwGetStkAll = New vwGetStkAllDataTable()
        MyBase.Tables.Add(Me.tablevwGetStkAll)
        Me.tableAcSm = New AcSmDataTable()
        MyBase.Tables.Add(Me.tableAcSm)
        Me.tableAcCshInOut = New AcCshInOutDataTable()
        MyBase.Tables.Add(Me.tableAcCshInOut)
        Me.tableAcCshCnt = New AcCshCntDataTable()
        MyBase.Tables.Add(Me.tableAcCshCnt)
        Me.tableAcCSMPOSUpload = New AcCSMPOSUploadDataTable()
        MyBase.Tables.Add(Me.tableAcCSMPOSUpload)
        Me.tableAcCSDPOSUpload = New AcCSDPOSUploadDataTable()
        MyBase.Tables.Add(Me.tableAcCSDPOSUpload)
        Me.tableAcCSMPOSUpload1 = New AcCSMPOSUpload1DataTable()
        MyBase.Tables.Add(Me.tableAcCSMPOSUpload1)
        Me.tableAcCSDPOSUpload1 = New AcCSDPOSUpload1DataTable()
        MyBase.Tables.Add(Me.tableAcCSDPOSUpload1)
    End Sub

    Partial Public Class vwGetStkAllDataTable
        Inherits Global.System.Data.TypedTableBase(Of vwGetStkAllRow)

        Private columnCode As Global.System.Data.DataColumn

        Private columnUom As Global.System.Data.DataColumn

        Private columnIsBaseUom As Global.System.Data.DataColumn

        Private columnBaseUom As Global.System.Data.DataColumn

        Private columnOperator As Global.System.Data.DataColumn

        Private columnConversion_rate As Global.System.Data.DataColumn

        Private columnUomPrice As Global.System.Data.DataColumn

        Private columnBarCode As Global.System.Data.DataColumn

        Private columnPOSPrice As Global.System.Data.DataColumn

        Private columnUomDescription As Global.System.Data.DataColumn

        Private columnDescription1 As Global.System.Data.DataColumn

        Private columnCategory As Global.System.Data.DataColumn

        Private columnCost As Global.System.Data.DataColumn

        Private columnPrice1 As Global.System.Data.DataColumn

        Private columnPrice2 As Global.System.Data.DataColumn

        Private columnPrice3 As Global.System.Data.DataColumn

        Private columnPrice4 As Global.System.Data.DataColumn

        Private columnPrice5 As Global.System.Data.DataColumn

        Private columnMargin As Global.System.Data.DataColumn

        Private columnMinimumQty As Global.System.Data.DataColumn

        Private columnReOrderQty As Global.System.Data.DataColumn

        Private columnBalanceQty As Global.System.Data.DataColumn

        Private columnNotes As Global.System.Data.DataColumn

        Private columnGrp As Global.System.Data.DataColumn

        Private columnBrand As Global.System.Data.DataColumn

        Private columnSalesAccount As Global.System.Data.DataColumn

        Private columnSalesReturn As Global.System.Data.DataColumn

        Private columnColour As Global.System.Data.DataColumn

        Private columnSizes As Global.System.Data.DataColumn

        Private columnMinimumPrice As Global.System.Data.DataColumn

        Private columnUomPoints As Global.System.Data.DataColumn

        Private columnUomRedeemPoints As Global.System.Data.DataColumn

        Private columnPOSPoints As Global.System.Data.DataColumn

        Private columnPOSRedeemPoints As Global.System.Data.DataColumn

        Private columnISBN As Global.System.Data.DataColumn

        Private columnPwp As Global.System.Data.DataColumn

        Private columnPwpDate As Global.System.Data.DataColumn

        Private columnUomPwpAmount As Global.System.Data.DataColumn

        Private columnUomPwpPrice As Global.System.Data.DataColumn

        Private columnPOSPwpAmount As Global.System.Data.DataColumn

        Private columnPOSPwpPrice As Global.System.Data.DataColumn

        Private columnMixID As Global.System.Data.DataColumn

        Private columnDiscQty As Global.System.Data.DataColumn

        Private columnDiscount As Global.System.Data.DataColumn

        Private columnDownloadBal As Global.System.Data.DataColumn

        Private columnCalcBal As Global.System.Data.DataColumn

        Private columnUomIsFreeOne As Global.System.Data.DataColumn

        Private columnPOSIsFreeOne As Global.System.Data.DataColumn

        Private columnPromoPrice As Global.System.Data.DataColumn

        Private columnTimeFrom As Global.System.Data.DataColumn

        Private columnTimeTo As Global.System.Data.DataColumn

        Private columnIsSerial As Global.System.Data.DataColumn

        Private columnIsWeightItem As Global.System.Data.DataColumn

        Private columnStkStaDate As Global.System.Data.DataColumn

        Private columnPwpEndDate As Global.System.Data.DataColumn

        Private columnFreeStaDate As Global.System.Data.DataColumn

        Private columnFreeEndDate As Global.System.Data.DataColumn

        Private columnchPriceExc As Global.System.Data.DataColumn

        Private columnCounter As Global.System.Data.DataColumn

        Private columnEditDate As Global.System.Data.DataColumn

        Private columnPromoType As Global.System.Data.DataColumn

        Private columnDiscUomQty As Global.System.Data.DataColumn

        Private columnUomDiscount As Global.System.Data.DataColumn

        Private columnIsValue As Global.System.Data.DataColumn

        Private columnsIsGSTCom As Global.System.Data.DataColumn

        Private columnPurchasesAccount As Global.System.Data.DataColumn

        Public Event vwGetStkAllRowChanging As vwGetStkAllRowChangeEventHandler

        Public Event vwGetStkAllRowChanged As vwGetStkAllRowChangeEventHandler

        Public Event vwGetStkAllRowDeleting As vwGetStkAllRowChangeEventHandler

        Public Event vwGetStkAllRowDeleted As vwGetStkAllRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vwGetStkAll"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class vwGetStkAllRow
        Inherits Global.System.Data.DataRow

        Private tablevwGetStkAll As vwGetStkAllDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevwGetStkAll = CType(Me.Table,vwGetStkAllDataTable)
        End Sub
    End Class

    Public Delegate Sub vwGetStkAllRowChangeEventHandler(ByVal sender As Object, ByVal e As vwGetStkAllRowChangeEvent)

    Public Class vwGetStkAllRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vwGetStkAllRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As vwGetStkAllRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class AcSmDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSmRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSmDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCode = MyBase.Columns("Code")
            Me.columnName = MyBase.Columns("Name")
            Me.columnCommission = MyBase.Columns("Commission")
            Me.columnIsNew = MyBase.Columns("IsNew")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnCommission = New Global.System.Data.DataColumn("Commission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommission)
            Me.columnIsNew = New Global.System.Data.DataColumn("IsNew", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNew)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcSmRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcSmRow)
        End Function
    End Class

    Partial Public Class AcSmRow
        Inherits Global.System.Data.DataRow

        Private tableAcSm As AcSmDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcSm = CType(Me.Table,AcSmDataTable)
        End Sub
    End Class

    Public Delegate Sub AcSmRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSmRowChangeEvent)

    Public Class AcSmRowChangeEvent
        Inherits Global.System.EventArgs
    End Class

    Partial Public Class AcCshInOutDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCshInOutRow)

        Private columnDocumentNo As Global.System.Data.DataColumn

        Private columnDocumentDate As Global.System.Data.DataColumn

        Private columnDocumentTime As Global.System.Data.DataColumn

        Private columnCashierId As Global.System.Data.DataColumn

        Private columnSupervisorId As Global.System.Data.DataColumn

        Private columnAmount As Global.System.Data.DataColumn

        Private columnCshInOut As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnNotes As Global.System.Data.DataColumn

        Private columnCreateBy As Global.System.Data.DataColumn

        Private columnCreateDate As Global.System.Data.DataColumn

        Private columnEditBy As Global.System.Data.DataColumn

        Private columnEditDate As Global.System.Data.DataColumn

        Private columnCounter As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcCshInOut"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCshInOutDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnDocumentTime = MyBase.Columns("DocumentTime")
            Me.columnCashierId = MyBase.Columns("CashierId")
            Me.columnSupervisorId = MyBase.Columns("SupervisorId")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnCshInOut = MyBase.Columns("CshInOut")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnCounter = MyBase.Columns("Counter")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocumentNo = New Global.System.Data.DataColumn("DocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNo)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnDocumentTime = New Global.System.Data.DataColumn("DocumentTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTime)
            Me.columnCashierId = New Global.System.Data.DataColumn("CashierId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashierId)
            Me.columnSupervisorId = New Global.System.Data.DataColumn("SupervisorId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupervisorId)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnCshInOut = New Global.System.Data.DataColumn("CshInOut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshInOut)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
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
            Me.columnCounter = New Global.System.Data.DataColumn("Counter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounter)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCshInOutRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCshInOutRow)
        End Function
    End Class

    Partial Public Class AcCshInOutRow
        Inherits Global.System.Data.DataRow

        Private tableAcCshInOut As AcCshInOutDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcCshInOut = CType(Me.Table,AcCshInOutDataTable)
        End Sub
    End Class

    Partial Public Class AcCshCntDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCshCntRow)

        Private columnDocumentNo As Global.System.Data.DataColumn

        Private columnDocumentTime As Global.System.Data.DataColumn

        Private columnCashierId As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnDocumentDate As Global.System.Data.DataColumn

        Private columnQty100 As Global.System.Data.DataColumn

        Private columnQty50 As Global.System.Data.DataColumn

        Private columnQty10 As Global.System.Data.DataColumn

        Private columnQty5 As Global.System.Data.DataColumn

        Private columnQty2 As Global.System.Data.DataColumn

        Private columnQty1 As Global.System.Data.DataColumn

        Private columnQty05 As Global.System.Data.DataColumn

        Private columnQty02 As Global.System.Data.DataColumn

        Private columnQty01 As Global.System.Data.DataColumn

        Private columnQty005 As Global.System.Data.DataColumn

        Private columnQty001 As Global.System.Data.DataColumn

        Private columnAmt100 As Global.System.Data.DataColumn

        Private columnAmt50 As Global.System.Data.DataColumn

        Private columnAmt10 As Global.System.Data.DataColumn

        Private columnAmt5 As Global.System.Data.DataColumn

        Private columnAmt2 As Global.System.Data.DataColumn

        Private columnAmt1 As Global.System.Data.DataColumn

        Private columnAmt05 As Global.System.Data.DataColumn

        Private columnAmt02 As Global.System.Data.DataColumn

        Private columnAmt01 As Global.System.Data.DataColumn

        Private columnAmt005 As Global.System.Data.DataColumn

        Private columnAmt001 As Global.System.Data.DataColumn

        Private columnCountTotal As Global.System.Data.DataColumn

        Private columnOpeningAmt As Global.System.Data.DataColumn

        Private columnCashIn As Global.System.Data.DataColumn

        Private columnCashOut As Global.System.Data.DataColumn

        Private columnTotalSales As Global.System.Data.DataColumn

        Private columnBalance As Global.System.Data.DataColumn

        Private columnAmt20 As Global.System.Data.DataColumn

        Private columnQty20 As Global.System.Data.DataColumn

        Private columnCashDeposit As Global.System.Data.DataColumn

        Private columnCardDeposit As Global.System.Data.DataColumn

        Private columnCardReceived As Global.System.Data.DataColumn

        Private columnOtherDeposit As Global.System.Data.DataColumn

        Private columnOtherReceived As Global.System.Data.DataColumn

        Private columnSumCash As Global.System.Data.DataColumn

        Private columnSumOther As Global.System.Data.DataColumn

        Private columnCashReceived As Global.System.Data.DataColumn

        Private columnStartDateTime As Global.System.Data.DataColumn

        Private columnEndDateTime As Global.System.Data.DataColumn

        Private columnBankChargesCash As Global.System.Data.DataColumn

        Private columnCounter As Global.System.Data.DataColumn

        Private columnAmtVoucher As Global.System.Data.DataColumn

        Private columnAmtCoupon As Global.System.Data.DataColumn

        Private columnAmtCardMaster As Global.System.Data.DataColumn

        Private columnAmtCardVisa As Global.System.Data.DataColumn

        Private columnAmtCardOther As Global.System.Data.DataColumn

        Private columnTotalVoucher As Global.System.Data.DataColumn

        Private columnTotalCoupon As Global.System.Data.DataColumn

        Private columnTotalCardVisa As Global.System.Data.DataColumn

        Private columnTotalCardMaster As Global.System.Data.DataColumn

        Private columnTotalCardOther As Global.System.Data.DataColumn

        Private columnType As Global.System.Data.DataColumn

        Private columnIsClosed As Global.System.Data.DataColumn

        Private columnIsVoid As Global.System.Data.DataColumn

        Private columnDefaultType As Global.System.Data.DataColumn

        Public Event AcCshCntRowChanging As AcCshCntRowChangeEventHandler

        Public Event AcCshCntRowChanged As AcCshCntRowChangeEventHandler

        Public Event AcCshCntRowDeleting As AcCshCntRowChangeEventHandler

        Public Event AcCshCntRowDeleted As AcCshCntRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcCshCnt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class AcCshCntRow
        Inherits Global.System.Data.DataRow

        Private tableAcCshCnt As AcCshCntDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcCshCnt = CType(Me.Table,AcCshCntDataTable)
        End Sub
    End Class

    Public Delegate Sub AcCshCntRowChangeEventHandler(ByVal sender As Object, ByVal e As AcCshCntRowChangeEvent)

    Public Class AcCshCntRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AcCshCntRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As AcCshCntRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class AcCSMPOSUploadDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSMPOSUploadRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ShipTel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipTel2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property IsSyncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSync
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCash
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CashierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashier
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TotalQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalQty
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ChangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChange
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DocumentTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CardNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BankChargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankCharges
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ApprovalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovalCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CardTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CardAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardAccount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TableNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTableNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Tax1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax1
            End Get
        End Property
    End Class

    Partial Public Class AcCSMPOSUploadRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcCSMPOSUpload = CType(Me.Table,AcCSMPOSUploadDataTable)
        End Sub
    End Class

    Public Delegate Sub AcCSMPOSUploadRowChangeEventHandler(ByVal sender As Object, ByVal e As AcCSMPOSUploadRowChangeEvent)

    Public Class AcCSMPOSUploadRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AcCSMPOSUploadRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As AcCSMPOSUploadRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class AcCSDPOSUploadDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSDPOSUploadRow)

        Private columnDocumentNo As Global.System.Data.DataColumn

        Private columnItemNo As Global.System.Data.DataColumn

        Private columnStockID As Global.System.Data.DataColumn

        Private columnQty As Global.System.Data.DataColumn

        Private columnCost As Global.System.Data.DataColumn

        Private columnPrice As Global.System.Data.DataColumn

        Private columnDiscount As Global.System.Data.DataColumn

        Private columnNotes As Global.System.Data.DataColumn

        Private columnCreateBy As Global.System.Data.DataColumn

        Private columnCreateDate As Global.System.Data.DataColumn

        Private columnEditBy As Global.System.Data.DataColumn

        Private columnEditDate As Global.System.Data.DataColumn

        Private columnBarCode As Global.System.Data.DataColumn

        Private columnUOM As Global.System.Data.DataColumn

        Private columnUomQty As Global.System.Data.DataColumn

        Private columnStkPoint1 As Global.System.Data.DataColumn

        Private columnStkPoint2 As Global.System.Data.DataColumn

        Private columnStkPoint3 As Global.System.Data.DataColumn

        Private columnStkPointMethod As Global.System.Data.DataColumn

        Private columnIsWeight As Global.System.Data.DataColumn

        Private columnIsPwp As Global.System.Data.DataColumn

        Private columnMixID As Global.System.Data.DataColumn

        Private columnIsSent As Global.System.Data.DataColumn

        Private columnIsStkQty As Global.System.Data.DataColumn

        Private columnIsFreeOne As Global.System.Data.DataColumn

        Private columnFOC As Global.System.Data.DataColumn

        Private columnMinPriceLogin As Global.System.Data.DataColumn

        Private columnRecNo As Global.System.Data.DataColumn

        Private columnItemAmount As Global.System.Data.DataColumn

        Private columnItemTotal As Global.System.Data.DataColumn

        Private columnNegativeQtyLogin As Global.System.Data.DataColumn

        Private columnDiscPercent As Global.System.Data.DataColumn

        Private columnDiscountLogin As Global.System.Data.DataColumn

        Private columnStkPoint4 As Global.System.Data.DataColumn

        Private columnStkPoints As Global.System.Data.DataColumn

        Private columnStkPointAmt As Global.System.Data.DataColumn

        Private columnIsWeightItem As Global.System.Data.DataColumn

        Private columnMinimumPrice As Global.System.Data.DataColumn

        Private columnPromoPrice As Global.System.Data.DataColumn

        Private columnStkDiscQty As Global.System.Data.DataColumn

        Private columnStkDiscount As Global.System.Data.DataColumn

        Private columnPwpPrice As Global.System.Data.DataColumn

        Private columnPwpAmount As Global.System.Data.DataColumn

        Private columnDiscountPromo As Global.System.Data.DataColumn

        Private columnDiscountQtyDisc As Global.System.Data.DataColumn

        Private columnDiscountMixMatch As Global.System.Data.DataColumn

        Private columnDiscountPWP As Global.System.Data.DataColumn

        Private columnMixNoOfItem As Global.System.Data.DataColumn

        Private columnMixDiscount As Global.System.Data.DataColumn

        Private columnDiscountUser As Global.System.Data.DataColumn

        Private columnFreeOneQty As Global.System.Data.DataColumn

        Private columnStkGroupPoints As Global.System.Data.DataColumn

        Private columnStkGroupPointAmount As Global.System.Data.DataColumn

        Private columnTaxPerc As Global.System.Data.DataColumn

        Private columnSMCode As Global.System.Data.DataColumn

        Private columnfGSTAmt As Global.System.Data.DataColumn

        Private columnGSTRateD As Global.System.Data.DataColumn

        Private columnsIsGSTCom As Global.System.Data.DataColumn

        Private columnGstPrice As Global.System.Data.DataColumn

        Private columnsIsGST As Global.System.Data.DataColumn

        Private columnPriceWGST As Global.System.Data.DataColumn

        Private columnPriceWOGST As Global.System.Data.DataColumn

        Private columnDiscWGST As Global.System.Data.DataColumn

        Private columnDiscWOGST As Global.System.Data.DataColumn

        Private columnItemTotalWGST As Global.System.Data.DataColumn

        Private columnGSTComAmt As Global.System.Data.DataColumn

        Private columnGSTAccD As Global.System.Data.DataColumn

        Private columnGSTDeptD As Global.System.Data.DataColumn

        Private columnIsGstTaxExc As Global.System.Data.DataColumn

        Private columnAcGstTaxCode As Global.System.Data.DataColumn

        Private columnPriceInput As Global.System.Data.DataColumn

        Private columnIsTradeIn As Global.System.Data.DataColumn

        Public Event AcCSDPOSUploadRowChanging As AcCSDPOSUploadRowChangeEventHandler

        Public Event AcCSDPOSUploadRowChanged As AcCSDPOSUploadRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcCSDPOSUpload"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class AcCSDPOSUploadRow
        Inherits Global.System.Data.DataRow

        Private tableAcCSDPOSUpload As AcCSDPOSUploadDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcCSDPOSUpload = CType(Me.Table,AcCSDPOSUploadDataTable)
        End Sub
    End Class

    Public Delegate Sub AcCSDPOSUploadRowChangeEventHandler(ByVal sender As Object, ByVal e As AcCSDPOSUploadRowChangeEvent)

    Public Class AcCSDPOSUploadRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AcCSDPOSUploadRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As AcCSDPOSUploadRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class AcCSMPOSUpload1DataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSMPOSUpload1Row)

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
        End Sub
    End Class

    Partial Public Class AcCSMPOSUpload1Row
        Inherits Global.System.Data.DataRow

        Private tableAcCSMPOSUpload1 As AcCSMPOSUpload1DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcCSMPOSUpload1 = CType(Me.Table,AcCSMPOSUpload1DataTable)
        End Sub
    End Class

    Public Delegate Sub AcCSMPOSUpload1RowChangeEventHandler(ByVal sender As Object, ByVal e As AcCSMPOSUpload1RowChangeEvent)

    Public Class AcCSMPOSUpload1RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AcCSMPOSUpload1Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As AcCSMPOSUpload1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class AcCSDPOSUpload1DataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSDPOSUpload1Row)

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
        End Sub
    End Class

    Partial Public Class AcCSDPOSUpload1Row
        Inherits Global.System.Data.DataRow

        Private tableAcCSDPOSUpload1 As AcCSDPOSUpload1DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcCSDPOSUpload1 = CType(Me.Table,AcCSDPOSUpload1DataTable)
        End Sub
    End Class

    Public Delegate Sub AcCSDPOSUpload1RowChangeEventHandler(ByVal sender As Object, ByVal e As AcCSDPOSUpload1RowChangeEvent)

    Public Class AcCSDPOSUpload1RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AcCSDPOSUpload1Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As AcCSDPOSUpload1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
End Class
