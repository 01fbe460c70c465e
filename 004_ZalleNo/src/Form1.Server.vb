' Runs a tray-resident database server window: at load it starts the remote server channel on the
' saved port, fills the settings boxes from the application settings, and checks the SQL Server
' connection before anything else uses it. TestConnection paints lblConnDb green or red, and
' btnPOST_Click reads that colour to decide whether to post. Edits to the server, database, user
' and password boxes rebuild both connection-string forms through GenConnString. Posting runs a
' stored procedure on a timer or on demand. Other buttons export POS tables to XML files, run the
' import routines and clone the program into one folder per port.
Option Strict Off
Imports System.IO
Imports System.Xml
Imports System.Data.SqlClient


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters here. Setting the server, database, user and password boxes fires their
    ''' TextChanged handler, which regenerates txtConnStr, so the saved connection string is
    ''' assigned afterwards to win. txtInterval is set before chkAutoStart so that, when AutoPost is
    ''' true, the CheckedChanged handler starts the timer with the saved interval. Each sLast* field
    ''' keeps the value as loaded. Any exception anywhere in the load is only shown in a message
    ''' box, and the rest of the load is skipped.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            SmartLicenseInfo.Instance().InitLicenseInfo()

            lblTitle.Text = "Smart Touch n POS - Server" & vbCrLf & "Version - 2019.1 Build 0005"

            nfiServer.Visible = True

            ' The channel is switched off before both ports are changed and switched back on
            ' afterwards, so it listens on the configured port.
            Me.serverChannel.Active = False
            Me.serverChannel.Port = CInt(My.Settings.Port)
            Me.serverChannel.HttpServer.Port = CInt(My.Settings.Port)
            Me.serverChannel.Active = True

            RemObjects.DataAbstract.Server.Configuration.Load()
            Me.connectionManager.Load()

            sTitle = lblTitle.Text

            txtServerName.Text = My.Settings.ServerName
            sLastServerName = txtServerName.Text
            txtDbName.Text = My.Settings.DbName
            sLastDatabase = txtDbName.Text
            txtPort.Text = My.Settings.Port
            sLastPort = txtPort.Text
            nfiServer.Text = "Smart Touch n POS - Server Port : " & txtPort.Text
            txtUserName.Text = My.Settings.Username
            sLastUserName = txtUserName.Text
            txtPassword.Text = My.Settings.Password
            sLastPassword = txtPassword.Text
            txtConnStr.Text = My.Settings.ConnString
            sLastConnStr = txtConnStr.Text
            txtInterval.Value = CDec(My.Settings.PostInterval)
            sLastInterval = txtInterval.Value.ToString
            chkAutoStart.Checked = My.Settings.AutoPost
            sWindowsTrusted = My.Settings.sWinTrusted.ToString

            ' Windows-trusted mode is stored as text, and only the exact value "WindowsTrustedY"
            ' ticks the box.
            If My.Settings.sWinTrusted.ToString = "WindowsTrustedY" Then
                chkWinTrusted.Checked = True
            End If

            chkiCenterAsBackend.Checked = My.Settings.iCenterBackend

            SaveServerXML("ZalleNo.exe.config")

            TestConnection()

            ToolTipText()
            ' The e-wallet settings are read before the authentication call that uses the key and
            ' secret fields.
            GetEwalletSetting()
            BoostAuthentication(boostApiKey, BoostApiSecret)

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a SQL string literal by doubling each single quote and wrapping the result in quotes.
    ''' For example, it's becomes 'it''s', so the value can be concatenated into a query as one
    ''' literal.
    ''' </summary>
    Public Function stQuotedStr(ByVal sStr As String) As String
        stQuotedStr = "'" & Replace(sStr, "'", "''") & "'"
    End Function


    Private Sub ShowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowToolStripMenuItem.Click
        Visible = True
    End Sub

    Private Sub TerminateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TerminateToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The server stops listening and the tray icon goes away with the form.
        serverChannel.Active = False
        nfiServer.Visible = False
    End Sub

    Private Sub nfiServer_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles nfiServer.DoubleClick
        Visible = True
    End Sub

    ''' <summary>
    ''' The form hides as soon as it is first shown, so the program starts in the tray; the menu
    ''' item and the tray-icon double-click bring it back.
    ''' </summary>
    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Visible = False
    End Sub

    ''' <summary>
    ''' Only the auto-post flag and interval are saved here; the connection settings are written by
    ''' SaveServerXML when a test succeeds. The window is hidden, not closed, so the server keeps
    ''' running.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If chkAutoStart.Checked = True Then
            My.Settings.AutoPost = True
        Else
            My.Settings.AutoPost = False
        End If

        My.Settings.PostInterval = CDbl(txtInterval.Value)
        My.Settings.Save()

        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Builds two forms of the same connection. sRemConnStr uses Server/Database/UserId keys and is
    ''' spliced into the connections file by GetRemConnStr. txtConnStr uses Data Source/Initial
    ''' Catalog keys and is what every SqlConnection and SqlDataAdapter in this form opens.
    ''' </summary>
    Private Sub GenConnString()
        sRemConnStr = "Server=" & txtServerName.Text & ";Database=" & txtDbName.Text & ";UserId=" & txtUserName.Text & _
            ";Password=" & txtPassword.Text & ";"
        txtConnStr.Text = "Data Source=" & txtServerName.Text & ";Initial Catalog=" & txtDbName.Text & ";Persist Security Info=True;" & _
            "User ID=" & txtUserName.Text & ";Password=" & txtPassword.Text
    End Sub

    Private Sub txtServerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDbName.TextChanged, txtServerName.TextChanged, txtPassword.TextChanged, txtUserName.TextChanged
        GenConnString()
    End Sub

    ''' <summary>
    ''' After a successful test, the config is saved and the application restarts, so Form1_Load
    ''' runs again and reloads everything from the saved settings.
    ''' </summary>
    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        If TestConnection() = True Then
            SaveServerXML("ZalleNo.exe.config")
            MsgBox("Test Connection Succeeded.", MsgBoxStyle.Information)

            Application.Restart()
        Else
            MsgBox("Test Connection Failed", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' A freshly created connection is never open, so the open attempt always runs. A successful
    ''' open writes the connections file and runs AddOnNewField before the version check. lblConnDb
    ''' turns green on open and back to red if the version check fails or throws, and plConnection
    ''' is shown on every failure. True is returned only when the open and the version check both
    ''' succeed. The Finally block closes and disposes the connection on every path, including the
    ''' early returns.
    ''' </summary>
    Private Function TestConnection() As Boolean
        Dim instance As SqlConnection = New SqlConnection(txtConnStr.Text)

        If instance.State <> ConnectionState.Open Then
            Try
                instance.Open()
                lblConnDb.Text = txtDbName.Text
                lblConnDb.ForeColor = Color.Green

                SaveServerSetting("ZalleNo.daConnections")

                Call AddOnNewField()

                Try
                    Dim sVersion As String = String.Empty

                    ' The sVersion variable passed here is what the message below shows as the
                    ' version to update to.
                    If Not SmartUpdaterInfo.Instance().IsVersionCompatible(sVersion) Then
                        instance.Close()
                        lblConnDb.Text = txtDbName.Text & "- Error " & vbCrLf & "Version Not Compatible." & vbCrLf & _
                                        "Please update to version " & sVersion
                        lblConnDb.ForeColor = Color.Red
                        plConnection.Visible = True
                        Return False
                    Else
                        Return True
                    End If

                Catch ex As Exception
                    lblConnDb.Text = txtDbName.Text & "- Version Not Compatible"
                    lblConnDb.ForeColor = Color.Red
                    plConnection.Visible = True
                    Return False
                End Try

            Catch ex As Exception
                lblConnDb.Text = txtDbName.Text & "- Error"
                lblConnDb.ForeColor = Color.Red
                plConnection.Visible = True
                Return False
            Finally
                If (instance.State = ConnectionState.Open) Then
                    instance.Close()
                End If
                instance.Dispose()
            End Try
        End If
    End Function

    Private Sub btnShowConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowConnection.Click
        plConnection.Visible = True
    End Sub

    ''' <summary>
    ''' Rewrites the connections file by splicing sRemConnStr into it. Characters are copied one by
    ''' one while '?' characters are counted. After every third '?', copying stops until the next
    ''' '&lt;', and sRemConnStr followed by that '&lt;' is written in place of the skipped text. The
    ''' counter then restarts, so every third '?' triggers another replacement. The whole result is
    ''' saved back over the same file.
    ''' </summary>
    Private Sub GetRemConnStr()
        Dim sValue As String = StdFunc.GetFileContents("ZalleNo.daConnections")

        Dim bRemove As Boolean = False
        Dim bEntRem As Boolean = False
        Dim j As Integer = 0
        Dim sResult As String = String.Empty

        For i As Integer = 0 To sValue.Length - 1
            If bRemove Then
                If (sValue.Chars(i) = "<") Then
                    bEntRem = True
                    bRemove = False
                End If
            End If

            If Not bRemove Then
                If bEntRem Then
                    sResult = sResult & sRemConnStr & "<"
                    bEntRem = False
                Else
                    sResult = sResult & sValue.Chars(i)
                End If
            End If

            If sValue.Chars(i) = "?" Then
                j += 1
            End If

            If j = 3 Then
                j = 0
                bRemove = True
            End If
        Next

        Call StdFunc.SaveTextToFile(sResult, "ZalleNo.daConnections", "")

    End Sub

    ''' <summary>
    ''' The interval box is in minutes and is converted to milliseconds. For example, 5 gives 5 × 60
    ''' × 1000 = 300000. A later change to the interval box has no effect on the timer until this
    ''' box is toggled again.
    ''' </summary>
    Private Sub chkAutoStart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoStart.CheckedChanged
        If chkAutoStart.Checked = True Then
            TimerAuto.Enabled = True
            TimerAuto.Interval = CInt((txtInterval.Value * 60) * 1000)

            lblNextRun.Text = "Next Run : " & Now.AddSeconds(CDbl(txtInterval.Value * 60)).ToLongTimeString
        Else
            TimerAuto.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The next-run label is advanced first, then the post runs through the button handler, which
    ''' ignores its arguments.
    ''' </summary>
    Private Sub TimerAuto_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAuto.Tick
        lblNextRun.Text = "Next Run : " & Now.AddSeconds(CDbl(txtInterval.Value * 60)).ToLongTimeString
        btnPOST_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' A red lblConnDb means the last connection test failed. In that case the test is retried
    ''' instead of posting, and the post waits for the next tick or click.
    ''' </summary>
    Private Sub btnPOST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPOST.Click
        If lblConnDb.ForeColor <> Color.Red Then
            lstLog.Items.Add("Posting on Time : " & Now.ToString)

            ExecSQL("Exec pfPostPosUpload")
        Else
            TestConnection()
        End If
    End Sub

    ''' <summary>
    ''' The command timeout is 1000 seconds to allow for long postings. Only SqlException is caught
    ''' and logged with the time; other exceptions leave this method before the close line runs.
    ''' </summary>
    Private Sub ExecSQL(ByVal sql As String)
        Dim connection As SqlConnection = Nothing
        connection = New SqlConnection(txtConnStr.Text)
        Dim command As SqlCommand = New SqlCommand(sql, connection)
        command.CommandTimeout = 1000

        Try
            If (connection.State <> ConnectionState.Open) Then
                connection.Open()
            End If

            command.ExecuteNonQuery()

        Catch ex As SqlException
            lstLog.Items.Add(ex.Message & " " & Now.ToString)
        End Try

        connection.Close()
    End Sub

    ''' <summary>
    ''' The adapter opens and closes its own connection from txtConnStr during Fill, so the caller
    ''' gets a filled, detached table.
    ''' </summary>
    Public Function OpenSql(ByVal sql As String) As DataTable
        Dim d1 As SqlDataAdapter
        Dim dn As DataTable

        d1 = New SqlDataAdapter(sql, txtConnStr.Text)
        dn = New DataTable

        d1.Fill(dn)
        d1.Dispose()

        Return dn
    End Function

    ''' <summary>
    ''' Writes Setting.xml in the working directory with a single Port element, whose value is fixed
    ''' at 8099 regardless of the port box.
    ''' </summary>
    Private Sub WriteSetToXML()

        Try
            Dim tw As XmlTextWriter = New XmlTextWriter("Setting.xml", Nothing)
            'insert data
            tw.WriteStartDocument()
            tw.WriteElementString("Port", "8099")
            tw.WriteEndDocument()
            tw.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        WriteSetToXML()
    End Sub

    ''' <summary>
    ''' Shared by txtPort and edtFromPort: focus stays in the box until its text passes the
    ''' digits-only check.
    ''' </summary>
    Private Sub txtPort_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPort.Validating, edtFromPort.Validating
        Dim txtBox As TextBox = CType(sender, TextBox)
        e.Cancel = Not StdFunc.IsAllDigits(txtBox.Text)
    End Sub

    ''' <summary>
    ''' For each port in the range, a folder named after the port is created. The program, its
    ''' config, its connections file and its libraries are copied in, the copied config is rewritten
    ''' for that port, and a startup shortcut is added so that copy launches at logon. A folder that
    ''' already exists, or any failure during copying, marks the run as partly failed, and the loop
    ''' moves on to the next port.
    ''' </summary>
    Private Sub btnCreateSocket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateSocket.Click
        Dim bIsCreated As Boolean = True
        Dim iPort As Integer
        Dim iFromPort As Integer
        Dim iToPort As Integer

        If StdFunc.IsAllDigits(edtFromPort.Text) And StdFunc.IsAllDigits(edtToPort.Text) Then
            If edtFromPort.Text = "" And edtToPort.Text = "" Then
                MessageBox.Show("Please Set Port Range", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If

            ' Requiring equal lengths makes the string comparison below equivalent to a numeric
            ' one. For example, "8100" > "8105" is False, as it is for the numbers, whereas
            ' unequal lengths such as "900" and "8100" would compare wrongly.
            If Len(edtFromPort.Text) <> Len(edtToPort.Text) Then
                MessageBox.Show("Problem In Port Range From " & edtFromPort.Text & " To " & edtToPort.Text, "Validation", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If

            If edtFromPort.Text > edtToPort.Text Then
                MessageBox.Show("Port Range From " & edtFromPort.Text & " To " & edtToPort.Text & " Is Invalid.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If

            iPort = CInt(edtFromPort.Text)
            iFromPort = CInt(edtFromPort.Text)
            iToPort = CInt(edtToPort.Text)

            For i As Integer = iFromPort To iToPort
                Dim sFolderPath As String = "C:\EldeNix\TouchNPOS\ZalleNo\" + i.ToString

                If Not Directory.Exists(sFolderPath) Then
                    Try
                        Directory.CreateDirectory(sFolderPath)
                        FileCopy("C:\EldeNix\TouchNPOS\ZalleNo.exe", sFolderPath & "\ZalleNo.exe")
                        FileCopy("C:\EldeNix\TouchNPOS\ZalleNo.exe.config", sFolderPath & "\ZalleNo.exe.config")
                        FileCopy("C:\EldeNix\TouchNPOS\ZalleNo.daConnections", sFolderPath & "\ZalleNo.daConnections")
                        FileCopy("C:\EldeNix\TouchNPOS\Interop.IWshRuntimeLibrary.DLL", sFolderPath & "\Interop.IWshRuntimeLibrary.DLL")
                        FileCopy("C:\EldeNix\TouchNPOS\RemObjects.DataAbstract.dll", sFolderPath & "\RemObjects.DataAbstract.dll")
                        FileCopy("C:\EldeNix\TouchNPOS\RemObjects.DataAbstract.Server.dll", sFolderPath & "\RemObjects.DataAbstract.Server.dll")
                        FileCopy("C:\EldeNix\TouchNPOS\RemObjects.InternetPack.dll", sFolderPath & "\RemObjects.InternetPack.dll")
                        FileCopy("C:\EldeNix\TouchNPOS\RemObjects.SDK.dll", sFolderPath & "\RemObjects.SDK.dll")
                        FileCopy("C:\EldeNix\TouchNPOS\RemObjects.SDK.Server.dll", sFolderPath & "\RemObjects.SDK.Server.dll")
                        FileCopy("C:\EldeNix\TouchNPOS\RemObjects.SDK.ZLib.dll", sFolderPath & "\RemObjects.SDK.ZLib.dll")
                        FileCopy("C:\EldeNix\TouchNPOS\Interop.ROCKEY4.dll", sFolderPath & "\Interop.ROCKEY4.dll")
                        FileCopy("C:\EldeNix\TouchNPOS\Ry4Com.dll", sFolderPath & "\Ry4Com.dll")
                        FileCopy("C:\EldeNix\TouchNPOS\Ekag20.exe", sFolderPath & "\Ekag20.exe")
                        FileCopy("C:\EldeNix\TouchNPOS\Ekag20nt.exe", sFolderPath & "\Ekag20nt.exe")
                        FileCopy("C:\EldeNix\TouchNPOS\Ekc3220.dll", sFolderPath & "\Ekc3220.dll")
                        FileCopy("C:\EldeNix\TouchNPOS\Ekc6420.dll", sFolderPath & "\Ekc6420.dll")
                        FileCopy("C:\EldeNix\TouchNPOS\SLR.dll", sFolderPath & "\SLR.dll")
                        FileCopy("C:\EldeNix\TouchNPOS\SLRConnectionLib.dll", sFolderPath & "\SLRConnectionLib.dll")

                        ' SaveNewSocketServerXML runs first; SaveExeConfig then replaces each
                        ' <value>8099</value> in the copied config with this folder's port.
                        SaveNewSocketServerXML(sFolderPath & "\ZalleNo.exe.config", i.ToString)

                        SaveExeConfig(sFolderPath & "\ZalleNo.exe.config", "8099", i.ToString)

                        Call StdFunc.CreateShortCut("ZalleNo " + i.ToString, Environment.GetFolderPath(Environment.SpecialFolder.Startup), sFolderPath & "\ZalleNo.exe", sFolderPath, "ZalleNo.exe", 0)

                        lstLog.Items.Add("Socket " & i.ToString & " Created")

                        iPort = iPort + 1
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        lstLog.Items.Add("Failed To Create Socket " & i.ToString)
                        bIsCreated = False
                    End Try
                Else
                    lstLog.Items.Add("Folder - " & sFolderPath & " Already Exist. Please Check.")
                    bIsCreated = False
                End If
            Next

            If bIsCreated Then
                MessageBox.Show("Port Range From " & edtFromPort.Text & " To " & edtToPort.Text & " Created Successfully", "Create Socket", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("Some Socket Is Not Created Successfully", "Create Socket", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        End If
    End Sub

    ''' <summary>
    ''' The rich text box serves as a text buffer. The file is read line by line, each line is
    ''' appended with CRLF, every exact &lt;value&gt;old&lt;/value&gt; occurrence is swapped for the
    ''' new port, and the whole text, with one more CRLF, overwrites the file. Errors in either the
    ''' read or the write are shown in a message box and not rethrown.
    ''' </summary>
    Private Sub SaveExeConfig(ByVal FullPath As String, ByVal sOldPort As String, ByVal sNewPort As String)
        rtbConn.Text = ""

        Try
            Dim objStreamReader As New StreamReader(FullPath)

            Dim sLine As String

            Do While objStreamReader.EndOfStream = False
                sLine = objStreamReader.ReadLine.ToString
                rtbConn.AppendText(sLine & vbCrLf)
            Loop

            objStreamReader.Close()

            Dim sText As String = rtbConn.Text
            Dim sResult As String = sText.Replace("<value>" & sOldPort & "</value>", "<value>" & sNewPort & "</value>")

            rtbConn.Clear()
            rtbConn.Text = sResult & vbCrLf

            Try
                Dim objStreamWriter As New StreamWriter(FullPath)

                objStreamWriter.Write(rtbConn.Text)
                objStreamWriter.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing is written when the query returns no rows. Otherwise, the column names are joined
    ''' with "|" into the Col file (for example, columns Code and Name give "Code|Name"), and the
    ''' rows are written through DataTable.WriteXml into the file named after the table.
    ''' </summary>
    Private Sub ExportTable(ByVal sqlStr As String, ByVal sTableName As String)
        Dim d1 As SqlDataAdapter = New SqlDataAdapter(sqlStr, txtConnStr.Text)
        Dim dt As DataTable = New DataTable
        dt.TableName = sTableName

        d1.Fill(dt)
        d1.Dispose()

        If (dt.Rows.Count > 0) Then
            Dim result As String = dt.Columns.Item(0).ToString
            For i As Integer = 1 To (dt.Columns.Count - 1)
                result = result & "|" & dt.Columns.Item(i).ToString
            Next

            Dim writer1 As StreamWriter = Nothing
            Dim writer2 As StreamWriter = Nothing
            ' If the second file cannot be opened, the first is closed and the error is rethrown,
            ' so the caller's catch reports the failed export.
            Try
                writer1 = New StreamWriter("C:\EldeNix\SmartBizSQL\SmartData\Export\" & sTableName & ".xml")
                writer2 = New StreamWriter("C:\EldeNix\SmartBizSQL\SmartData\Export\" & sTableName & "Col.xml")
            Catch ex As Exception
                If writer1 IsNot Nothing Then writer1.Close()
                MsgBox(ex.Message)
                Throw
            End Try

            Try
                writer2.Write(result)

                dt.WriteXml(writer1)
            Finally
                writer1.Close()

                writer2.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The export stops before writing anything if CheckValidCounter fails. Tables are exported in
    ''' sequence, so an error leaves the earlier files written and skips the rest, reporting only a
    ''' generic failure.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Dim folderInf As New DirectoryInfo("C:\EldeNix\SmartBizSQL\SmartData\Export")

        If Not folderInf.Exists Then
            folderInf.Create()
        End If

        If Not CheckValidCounter() Then
            Exit Sub
        End If

        Try
            ' Stock rows are limited to active items of the counter typed in txtCounter, quoted
            ' through stQuotedStr. Nullable prices, costs and dates are replaced with 0 or a fixed
            ' placeholder date so each exported row holds a value.
            ExportTable("Select StockID,Uom,IsBaseUom,BarCode,IsNull(POSPrice,0) As POSPrice,Description,Description1,Category,IsNull(Cost,0) As Cost,Price1,Price2,Price3,Price4,Price5,BalanceQty,Notes,Grp,Brand,Colour,Sizes,MinimumPrice,POSPoints,POSRedeemPoints,ISBN,Pwp,IsNull(PwpDate,'1899-01-01 00:00:00.000') As PwpDate,POSPwpAmount,POSPwpPrice,MixID,DiscQty,Discount,POSIsFreeOne,IsNull(PromoPrice,0) As PromoPrice,IsNull(PromoStaTime,'1899-01-01 00:00:00.000') As PromoStaTime,IsNull(PromoEndTime,'1899-01-01 00:00:00.000') As PromoEndTime,IsNull(StkStaDate,'1899-01-01 00:00:00.000') As StkStaDate,IsNull(PwpEndDate,'1899-01-01 00:00:00.000') As PwpEndDate,IsNull(FreeStaDate,'1899-01-01 00:00:00.000') As FreeStaDate,IsNull(FreeEndDate,'1899-01-01 00:00:00.000') As FreeEndDate,ChPriceExc,Counter,IsNull(EditDate,'1899-01-01 00:00:00.000') As EditDate,IsNull(MixStaDate,'1899-01-01 00:00:00.000') As MixStaDate,IsNull(MixEndDate,'1899-01-01 00:00:00.000') As MixEndDate,IsNull(MixDiscount,0) As MixDiscount,IsNull(Tax,0) As Tax, ArticleNo, Active, AcGstTaxCodeSupply, IsOpenNotes, IsNull(sIsGSTCom,'N')as sIsGSTCom, IsNull(sIsGSTItem, 'N') as sIsGSTItem from vwPOSStockAll Where Counter = " & stQuotedStr(txtCounter.Text) & " and Active = 'Y'", "AcStkAll")
            ExportTable("Select * from AcGroup", "AcGroup")
            ExportTable("Select * from AcCat", "AcCat")
            ExportTable("SELECT Code, Name, Address1, Address2, Address3, Address4, Area, Tel1, Tel2, Fax, Email, Password, Race, IsNull(DOB, 0) as DOB, Occupation, MaritalStatus, IncomeCode, CreateBy, CreateDate, EditBy, EditDate, SalesPerson, Gender, Name1, HandPhone, Contact1, Contact2, AllowExceed, IsMember, ICNo, MemberNo, IsNull(PointMethod, 0) as PointMethod, IsNull(PriceCode, 0) as PriceCode, IsNull(CustomerDiscount1, 0) as CustomerDiscount1, IsNull(CustomerDiscount2, 0) as CustomerDiscount2, IsNull(CustomerDiscount3, 0) as CustomerDiscount3, IsNull(CustomerDiscount4, 0) as CustomerDiscount4, CardGroup, CustomerTermID, IsNull(JoinDate, 0) as JoinDate, IsNull(ExpireDate, 0) as ExpireDate, IsNull(MarriageDate, 0) as MarriageDate, Active, IsNull(PointBal1, 0) as PointBal1, IsNull(PointBal2, 0) as PointBal2, Notes, Type FROM AcCard Where Type <> 'S' and Active = 'Y'", "AcCard")
            ExportTable("Select Code, Name,CreateDate,CreateBy,EditDate,EditBy,FNBPassword,Active,IsSupervisor from AcPersonal", "AcPersonal")
            ExportTable("Select * from AcSM", "AcSM")
            ExportTable("Select Card1,Card2,Card3,Card4,Card5,AllowPoint, Points,PointAmount,PwpGrp1,PwpGrp2,PwpGrp3, IsNull((Select Description from AcAcc Where Code = AcDefacc.Card1),'') as Card1Desc, IsNull((Select Description from AcAcc Where Code = AcDefacc.Card2),'') as Card2Desc, IsNull((Select Description from AcAcc Where Code = AcDefacc.Card3),'') as Card3Desc, IsNull((Select Description from AcAcc Where Code = AcDefacc.Card4),'') as Card4Desc, IsNull((Select Description from AcAcc Where Code = AcDefacc.Card5),'') as Card5Desc, fGSTRate,sGSTTax,fNonGSTRate,sNonGSTTax,DefaultDepartment,Cash,Currency,GstSalesTaxCode,GstNonTaxCode, GSTEffectiveDate,sIsGST from AcDefAcc", "AcDefAcc")
            ExportTable("Select * from AcPosMenu", "AcPosMenu")
            ExportTable("Select * from AcPosCatMenu", "AcPosCatMenu")
            ExportTable("Select * from AcPosItemMenu", "AcPosItemMenu")
            ExportTable("Select * from AcPosModifierGroup", "AcPosModifierGroup")
            ExportTable("Select * from AcPosModifier", "AcPosModifier")

            MsgBox("Export Data Succeeded.", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("Error Export Data.", MsgBoxStyle.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Switches to the second tab, then runs the import routines in sequence; the first one that
    ''' throws stops those after it, and only a generic error is shown.
    ''' </summary>
    Private Sub bnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnImport.Click
        Dim folderInf As New DirectoryInfo("C:\EldeNix\SmartBizSQL\SmartData\Import")

        If Not folderInf.Exists Then
            folderInf.Create()
        End If

        Try
            TabControl1.SelectTab(1)
            ImportMiscData()
            ImportCashInOutData()
            ImportCashCountData()
            ImportCashSalesMData()
            ImportCashSalesDData()

            MsgBox("Import Data Succeeded.", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("Error Import Data.", MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub SmartiCenterExport()
    End Sub


End Class
