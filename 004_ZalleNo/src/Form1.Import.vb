' Four import routines on the form move records from XML files in a fixed import folder into SQL
' Server tables, each through its own table adapter. Each routine follows the same path: it
' confirms a data file and a matching column file exist, builds a DataTable from the
' pipe-separated column names, loads the XML into it, then writes each row. The salesperson
' routine only adds codes not already stored. The three cash routines open one connection and, per
' row, delete the stored DocumentNo and insert the file's version in a transaction. Progress and
' the first error go to lstLog, and the connection string comes from txtConnStr.
Imports System.IO
Imports System.Net.Sockets
Imports System.Xml

Imports System.Data.SqlClient
Imports System.Data
Imports System.Drawing.Printing
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds salesperson rows from the import file whose Code is not yet in the database and leaves
    ''' existing codes untouched, so changed names or commissions in the file are not applied. No
    ''' explicit connection or transaction is used here, so each Insert stands on its own and
    ''' earlier inserts remain if a later row fails.
    ''' </summary>
    Private Sub ImportMiscData()
        Dim MyTable As DataTable
        Dim arrColumns() As String
        Dim intCount As Integer
        Dim intRec As Integer
        Dim s As String
        Dim drNewRow As DataRow
        Dim intI As Integer
        Dim MyReader As StreamReader = Nothing
        Dim MySchema As StreamReader = Nothing
        Dim sc As String

        Try
            s = ""
            MyTable = New DataTable
            intCount = 0
            s = ""
            intCount = 0

            ' Both the data file and its column file must exist, or the routine logs and returns
            ' without touching the database. VB's And evaluates both IsFileExist calls even when
            ' the first is False. Exit Sub inside the Try still runs the Finally block.
            If Not (IsFileExist("C:\EldeNix\SmartBizSQL\SmartData\Import\AcSM.xml") And _
                    IsFileExist("C:\EldeNix\SmartBizSQL\SmartData\Import\AcSMCol.xml")) Then
                lstLog.Items.Add("Salesperson File Not Found...")
                Exit Sub
            End If

            ' Both readers are assigned before any further work so the Finally block can close
            ' whichever was opened if a later step throws.
            MyReader = New StreamReader("C:\EldeNix\SmartBizSQL\SmartData\Import\AcSM.xml")
            MySchema = New StreamReader("C:\EldeNix\SmartBizSQL\SmartData\Import\AcSMCol.xml")
            sc = ""
            ' Only the first line of the column file is read. If that file is empty, ReadLine
            ' returns Nothing, the ToString call throws a NullReferenceException, and the Catch
            ' logs it before any row is read.
            sc = MySchema.ReadLine.ToString
            MyTable.Dispose()
            MyTable.TableName = "AcSM"
            ' Example: a first line of "Code|Name|Commission" yields three names. Columns.Add with
            ' only a name creates String columns, so every value read from the XML stays text
            ' until the CType calls further down convert it.
            arrColumns = sc.Split("|")

            For intI = 0 To arrColumns.GetUpperBound(0)
                MyTable.Columns.Add(arrColumns(intI))
            Next

            ' The table name and columns are set before ReadXml so the records in the file load
            ' into this structure under the same column names that the Insert call reads by name.
            MyTable.ReadXml(MyReader)
            ' The readers are closed as soon as the table is filled. The Finally block closes them
            ' again, and closing an already closed StreamReader does nothing.
            MyReader.Close()
            MySchema.Close()

            lstLog.Items.Add("Importing Salesperson Record..." & Now.ToLongTimeString)
            ' Refresh repaints the form so the new log lines show while the import keeps running
            ' on the UI thread.
            Me.Refresh()
            intRec = MyTable.Rows.Count
            lstLog.Items.Add("Total Salesperson Record to be update :" & intRec.ToString)
            lstLog.Items.Add("Updating Salesperson Record..." & Now.ToLongTimeString)

            Me.Refresh()
            ' The adapter's connection string is replaced from the text box on every run, so edits
            ' to txtConnStr take effect on the next import.
            AcSmTableAdapter.Connection.ConnectionString = txtConnStr.Text

            ' An empty file skips the database work and the completion message, leaving only the
            ' count line showing zero.
            If intRec > 0 Then
                For Each drNewRow In MyTable.Rows
                    intCount += 1
                    ' A row is inserted only when NoOfRec for its Code returns 0. Because each
                    ' Insert is written before the next row is checked, a Code that appears twice
                    ' in the file is inserted once and its second row is skipped.
                    If AcSmTableAdapter.NoOfRec(drNewRow.Item("Code").ToString).ToString = "0" Then
                        ' Text fields pass through ToString, so a field missing from a record
                        ' becomes an empty string. The CType conversions parse the string using
                        ' the current culture, and a missing or unparsable Commission or date
                        ' throws an InvalidCastException or FormatException. That ends the loop
                        ' and keeps the rows already inserted. The final argument is always "N".
                        AcSmTableAdapter.Insert(drNewRow.Item("Code").ToString, _
                                                drNewRow.Item("Name").ToString, _
                                                CType(drNewRow.Item("Commission"), Double), _
                                                drNewRow.Item("CreateBy").ToString, _
                                                CType(drNewRow.Item("CreateDate"), DateTime), _
                                                drNewRow.Item("EditBy").ToString, _
                                                CType(drNewRow.Item("EditDate"), DateTime), _
                                                "N")

                    End If
                Next
                lstLog.Items.Add("Update Salesperson Completed..." & Now.ToLongTimeString)
                Me.Refresh()
            End If
        Catch ex As Exception
            ' Only the message of the first failure is logged. The remaining rows are not
            ' attempted and the completion line is not written.
            lstLog.Items.Add("Error Update Misc Data " & ex.Message)
        Finally
            ' The Nothing checks cover a return or exception that happens before the readers were
            ' created.
            If MyReader IsNot Nothing Then MyReader.Close()
            If MySchema IsNot Nothing Then MySchema.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Replaces cash in/out documents in the database with the versions in the import file, keyed
    ''' on DocumentNo. Rows from the file are applied in file order over a single open connection.
    ''' </summary>
    Private Sub ImportCashInOutData()
        Dim MyTable As DataTable
        Dim arrColumns() As String
        Dim intCount As Integer
        Dim intRec As Integer
        Dim s As String
        Dim drNewRow As DataRow
        Dim intI As Integer
        Dim MyReader As StreamReader = Nothing
        Dim MySchema As StreamReader = Nothing
        Dim sc As String

        Try
            s = ""
            MyTable = New DataTable
            intCount = 0
            s = ""
            intCount = 0

            ' The missing-file message is logged before the Try reaches any database call. The
            ' Finally block still closes the adapter connection, which has no effect on a
            ' connection that was never opened.
            If Not (IsFileExist("C:\EldeNix\SmartBizSQL\SmartData\Import\AcCshinOut.xml") And _
                    IsFileExist("C:\EldeNix\SmartBizSQL\SmartData\Import\AcCshinOutCol.xml")) Then
                lstLog.Items.Add("Cash In Out File Not Found...")
                Exit Sub
            End If

            MyReader = New StreamReader("C:\EldeNix\SmartBizSQL\SmartData\Import\AcCshinOut.xml")
            MySchema = New StreamReader("C:\EldeNix\SmartBizSQL\SmartData\Import\AcCshinOutCol.xml")
            sc = ""
            ' As in the other routines, the first line of the column file supplies every column
            ' name. A column that line does not list is absent from the table, and reading it by
            ' name in the Insert call throws, which ends the import.
            sc = MySchema.ReadLine.ToString
            MyTable.Dispose()
            MyTable.TableName = "AcCshinOut"
            arrColumns = sc.Split("|")

            For intI = 0 To arrColumns.GetUpperBound(0)
                MyTable.Columns.Add(arrColumns(intI))
            Next

            MyTable.ReadXml(MyReader)
            MyReader.Close()
            MySchema.Close()

            lstLog.Items.Add("Importing Cash In Out Record..." & Now.ToLongTimeString)
            Me.Refresh()
            intRec = MyTable.Rows.Count
            lstLog.Items.Add("Total Cash In Out Record to be update :" & intRec.ToString)
            lstLog.Items.Add("Updating Cash In Out Record..." & Now.ToLongTimeString)

            Me.Refresh()
            ' The connection string must be set while the connection is closed, which is why it is
            ' assigned here, before the Open below.
            AcCshInOutTableAdapter.Connection.ConnectionString = txtConnStr.Text

            ' Rows are written one at a time, each in its own transaction. A failure partway
            ' leaves the earlier documents already replaced.
            If intRec > 0 Then
                ' The connection is opened once for the whole loop so that every per-row
                ' transaction runs on the same open connection. The Finally block closes it.
                AcCshInOutTableAdapter.Connection.Open()
                For Each drNewRow In MyTable.Rows
                    intCount += 1
                    ' A SqlConnection allows one local transaction at a time. Each iteration
                    ' commits before the next BeginTransaction, so the loop never holds two.
                    Dim transaction As SqlTransaction = AcCshInOutTableAdapter.Connection.BeginTransaction()
                    AcCshInOutTableAdapter.Transaction = transaction
                    ' DeleteRecord runs first so the Insert that follows does not duplicate a
                    ' DocumentNo already stored. If that Insert then fails, the transaction is not
                    ' committed, closing the connection restores the deleted row, and the Catch
                    ' ends the import.
                    AcCshInOutTableAdapter.DeleteRecord(drNewRow.Item("DocumentNo").ToString)
                    ' The arguments are positional and must follow the adapter's Insert parameter
                    ' order. DocumentDate and DocumentTime are both converted to full DateTime
                    ' values, and a DBNull in any converted field throws before the Commit.
                    AcCshInOutTableAdapter.Insert(drNewRow.Item("DocumentNo").ToString, _
                                                  CType(drNewRow.Item("DocumentDate"), DateTime), _
                                                  CType(drNewRow.Item("DocumentTime"), DateTime), _
                                                  drNewRow.Item("CashierId").ToString, _
                                                  drNewRow.Item("SupervisorId").ToString, _
                                                  CType(drNewRow.Item("Amount"), Decimal), _
                                                  drNewRow.Item("CshInOut").ToString, _
                                                  drNewRow.Item("Terminal").ToString, _
                                                  drNewRow.Item("Notes").ToString, _
                                                  drNewRow.Item("CreateBy").ToString, _
                                                  CType(drNewRow.Item("CreateDate"), DateTime), _
                                                  drNewRow.Item("EditBy").ToString, _
                                                  CType(drNewRow.Item("EditDate"), DateTime), _
                                                  drNewRow.Item("Counter").ToString)
                    ' Commit makes this row's delete and insert permanent before the next row
                    ' starts. A later failure therefore cannot undo documents already committed.
                    transaction.Commit()

                Next
                lstLog.Items.Add("Update Cash In Out Completed..." & Now.ToLongTimeString)
                Me.Refresh()
            End If
        Catch ex As Exception
            lstLog.Items.Add("Error Update Cash In Out Data " & ex.Message)
        Finally
            ' Closing here releases the connection on every exit path. If a transaction is still
            ' open because an Insert failed, closing the connection rolls it back.
            AcCshInOutTableAdapter.Connection.Close()
            If MyReader IsNot Nothing Then MyReader.Close()
            If MySchema IsNot Nothing Then MySchema.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Replaces cash count documents keyed on DocumentNo, using the same delete-then-insert
    ''' transaction per row and the same single open connection as the cash in/out import.
    ''' </summary>
    Private Sub ImportCashCountData()
        Dim MyTable As DataTable
        Dim arrColumns() As String
        Dim intCount As Integer
        Dim intRec As Integer
        Dim s As String
        Dim drNewRow As DataRow
        Dim intI As Integer
        Dim MyReader As StreamReader = Nothing
        Dim MySchema As StreamReader = Nothing
        Dim sc As String

        Try
            s = ""
            MyTable = New DataTable
            intCount = 0
            s = ""
            intCount = 0

            ' The log text on a missing file is the same as the cash in/out routine's, so the log
            ' alone does not show which of the two imports found no files.
            If Not (IsFileExist("C:\EldeNix\SmartBizSQL\SmartData\Import\AcCshcnt.xml") And _
                    IsFileExist("C:\EldeNix\SmartBizSQL\SmartData\Import\AcCshcntCol.xml")) Then
                lstLog.Items.Add("Cash In Out File Not Found...")
                Exit Sub
            End If

            MyReader = New StreamReader("C:\EldeNix\SmartBizSQL\SmartData\Import\AcCshcnt.xml")
            MySchema = New StreamReader("C:\EldeNix\SmartBizSQL\SmartData\Import\AcCshcntCol.xml")
            sc = ""
            ' The column line here must name all the fields read in the Insert below, from the Qty
            ' and Amt pairs through DefaultType. A missing name makes the row lookup throw and
            ' stops the import.
            sc = MySchema.ReadLine.ToString
            MyTable.Dispose()
            MyTable.TableName = "AcCshcnt"
            arrColumns = sc.Split("|")

            For intI = 0 To arrColumns.GetUpperBound(0)
                MyTable.Columns.Add(arrColumns(intI))
            Next

            MyTable.ReadXml(MyReader)
            MyReader.Close()
            MySchema.Close()

            lstLog.Items.Add("Importing Cash Count Record..." & Now.ToLongTimeString)
            Me.Refresh()
            intRec = MyTable.Rows.Count
            lstLog.Items.Add("Total Cash Count Record to be update :" & intRec.ToString)
            lstLog.Items.Add("Updating Cash Count Record..." & Now.ToLongTimeString)

            Me.Refresh()
            ' The cash count adapter takes its own copy of the connection string. Each routine
            ' sets its own adapter, so the routines do not depend on the order they are called in.
            AcCshCntTableAdapter.Connection.ConnectionString = txtConnStr.Text

            If intRec > 0 Then
                ' The connection is opened once here and shared by every transaction in the loop
                ' below, with the Finally block closing it.
                AcCshCntTableAdapter.Connection.Open()
                For Each drNewRow In MyTable.Rows
                    intCount += 1
                    Dim transaction As SqlTransaction = AcCshCntTableAdapter.Connection.BeginTransaction()
                    AcCshCntTableAdapter.Transaction = transaction
                    ' Delete-then-insert per DocumentNo, in one transaction. If the file contains the
                    ' same DocumentNo twice, the later row replaces the earlier one.
                    AcCshCntTableAdapter.DeleteRecord(drNewRow.Item("DocumentNo").ToString)
                    ' The argument order is the adapter's Insert signature, not the order of the
                    ' fields in the file. DocumentTime comes before DocumentDate, and Amt20 and
                    ' Qty20 appear after Balance. Swapping two arguments of the same type would
                    ' still compile and store values in the wrong columns. The Qty fields are
                    ' parsed as Integer, so a count stored with a decimal point fails on
                    ' conversion.
                    AcCshCntTableAdapter.Insert(drNewRow.Item("DocumentNo").ToString, _
                                                CType(drNewRow.Item("DocumentTime"), DateTime), _
                                                drNewRow.Item("CashierId").ToString, _
                                                drNewRow.Item("Terminal").ToString, _
                                                CType(drNewRow.Item("DocumentDate"), DateTime), _
                                                CType(drNewRow.Item("Qty100"), Integer), _
                                                CType(drNewRow.Item("Qty50"), Integer), _
                                                CType(drNewRow.Item("Qty10"), Integer), _
                                                CType(drNewRow.Item("Qty5"), Integer), _
                                                CType(drNewRow.Item("Qty2"), Integer), _
                                                CType(drNewRow.Item("Qty1"), Integer), _
                                                CType(drNewRow.Item("Qty05"), Integer), _
                                                CType(drNewRow.Item("Qty02"), Integer), _
                                                CType(drNewRow.Item("Qty01"), Integer), _
                                                CType(drNewRow.Item("Qty005"), Integer), _
                                                CType(drNewRow.Item("Qty001"), Integer), _
                                                CType(drNewRow.Item("Amt100"), Decimal), _
                                                CType(drNewRow.Item("Amt50"), Decimal), _
                                                CType(drNewRow.Item("Amt10"), Decimal), _
                                                CType(drNewRow.Item("Amt5"), Decimal), _
                                                CType(drNewRow.Item("Amt2"), Decimal), _
                                                CType(drNewRow.Item("Amt1"), Decimal), _
                                                CType(drNewRow.Item("Amt05"), Decimal), _
                                                CType(drNewRow.Item("Amt02"), Decimal), _
                                                CType(drNewRow.Item("Amt01"), Decimal), _
                                                CType(drNewRow.Item("Amt005"), Decimal), _
                                                CType(drNewRow.Item("Amt001"), Decimal), _
                                                CType(drNewRow.Item("CountTotal"), Decimal), _
                                                CType(drNewRow.Item("OpeningAmt"), Decimal), _
                                                CType(drNewRow.Item("CashIn"), Decimal), _
                                                CType(drNewRow.Item("CashOut"), Decimal), _
                                                CType(drNewRow.Item("TotalSales"), Decimal), _
                                                CType(drNewRow.Item("Balance"), Decimal), _
                                                CType(drNewRow.Item("Amt20"), Decimal), _
                                                CType(drNewRow.Item("Qty20"), Integer), _
                                                CType(drNewRow.Item("CashDeposit"), Decimal), _
                                                CType(drNewRow.Item("CardDeposit"), Decimal), _
                                                CType(drNewRow.Item("CardReceived"), Decimal), _
                                                CType(drNewRow.Item("OtherDeposit"), Decimal), _
                                                CType(drNewRow.Item("OtherReceived"), Decimal), _
                                                CType(drNewRow.Item("SumCash"), Decimal), _
                                                CType(drNewRow.Item("SumOther"), Decimal), _
                                                CType(drNewRow.Item("CashReceived"), Decimal), _
                                                CType(drNewRow.Item("StartDateTime"), DateTime), _
                                                CType(drNewRow.Item("EndDateTime"), DateTime), _
                                                CType(drNewRow.Item("BankChargesCash"), Decimal), _
                                                drNewRow.Item("Counter").ToString, _
                                                CType(drNewRow.Item("AmtVoucher"), Decimal), _
                                                CType(drNewRow.Item("AmtCoupon"), Decimal), _
                                                CType(drNewRow.Item("AmtCardMaster"), Decimal), _
                                                CType(drNewRow.Item("AmtCardVisa"), Decimal), _
                                                CType(drNewRow.Item("AmtCardOther"), Decimal), _
                                                CType(drNewRow.Item("TotalVoucher"), Decimal), _
                                                CType(drNewRow.Item("TotalCoupon"), Decimal), _
                                                CType(drNewRow.Item("TotalCardVisa"), Decimal), _
                                                CType(drNewRow.Item("TotalCardMaster"), Decimal), _
                                                CType(drNewRow.Item("TotalCardOther"), Decimal), _
                                                drNewRow.Item("Type").ToString, _
                                                drNewRow.Item("IsClosed").ToString, _
                                                drNewRow.Item("IsVoid").ToString, _
                                                drNewRow.Item("DefaultType").ToString)
                    ' Each committed row stays in the database even if a later row in the file
                    ' fails.
                    transaction.Commit()
                Next
                lstLog.Items.Add("Update Cash Count Completed..." & Now.ToLongTimeString)
                Me.Refresh()
            End If
        Catch ex As Exception
            lstLog.Items.Add("Error Update Cash Count Data " & ex.Message)
        Finally
            ' Closing the connection here rolls back any transaction left open by a failed row and
            ' leaves the adapter closed for the next run.
            AcCshCntTableAdapter.Connection.Close()
            If MyReader IsNot Nothing Then MyReader.Close()
            If MySchema IsNot Nothing Then MySchema.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Replaces cash sales header documents keyed on DocumentNo, writing one transaction per row
    ''' over a shared open connection, as the other cash routines do.
    ''' </summary>
    Private Sub ImportCashSalesMData()
        Dim MyTable As DataTable
        Dim arrColumns() As String
        Dim intCount As Integer
        Dim intRec As Integer
        Dim s As String
        Dim drNewRow As DataRow
        Dim intI As Integer
        Dim MyReader As StreamReader = Nothing
        Dim MySchema As StreamReader = Nothing
        Dim sc As String

        Try
            s = ""
            MyTable = New DataTable
            intCount = 0
            s = ""
            intCount = 0

            ' The header file and its column file are checked together, and if either is missing
            ' nothing is deleted or inserted.
            If Not (IsFileExist("C:\EldeNix\SmartBizSQL\SmartData\Import\AcCSM.xml") And _
                    IsFileExist("C:\EldeNix\SmartBizSQL\SmartData\Import\AcCSMCol.xml")) Then
                lstLog.Items.Add("Cash Sales File Not Found...")
                Exit Sub
            End If

            MyReader = New StreamReader("C:\EldeNix\SmartBizSQL\SmartData\Import\AcCSM.xml")
            MySchema = New StreamReader("C:\EldeNix\SmartBizSQL\SmartData\Import\AcCSMCol.xml")
            sc = ""
            ' The column line must list every field read by the Insert call below, including the
            ' GST, point and tax fields. The table has no other source of column names.
            sc = MySchema.ReadLine.ToString
            MyTable.Dispose()
            MyTable.TableName = "AcCSM"
            arrColumns = sc.Split("|")

            For intI = 0 To arrColumns.GetUpperBound(0)
                MyTable.Columns.Add(arrColumns(intI))
            Next

            MyTable.ReadXml(MyReader)
            MyReader.Close()
            MySchema.Close()

            lstLog.Items.Add("Importing Cash Sales Master Record..." & Now.ToLongTimeString)
            Me.Refresh()
            intRec = MyTable.Rows.Count
            lstLog.Items.Add("Total Cash Sales Master Record to be update :" & intRec.ToString)
            lstLog.Items.Add("Updating Cash Sales Master Record..." & Now.ToLongTimeString)

            Me.Refresh()
            ' The connection string is set from the text box before the Open below, while the
            ' connection is still closed.
            AcCSMPOSUploadTableAdapter.Connection.ConnectionString = txtConnStr.Text

            If intRec > 0 Then
                ' This single open connection carries every row's transaction, and the Finally
                ' block closes it whether the loop ends normally or on an error.
                AcCSMPOSUploadTableAdapter.Connection.Open()
                For Each drNewRow In MyTable.Rows
                    intCount += 1
                    Dim transaction As SqlTransaction = AcCSMPOSUploadTableAdapter.Connection.BeginTransaction()
                    AcCSMPOSUploadTableAdapter.Transaction = transaction
                    ' Only the header row for this DocumentNo is deleted here, in the transaction
                    ' of its Insert. Nothing in this method touches any other table.
                    AcCSMPOSUploadTableAdapter.DeleteRecord(drNewRow.Item("DocumentNo").ToString)
                    ' The literal "N" is passed in a fixed position after Counter rather than
                    ' taken from the file, so stored rows get that value whatever the file holds.
                    ' TotalQty and the first three point values are parsed as Double, while
                    ' Points, Point4 and the money fields are parsed as Decimal. Any of these that
                    ' is missing, or not a number in the current culture, throws before the
                    ' Commit.
                    AcCSMPOSUploadTableAdapter.Insert(drNewRow.Item("DocumentNo").ToString, _
                                                drNewRow.Item("CardID").ToString, _
                                                CType(drNewRow.Item("DocumentDate"), Date), _
                                                drNewRow.Item("SalesPerson").ToString, _
                                                drNewRow.Item("Area").ToString, _
                                                drNewRow.Item("ShipVia").ToString, _
                                                drNewRow.Item("ShipAttention").ToString, _
                                                drNewRow.Item("ShipAddress1").ToString, _
                                                drNewRow.Item("ShipAddress2").ToString, _
                                                drNewRow.Item("ShipAddress3").ToString, _
                                                drNewRow.Item("ShipAddress4").ToString, _
                                                drNewRow.Item("ShipTel1").ToString, _
                                                drNewRow.Item("ShipTel2").ToString, _
                                                CType(drNewRow.Item("Amount"), Decimal), _
                                                CType(drNewRow.Item("Discount"), Decimal), _
                                                CType(drNewRow.Item("Tax"), Decimal), _
                                                drNewRow.Item("Remark").ToString, _
                                                drNewRow.Item("CreateBy").ToString, _
                                                CType(drNewRow.Item("CreateDate"), DateTime), _
                                                drNewRow.Item("EditBy").ToString, _
                                                CType(drNewRow.Item("EditDate"), DateTime), _
                                                drNewRow.Item("Counter").ToString, _
                                                "N", _
                                                drNewRow.Item("Terminal").ToString, _
                                                CType(drNewRow.Item("Cash"), Decimal), _
                                                drNewRow.Item("Cashier").ToString, _
                                                CType(drNewRow.Item("TotalQty"), Double), _
                                                CType(drNewRow.Item("Change"), Decimal), _
                                                CType(drNewRow.Item("DocumentTime"), Date), _
                                                CType(drNewRow.Item("Card"), Decimal), _
                                                CType(drNewRow.Item("Other"), Decimal), _
                                                drNewRow.Item("CardNo").ToString, _
                                                CType(drNewRow.Item("BankCharges"), Decimal), _
                                                drNewRow.Item("ApprovalCode").ToString, _
                                                drNewRow.Item("CardType").ToString, _
                                                drNewRow.Item("CardAccount").ToString, _
                                                drNewRow.Item("TableNo").ToString, _
                                                CType(drNewRow.Item("Tax1"), Decimal), _
                                                drNewRow.Item("BankChargesType").ToString, _
                                                CType(drNewRow.Item("Point1"), Double), _
                                                CType(drNewRow.Item("Point2"), Double), _
                                                CType(drNewRow.Item("Point3"), Double), _
                                                drNewRow.Item("PointMethod").ToString, _
                                                CType(drNewRow.Item("Points"), Decimal), _
                                                CType(drNewRow.Item("PointAmount"), Decimal), _
                                                drNewRow.Item("AllowPoint").ToString, _
                                                CType(drNewRow.Item("UploadDate"), Date), _
                                                drNewRow.Item("PointExcludeDiscount").ToString, _
                                                drNewRow.Item("SupervisorLogin").ToString, _
                                                drNewRow.Item("Void").ToString, _
                                                drNewRow.Item("IsVoidSync").ToString, _
                                                drNewRow.Item("TermID").ToString, _
                                                drNewRow.Item("JobNo").ToString, _
                                                drNewRow.Item("DeleteLogin").ToString, _
                                                CType(drNewRow.Item("Point4"), Decimal), _
                                                drNewRow.Item("VoidLogin").ToString, _
                                                drNewRow.Item("DiscountLogin").ToString, _
                                                CType(drNewRow.Item("ItemDiscount"), Decimal), _
                                                CType(drNewRow.Item("NetAmount"), Decimal), _
                                                CType(drNewRow.Item("PointCollect"), Decimal), _
                                                drNewRow.Item("Status").ToString, _
                                                CType(drNewRow.Item("Pax"), Integer), _
                                                drNewRow.Item("Type").ToString, _
                                                CType(drNewRow.Item("CentBalance"), Decimal), _
                                                CType(drNewRow.Item("fGSTAmt"), Decimal), _
                                                CType(drNewRow.Item("fGSTRate"), Decimal), _
                                                drNewRow.Item("GSTAcc").ToString, _
                                                drNewRow.Item("NonGSTAcc").ToString, _
                                                drNewRow.Item("GSTDept").ToString, _
                                                drNewRow.Item("IsGSTReg").ToString, _
                                                CType(drNewRow.Item("fGSTAmtExc"), Decimal), _
                                                CType(drNewRow.Item("Tax1fGSTAmt"), Decimal), _
                                                CType(drNewRow.Item("Tax1WGST"), Decimal), _
                                                CType(drNewRow.Item("Tax1WOGST"), Decimal), _
                                                CType(drNewRow.Item("fGSTAmtDep"), Decimal), _
                                                drNewRow.Item("IsTax1CompoundTax").ToString, _
                                                drNewRow.Item("Tax1AcGstTaxCode").ToString, _
                                                drNewRow.Item("IsGSTFullTaxInv").ToString, _
                                                drNewRow.Item("IsInv").ToString)
                    ' The Commit makes this document's delete and insert permanent before the next
                    ' DocumentNo is processed.
                    transaction.Commit()
                Next
                lstLog.Items.Add("Update Cash Sales Master Record Completed..." & Now.ToLongTimeString)
                Me.Refresh()
            End If
        Catch ex As Exception
            ' The message reports only the first exception. Documents already deleted and
            ' reinserted before it stay as written; closing the connection restores the one
            ' whose Insert failed.
            lstLog.Items.Add("Error Update Cash Sales Master Data " & ex.Message)
        Finally
            ' Closing here also ends a transaction left uncommitted by a failed Insert, and it
            ' runs even when the routine returned early on missing files.
            AcCSMPOSUploadTableAdapter.Connection.Close()
            If MyReader IsNot Nothing Then MyReader.Close()
            If MySchema IsNot Nothing Then MySchema.Close()
        End Try
    End Sub

End Class
