Imports System.Data.SqlClient
Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' ZalleNo's database jobs through the real Form1, against the SQL Server stand-in (SampleData)
''' and, for the Boost token, the gateway stand-in.
''' </summary>
''' <summary>Form1 with its settings pointing at the SQL Server stand-in the tests start.</summary>
Public Class BackOfficeForm1Driver
    Inherits Form1Driver

    ''' <summary>
    ''' Form1Driver receives two setting values, ServerName and ConnString, that match the address
    ''' and connection string SqlServerFixture uses, so the form's jobs and the tests' own queries
    ''' reach the same SampleData database on port 14331.
    ''' </summary>
    Public Sub New()
        MyBase.New(New Dictionary(Of String, Object) From {{"ServerName", "127.0.0.1,14331"}, {"ConnString", SqlServerFixture.ConnectionString}})
    End Sub
End Class

''' <summary>
''' Joining the BackOffice collection means the SqlServerFixture, GatewayFixture and KerberosFixture
''' instances are created once and shared by every class in it, and xUnit does not run classes in
''' one collection in parallel.
''' </summary>
<Collection("BackOffice")>
Public Class ZalleNoDatabaseTests
    Implements IClassFixture(Of BackOfficeForm1Driver)

    ''' <summary>
    ''' This is one Form1 for every test in the class, so control values, timers and the label
    ''' colour left by one test are what the next test starts from; several tests put back what they
    ''' change in Finally blocks for that reason.
    ''' </summary>
    Private ReadOnly _ui As Form1Driver
    Private ReadOnly _db As SqlServerFixture
    Private ReadOnly _gateways As GatewayFixture

    ''' <summary>
    ''' xUnit passes in the class fixture and the collection fixtures by their types, matching the
    ''' IClassFixture and ICollectionFixture declarations.
    ''' </summary>
    Public Sub New(driver As BackOfficeForm1Driver, database As SqlServerFixture, gateways As GatewayFixture)
        _ui = driver
        _db = database
        _gateways = gateways
    End Sub

    ''' <summary>
    ''' This opens a fresh connection for each statement and works beside the form, not through it.
    ''' Tests use it to plant or restore rows, while _db.Query and _db.Scalar cover reads.
    ''' </summary>
    Private Sub Execute(sql As String)
        Using connection As New SqlConnection(SqlServerFixture.ConnectionString), command As New SqlCommand(sql, connection)
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Every control access in this class goes through _ui.OnUi, because Windows Forms controls
    ''' belong to the thread that created them.
    ''' </summary>
    Private Function Text(name As String) As String
        Return _ui.OnUi(Function() _ui.Item(Of Control)(name).Text)
    End Function

    Private Sub SetText(name As String, value As String)
        ' The lambda returns True only because OnUi takes a Function; SetText throws the value
        ' away.
        _ui.OnUi(Function()
                     _ui.Item(Of Control)(name).Text = value
                     Return True
                 End Function)
    End Sub

    ''' <summary>
    ''' The log items are copied into a plain string list while still inside OnUi, so callers can
    ''' search them afterwards without touching the ListBox.
    ''' </summary>
    Private Function Log() As List(Of String)
        Return _ui.OnUi(Function() _ui.Item(Of ListBox)("lstLog").Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToList())
    End Function

    Private Function LabelColor() As Color
        Return _ui.OnUi(Function() _ui.Item(Of Label)("lblConnDb").ForeColor)
    End Function

    <Fact>
    Public Sub StartUpConnectsChecksTheVersionAndRefreshesTheBoostToken()
        ' Start-up is expected to leave a green label naming the database and a token that is both
        ' shown and stored. It must also leave a gateway log entry that posted BOOST_KEY; the log
        ' is enumerated while its lock is held.
        Assert.Equal(Color.Green, LabelColor())
        Assert.Equal("SampleData", Text("lblConnDb"))
        Dim token = Text("txtBoostApiToken")
        Assert.False(String.IsNullOrEmpty(token))
        Assert.Equal(token, _db.Scalar("Select BoostAPIToken From AcBoostSetting"))
        SyncLock _gateways.Log
            Assert.Contains(_gateways.Log, Function(l) l.StartsWith("POST /authentication/ ") AndAlso l.Contains("BOOST_KEY"))
        End SyncLock
    End Sub

    <Fact>
    Public Sub TestConnectionAddsColumnsOnceAndChecksVersionAndLogin()
        ' This counts the columns of AcCSMPOSUpload. Comparing the count before and after btnTest
        ' proves the test connection adds no column a second time.
        Dim columns = Function() CInt(_db.Scalar("SELECT COUNT(*) FROM pragma_table_info('AcCSMPOSUpload')"))
        ' Both checks return 1, so ReSync and RefundReceiptNo already exist before the click, and
        ' the add-field step has to find them and skip them.
        Assert.Equal(1, CInt(_db.Scalar("select dbo.mxTOFExist('AcCSMPosUpload','ReSync',1)")))
        Assert.Equal(1, CInt(_db.Scalar("select dbo.mxTOFExist('AcCsm','RefundReceiptNo',1)")))
        Dim before = columns()
        ' The saved connection file is pointed at another server, so the later Contains check
        ' shows that a successful test writes the 14331 address back.
        File.WriteAllText("ZalleNo.daConnections", File.ReadAllText("ZalleNo.daConnections").Replace("Server=127.0.0.1,14331;", "Server=elsewhere;"))

        ' Success ends in Application.Restart, which a program hosted by the test runner can't do.
        Assert.Null(Assembly.GetEntryAssembly())
        Assert.Equal({"Test Connection Succeeded."}, _ui.Raise("btnTest"))
        Assert.IsType(Of NotSupportedException)(_ui.LastError)
        Assert.Equal(before, columns())
        Assert.DoesNotContain(Log(), Function(l) l.StartsWith("Error Add New Field"))
        Assert.Contains("<ConnectionString>MSSQL.NET?Server=127.0.0.1,14331;Initial Catalog=SampleData;", File.ReadAllText("ZalleNo.daConnections"))

        ' Raising the required version to 2099.1 Build 0001, past the 2019.1 Build 0005 the server
        ' reports in the remote-service test, makes the check fail. The Finally block restores
        ' 2019.1 Build 0005 so later tests can connect.
        Execute("Update SysParam Set DRATAZOServerSocketCompatibleVersion = '2099.1 Build 0001'")
        Try
            Assert.Equal({"Test Connection Failed"}, _ui.Raise("btnTest"))
            Assert.Contains("Version Not Compatible.", Text("lblConnDb"))
        Finally
            Execute("Update SysParam Set DRATAZOServerSocketCompatibleVersion = '2019.1 Build 0005'")
        End Try

        ' A wrong password makes the login fail. The Finally block puts the password back and
        ' clicks btnTest again so the shared form ends with a green label.
        SetText("txtPassword", "wrong")
        Try
            Assert.Equal({"Test Connection Failed"}, _ui.Raise("btnTest"))
            Assert.Equal("SampleData- Error", Text("lblConnDb"))
        Finally
            SetText("txtPassword", "YOUR_PASSWORD")
            _ui.Raise("btnTest")
        End Try
        Assert.Equal(Color.Green, LabelColor())
    End Sub

    <Fact>
    Public Sub PostAndAutoPostRunThePostingProcedureOrRetestWhileTheLabelIsRed()
        ' The row is inserted with IsSync 'N'. Posting should copy it into AcCsm with the same
        ' NetAmount, 9.5, and flip the upload row to 'Y'.
        Execute("INSERT INTO AcCSMPOSUpload (DocumentNo, DocumentDate, Counter, Amount, NetAmount, IsSync) VALUES ('POST01', '2026-12-01 10:00:00.000', 'C01', 9.5, 9.5, 'N')")
        _ui.Raise("btnPOST")
        Assert.Contains(Log(), Function(l) l.StartsWith("Posting on Time : "))
        Assert.Equal(9.5D, CDec(_db.Scalar("Select NetAmount From AcCsm Where DocumentNo = 'POST01'")))
        Assert.Equal("Y", _db.Scalar("Select IsSync From AcCSMPOSUpload Where DocumentNo = 'POST01'"))

        ' The count of "Posting on Time" lines is taken before the timer tick, so the tick can be
        ' shown to add exactly one posting.
        Dim postings = Function() Log().Where(Function(l) l.StartsWith("Posting on Time")).Count()
        Dim posted = postings()
        ' Unchecking and rechecking chkAutoStart makes its change handler run even if the box was
        ' already checked. The interval box is read as minutes: 2 × 60 × 1000 = 120000 ms, as the
        ' next assertions expect.
        _ui.OnUi(Function()
                     _ui.Item(Of NumericUpDown)("txtInterval").Value = 2
                     _ui.Item(Of CheckBox)("chkAutoStart").Checked = False
                     _ui.Item(Of CheckBox)("chkAutoStart").Checked = True
                     Return True
                 End Function)
        Assert.True(_ui.OnUi(Function() _ui.Item(Of Timer)("TimerAuto").Enabled))
        Assert.Equal(120000, _ui.OnUi(Function() _ui.Item(Of Timer)("TimerAuto").Interval))
        ' Raising OnTick directly runs one timer round without waiting two minutes.
        _ui.Raise("TimerAuto", "OnTick")
        Assert.Equal(posted + 1, postings())
        Assert.StartsWith("Next Run : ", Text("lblNextRun"))

        ' With the label red, btnPOST must not post, because the count stays at posted + 1.
        ' Instead it retests the connection, which turns the label green again.
        _ui.OnUi(Function()
                     _ui.Item(Of Label)("lblConnDb").ForeColor = Color.Red
                     Return True
                 End Function)
        _ui.Raise("btnPOST")
        Assert.Equal(posted + 1, postings())
        Assert.Equal(Color.Green, LabelColor())
    End Sub

    ''' <summary>
    ''' This is the fixed export folder path the form writes to. The tests build the same string, so
    ''' they read whatever location the runtime maps it to.
    ''' </summary>
    Private Shared Function Exported(table As String) As String
        Return "C:\EldeNix\SmartBizSQL\SmartData\Export\" & table
    End Function

    <Fact>
    Public Sub ExportChecksTheCounterThenWritesEachTable()
        ' An unknown counter is refused with a message before any export file is written.
        SetText("txtCounter", "NOPE")
        Assert.Equal({"Invalid Counter. Please Check."}, _ui.Raise("btnExport"))

        Dim tables = {"AcStkAll", "AcGroup", "AcCat", "AcCard", "AcPersonal", "AcSM", "AcDefAcc", "AcPosMenu", "AcPosCatMenu", "AcPosItemMenu", "AcPosModifierGroup", "AcPosModifier"}
        ' Old files are deleted first, so a later File.Exists proves that this run wrote them.
        For Each table In tables
            File.Delete(Exported(table & ".xml"))
        Next
        SetText("txtCounter", "C01")
        ' With Card4 set to VISA, the export is expected to add a Card4Desc of "Visa Card" to the
        ' AcDefAcc rows.
        Execute("Update AcDefAcc Set Card4 = 'VISA'")
        Assert.Equal({"Export Data Succeeded."}, _ui.Raise("btnExport"))
        Assert.Contains("<Card4Desc>Visa Card</Card4Desc>", File.ReadAllText(Exported("AcDefAcc.xml")))
        For Each table In tables
            ' Every table yields a pair of files: tableCol.xml, whose text starts with the
            ' pipe-joined column names as the AcStkAll check shows, and table.xml, whose rows use
            ' the table name as their element.
            Assert.True(File.Exists(Exported(table & "Col.xml")), table)
            Assert.Contains("<" & table & ">", File.ReadAllText(Exported(table & ".xml")))
        Next
        Assert.StartsWith("StockID|Uom|IsBaseUom|BarCode|POSPrice", File.ReadAllText(Exported("AcStkAllCol.xml")))
        Assert.Contains("<StockID>ST001</StockID>", File.ReadAllText(Exported("AcStkAll.xml")))
    End Sub

    <Fact>
    Public Sub SmartICenterExportWritesTheCountersTables()
        SetText("txtCounter", "NOPE")
        Assert.Equal({"Invalid Counter. Please Check."}, _ui.Raise("btnSmartiCenterExport"))

        ' "AcStkMultiBarcode " keeps its trailing space, which ends up in its file name.
        ' XmlConvert.EncodeLocalName turns that space into _x0020_ for the element name the check
        ' looks for.
        Dim tables = {"AcStkAll", "AcStkMultiBarcode ", "AcCard", "AcPersonal", "AcSM", "AcModifier", "AcModifierItem", "AcModifierGroup", "AcDefAcc", "AcDrataZoPromoStockPromo"}
        For Each table In tables
            File.Delete(Exported(table & ".xml"))
        Next
        SetText("txtCounter", "C01")
        Assert.Equal({"Export Data Succeeded."}, _ui.Raise("btnSmartiCenterExport"))
        For Each table In tables
            Assert.Contains("<" & Xml.XmlConvert.EncodeLocalName(table) & ">", File.ReadAllText(Exported(table & ".xml")))
        Next
        Assert.Contains("<Barcode>9555000000028</Barcode>", File.ReadAllText(Exported("AcStkMultiBarcode .xml")))
        Assert.Contains("<PromoPrice>3.9000</PromoPrice>", File.ReadAllText(Exported("AcDrataZoPromoStockPromo.xml")))
    End Sub

    ''' <summary>An import file pair in the export's format: table.xml and its tableCol.xml.</summary>
    Private Sub WriteImport(name As String, databaseTable As String, rows As IEnumerable(Of Dictionary(Of String, String)))
        ' "Where 1 = 0" returns no rows but the full column list, so the file carries every
        ' database column. The copy in table is untyped, which means every value written is a
        ' string.
        Dim typed = _db.Query("Select * From " & databaseTable & " Where 1 = 0")
        Dim table As New DataTable(name)
        For Each column As DataColumn In typed.Columns
            table.Columns.Add(column.ColumnName)
        Next
        ' Keys that the database table lacks still become columns. A row can therefore carry
        ' fields beyond the table's own.
        For Each extra In rows.SelectMany(Function(r) r.Keys).Distinct().Where(Function(k) Not table.Columns.Contains(k)).ToList()
            table.Columns.Add(extra)
        Next
        For Each values In rows
            Dim record = table.NewRow()
            For Each column As DataColumn In typed.Columns
                ' Each database column first gets a filler by type: dates get a fixed timestamp,
                ' strings get "X" and anything else gets "1". The row's own values then overwrite
                ' those fillers, so Row("Code", "SM02", "Name", "Sales Two") leaves only Code and
                ' Name non-filler.
                record(column.ColumnName) = If(column.DataType Is GetType(Date), "2026-12-01 10:00:00", If(column.DataType Is GetType(String), "X", "1"))
            Next
            For Each value In values
                record(value.Key) = value.Value
            Next
            table.Rows.Add(record)
        Next
        Dim folder = "C:\EldeNix\SmartBizSQL\SmartData\Import\"
        ' The Col file holds the column names joined by "|" in table order, matching the export's
        ' format.
        File.WriteAllText(folder & name & "Col.xml", String.Join("|", table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName)))
        table.WriteXml(folder & name & ".xml")
    End Sub

    Private Shared Function Row(ParamArray pairs As String()) As Dictionary(Of String, String)
        ' Arguments are taken in key/value pairs. Row("Code", "SM01", "Name", "Renamed") gives
        ' {Code: SM01, Name: Renamed}; with an odd count the last argument is dropped by \ 2, and
        ' a repeated key makes ToDictionary throw.
        Return Enumerable.Range(0, pairs.Length \ 2).ToDictionary(Function(i) pairs(2 * i), Function(i) pairs(2 * i + 1))
    End Function

    <Fact>
    Public Sub ImportReadsThePosFiles()
        ' With every POS file deleted, the import still reports success and logs one "Not Found"
        ' line for each missing file checked below.
        Dim names = {"AcSM", "AcCshinOut", "AcCshcnt", "AcCSM", "AcCSD"}
        For Each name In names
            File.Delete("C:\EldeNix\SmartBizSQL\SmartData\Import\" & name & ".xml")
        Next
        Assert.Equal({"Import Data Succeeded."}, _ui.Raise("bnImport"))
        For Each line In {"Salesperson File Not Found...", "Cash In Out File Not Found...", "Cash Sales File Not Found...", "Cash Sales Detail File Not Found..."}
            Assert.Contains(line, Log())
        Next

        ' SM01's file name "Renamed" is expected to be ignored, since the stored "Sales One"
        ' survives, while the new SM02 row is added.
        WriteImport("AcSM", "AcSM", {Row("Code", "SM01", "Name", "Renamed"), Row("Code", "SM02", "Name", "Sales Two", "Commission", "3")})
        ' The stored CIO01 starts at Amount 1. After the import Sum(Amount) is 5, not 1 + 5 = 6,
        ' so the file's row replaces the stored one rather than adding to it.
        Execute("INSERT INTO AcCshInOut (DocumentNo, Amount) VALUES ('CIO01', 1)")
        WriteImport("AcCshinOut", "AcCshInOut", {Row("DocumentNo", "CIO01", "Amount", "5")})
        WriteImport("AcCshcnt", "AcCshCnt", {Row("DocumentNo", "CNT01", "CountTotal", "150")})
        ' The AcCSM file is built from AcCSMPOSUpload's columns, and its NetAmount of 12 is
        ' checked in AcCSMPOSUpload.
        WriteImport("AcCSM", "AcCSMPOSUpload", {Row("DocumentNo", "IMP01", "NetAmount", "12", "Tax1AcGstTaxCode", "SR")})
        ' The planted OLD detail line must disappear while both ST001 lines arrive, so importing a
        ' document's details replaces its existing detail rows.
        Execute("INSERT INTO AcCSDPOSUpload (DocumentNo, ItemNo, StockID) VALUES ('IMP01', 1, 'OLD')")
        WriteImport("AcCSD", "AcCSDPOSUpload", {Row("DocumentNo", "IMP01", "ItemNo", "1", "StockID", "ST001", "RecNo", "1", "fGSTRate", "6"), Row("DocumentNo", "IMP01", "ItemNo", "2", "StockID", "ST001", "RecNo", "2", "fGSTRate", "6")})

        Assert.Equal({"Import Data Succeeded."}, _ui.Raise("bnImport"))
        Assert.DoesNotContain(Log(), Function(l) l.StartsWith("Error Update"))
        Assert.Equal("Sales One", _db.Scalar("Select Name From AcSM Where Code = 'SM01'"))
        Assert.Equal("Sales Two", _db.Scalar("Select Name From AcSM Where Code = 'SM02'"))
        Assert.Equal(5D, CDec(_db.Scalar("Select Sum(Amount) From AcCshInOut Where DocumentNo = 'CIO01'")))
        Assert.Equal(150D, CDec(_db.Scalar("Select CountTotal From AcCshCnt Where DocumentNo = 'CNT01'")))
        Assert.Equal(12D, CDec(_db.Scalar("Select NetAmount From AcCSMPOSUpload Where DocumentNo = 'IMP01'")))
        Assert.Equal(2, CInt(_db.Scalar("Select Count(*) From AcCSDPOSUpload Where DocumentNo = 'IMP01' And StockID = 'ST001'")))
        Assert.Equal(0, CInt(_db.Scalar("Select Count(*) From AcCSDPOSUpload Where StockID = 'OLD'")))
        Assert.Contains(Log(), Function(l) l.StartsWith("Update Cash Sales Detail Record Completed..."))

        ' A row with an empty number stops its import and leaves the stored row as it was.
        WriteImport("AcCshinOut", "AcCshInOut", {Row("DocumentNo", "CIO01", "Amount", "")})
        WriteImport("AcCshcnt", "AcCshCnt", {Row("DocumentNo", "CNT01", "CountTotal", "")})
        WriteImport("AcCSM", "AcCSMPOSUpload", {Row("DocumentNo", "IMP01", "NetAmount", "", "Tax1AcGstTaxCode", "SR")})
        WriteImport("AcCSD", "AcCSDPOSUpload", {Row("DocumentNo", "IMP01", "ItemNo", "1", "RecNo", ""), Row("DocumentNo", "IMP01", "ItemNo", "2", "RecNo", "2", "Cost", "")})
        ' The import still reports overall success even though each of the four imports logs its
        ' own "Error Update" line.
        Assert.Equal({"Import Data Succeeded."}, _ui.Raise("bnImport"))
        For Each import In {"Cash In Out", "Cash Count", "Cash Sales Master", "Cash Sales Detail"}
            Assert.Contains(Log(), Function(l) l.StartsWith("Error Update " & import & " Data "))
        Next
        Assert.Equal(5D, CDec(_db.Scalar("Select Sum(Amount) From AcCshInOut Where DocumentNo = 'CIO01'")))
        Assert.Equal(150D, CDec(_db.Scalar("Select CountTotal From AcCshCnt Where DocumentNo = 'CNT01'")))
        Assert.Equal(12D, CDec(_db.Scalar("Select NetAmount From AcCSMPOSUpload Where DocumentNo = 'IMP01'")))
        Assert.Equal(2, CInt(_db.Scalar("Select Count(*) From AcCSDPOSUpload Where DocumentNo = 'IMP01' And StockID = 'ST001'")))
    End Sub

    <Fact>
    Public Sub DatabaseLookupListsTheDatabasesAndPutsTheChosenOneInTheBox()
        ' The dialog's grid is reached through its non-public grdLookup property.
        Dim grid = Function(dialog As Form) CType(dialog.GetType().GetProperty("grdLookup", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog), DataGridView)
        Dim listed As New List(Of String)
        SetText("txtDbName", "Other")
        ' Closing the dialog without OK only collects the listed databases, so txtDbName keeps
        ' "Other".
        _ui.Raise("btnLookup", answer:=Sub(dialog)
                                           listed.AddRange(grid(dialog).Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Databases").Value)))
                                           dialog.Close()
                                       End Sub)
        Assert.Equal({"SampleData"}, listed)
        Assert.Equal("Other", Text("txtDbName"))
        ' Clicking the dialog's non-public OK button copies the chosen database into txtDbName.
        _ui.Raise("btnLookup", answer:=Sub(dialog) CType(dialog.GetType().GetProperty("btnOK", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog), Button).PerformClick())
        Assert.Equal("SampleData", Text("txtDbName"))
        SetText("txtDbName", "Other")
        ' Invoking the grid's protected OnDoubleClick has the same effect as OK, which is why the
        ' box is set back to "Other" first.
        _ui.Raise("btnLookup", answer:=Sub(dialog) GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid(dialog), {EventArgs.Empty}))
        Assert.Equal("SampleData", Text("txtDbName"))
    End Sub

    <Fact>
    Public Sub CheckUpdatesAsEvaluationOpensTheUpdaterWhichIsNotHere()
        _ui.Raise("btnCheckUpdates")
        Assert.Equal({"SmartUpdater.exe Not Found"}, _ui.Captions)
    End Sub

    <Fact>
    Public Sub BoostTokenButtonAndTimerStoreANewTokenOrShowTheRefusal()
        ' A successful refresh shows no message, changes the token, and stores the new token in
        ' AcBoostSetting.
        Dim before = Text("txtBoostApiToken")
        Assert.Empty(_ui.Raise("btnBoostRefreshToken"))
        Dim after = Text("txtBoostApiToken")
        Assert.NotEqual(before, after)
        Assert.Equal(after, _db.Scalar("Select BoostAPIToken From AcBoostSetting"))

        ' The refresh timer's tick produces a new token by the same route as the button.
        _ui.Raise("TimerBoostRefreshToken", "OnTick")
        Assert.NotEqual(after, Text("txtBoostApiToken"))
        after = Text("txtBoostApiToken")
        Assert.Equal(after, _db.Scalar("Select BoostAPIToken From AcBoostSetting"))

        ' With a wrong key, the refusal message is shown and the last good token stays in the box.
        ' The Finally block restores BOOST_KEY, which the start-up test expects to find in the
        ' gateway log.
        Execute("Update AcBoostSetting Set BoostApiKey = 'WRONG'")
        Try
            Assert.Equal({"Unable to get Boost Access Token, invalid Boost Api Key or Secret Key. If problem still present, contact administration or vendor."}, _ui.Raise("btnBoostRefreshToken"))
            Assert.Equal(after, Text("txtBoostApiToken"))
        Finally
            Execute("Update AcBoostSetting Set BoostApiKey = 'BOOST_KEY'")
        End Try
    End Sub

End Class
