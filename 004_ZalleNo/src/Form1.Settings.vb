' Holds the settings form's background work: it imports cash sales detail rows from an XML export
' into the database, rewrites the settings files, checks the counter code and adds missing
' columns. The import reads column names from one file, loads the rows from another into a
' string-typed DataTable, then replaces each row in the database through a table adapter. Settings
' are saved by text substitution. SaveServerXML swaps each value held in the sLast… fields for the
' current textbox value, writes the file and then calls SaveServerSetting for the connections
' file. This only works while those fields hold exactly the text now in the file. The connection
' string in txtConnStr is shared by the import and the counter check.
Imports ZalleNo.ServerDB
Imports System.Data.DataTable
Imports System.Data.SqlClient
Imports System.IO
Imports System.Data.DataSet
Imports RemObjects
Imports ZalleNo.ZalleNo
Imports Microsoft.VisualBasic



Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Script to import data to POS DB
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ImportCashSalesDData()
        ' The readers are declared outside the Try block so the Finally block can close them on
        ' every path, including a failure inside ReadXml.
        Dim x As StreamReader = Nothing
        Dim xCols As StreamReader = Nothing
        Try
            Dim sFieldName As String = ""
            Dim dt As New DataTable
            Dim s() As String
            Dim DbRecordCount As Integer = 0


            '--------------------------------------------------------------
            Dim RecordCount As Integer
            Dim sXMLImportPath As String = ""

            Dim sReadXMLCols As String = ""
            Dim sXMLCols As String = ""
            Dim NoOfRows As Integer = 0
            Dim Rows As DataRow

            DbRecordCount = 0
            sFieldName = ""



            Dim bFileExist As Boolean
            bFileExist = False
            ' Both files are needed. The column file supplies the table's structure and the data
            ' file supplies the rows, so if either is missing the method logs the fact and returns
            ' before anything is opened.
            If StdFunc.IsFileExist("C:\EldeNix\SmartBizSQL\SmartData\Import\AcCSD.xml") = True And StdFunc.IsFileExist("C:\EldeNix\SmartBizSQL\SmartData\Import\AcCSDCol.xml") = True Then bFileExist = True
            If bFileExist = False Then
                lstLog.Items.Add("Cash Sales Detail File Not Found...")
                Exit Sub
            End If
            DbRecordCount = 0
            sFieldName = ""
            x = New StreamReader("C:\EldeNix\SmartBizSQL\SmartData\Import\AcCSD.xml")
            xCols = New StreamReader("C:\EldeNix\SmartBizSQL\SmartData\Import\AcCSDCol.xml")
            sXMLCols = ""
            ' Only the first line of the column file is used. It holds names separated by "|", so
            ' "DocumentNo|ItemNo|StockID" becomes three columns. Columns added by name alone are
            ' of type String, which is why the values are converted later with CInt, CDec and
            ' CDate.
            sXMLCols = xCols.ReadLine.ToString
            dt.Dispose()
            ' ReadXml loads only elements whose name matches the table name, so this name must
            ' match the row element used in the data file.
            dt.TableName = "AcCSD"
            ' The grid is bound before loading, so the rows read by ReadXml appear in it.
            DataGridView1.DataSource = dt


            Dim sColsArr() As String = sXMLCols.Split("|"c)
            For i As Integer = 0 To sColsArr.GetUpperBound(0)
                dt.Columns.Add(sColsArr(i))
            Next

            ' The readers are closed here as soon as the load ends. The Finally block closes them
            ' again, which a StreamReader tolerates.
            dt.ReadXml(x)
            x.Close()
            xCols.Close()
            lstLog.Items.Add("Importing Cash Sales Detail Record..." & Now.ToLongTimeString)
            Me.Refresh()

            '--------------------------------------------------------------

            RecordCount = dt.Rows.Count

            lstLog.Items.Add("Total Cash Sales Detail Record to be update :" & RecordCount.ToString)
            lstLog.Items.Add("Updating Cash Sales Detail Record..." & Now.ToLongTimeString)
            Me.Refresh()
            ' The adapter is pointed at the textbox connection string on every run, so the import
            ' targets whatever database the form currently shows.
            Me.AcCSDPOSUploadTableAdapter.Connection.ConnectionString = txtConnStr.Text

            If RecordCount > 0 Then

                ' Each row is replaced in its own transaction. A failure on one row stops the
                ' import and leaves the earlier rows applied. Conversion errors, such as CDate or
                ' CDec on an empty field, also end the loop this way.
                Me.AcCSDPOSUploadTableAdapter.Connection.Open()
                ' DbRecordCount counts every row visited, including skipped rows. It is not
                ' reported here.
                For Each Rows In dt.Rows
                    DbRecordCount = DbRecordCount + 1
                    ' Rows whose RecNo is not numeric are skipped, and the stored row stays.
                    If IsNumeric(Rows.Item("RecNo")) = True Then
                        ' Assigning the transaction to the adapter makes its delete and insert
                        ' commands run inside it. Commit happens only after both succeed.
                        Dim transaction As SqlTransaction = Me.AcCSDPOSUploadTableAdapter.Connection.BeginTransaction()
                        Me.AcCSDPOSUploadTableAdapter.Transaction = transaction
                        ' The existing row with this DocumentNo and ItemNo is deleted first, so
                        ' importing the same file again replaces rows instead of duplicating them.
                        Me.AcCSDPOSUploadTableAdapter.DeleteRecord(Rows.Item("DocumentNo").ToString, CInt(Rows.Item("ItemNo")))


                        ' The arguments are positional and must follow the order of the adapter's
                        ' Insert parameters. The fourth is a fixed zero, not a field of the row.
                        ' "Recno" still finds the RecNo column because DataRow name lookup ignores
                        ' case when only one column matches.
                        Me.AcCSDPOSUploadTableAdapter.Insert(Rows.Item("DocumentNo").ToString, CInt(Rows.Item("ItemNo")), Rows.Item("StockID").ToString, CDec(0), CDec(Rows.Item("Cost")), CDec(Rows.Item("Price")), CDec(Rows.Item("Discount")), Rows.Item("Notes").ToString, Rows.Item("CreateBy").ToString, CDate(Rows.Item("CreateDate")), Rows.Item("EditBy").ToString, CDate(Rows.Item("EditDate")), Rows.Item("BarCode").ToString, Rows.Item("UOM").ToString, CDec(Rows.Item("UomQty")), CDec(Rows.Item("StkPoint1")), CDec(Rows.Item("StkPoint2")), CDec(Rows.Item("StkPoint3")), Rows.Item("StkPointMethod").ToString, Rows.Item("IsWeight").ToString, Rows.Item("IsPwp").ToString, Rows.Item("MixID").ToString, Rows.Item("IsSent").ToString, Rows.Item("IsStkQty").ToString, Rows.Item("IsFreeOne").ToString, Rows.Item("FOC").ToString, Rows.Item("MinPriceLogin").ToString, CInt(Rows.Item("Recno")), CDec(Rows.Item("ItemAmount")), CDec(Rows.Item("ItemTotal")), Rows.Item("NegativeQtyLogin").ToString, CDec(Rows.Item("DiscPercent")), Rows.Item("DiscountLogin").ToString, CDec(Rows.Item("StkPoint4")), CDec(Rows.Item("StkPoints")), CDec(Rows.Item("StkPointAmt")), Rows.Item("IsWeightItem").ToString, CDec(Rows.Item("MinimumPrice")), CDec(Rows.Item("PromoPrice")), CDec(Rows.Item("StkDiscQty")), CDec(Rows.Item("StkDiscount")), CDec(Rows.Item("PwpPrice")), CDec(Rows.Item("PwpAmount")), CDec(Rows.Item("DiscountPromo")), CDec(Rows.Item("DiscountQtyDisc")), CDec(Rows.Item("DiscountMixMatch")), CDec(Rows.Item("DiscountPWP")), CInt(Rows.Item("MixNoOfItem")), CDec(Rows.Item("MixDiscount")), CDec(Rows.Item("DiscountUser")), CInt(Rows.Item("FreeOneQty")), CDec(Rows.Item("StkGroupPoints")), CDec(Rows.Item("StkGroupPointAmount")), CDec(Rows.Item("TaxPerc")), Rows.Item("SMCode").ToString, CDec(Rows.Item("fGSTAmt")), CDec(Rows.Item("fGSTRate")), Rows.Item("sIsGSTCom").ToString, CDec(Rows.Item("GSTPrice")), Rows.Item("sIsGST").ToString, CDec(Rows.Item("PriceWGST")), CDec(Rows.Item("PriceWOGST")), CDec(Rows.Item("DiscWGST")), CDec(Rows.Item("DiscWOGST")), CDec(Rows.Item("ItemTotalWGST")), CDec(Rows.Item("GSTComAmt")), Rows.Item("GSTAccD").ToString, Rows.Item("GSTDeptD").ToString, Rows.Item("IsGSTTaxExc").ToString, Rows.Item("AcGSTTaxCode").ToString, CDec(Rows.Item("PriceInput")), Rows.Item("IsTradeIn").ToString)
                        transaction.Commit()

                    End If

                Next
                ' This is logged only when the loop ends without an exception.
                lstLog.Items.Add("Update Cash Sales Detail Record Completed..." & Now.ToLongTimeString)
                Me.Refresh()

            End If

        Catch ex As Exception
            ' The error goes only to the log. Nothing tells the caller that the import stopped.
            lstLog.Items.Add("Error Update Cash Sales Detail Data " & ex.Message)
        Finally
            ' This also runs on the early exit for missing files. Closing a SqlConnection that was
            ' never opened does nothing.
            Me.AcCSDPOSUploadTableAdapter.Connection.Close()
            If x IsNot Nothing Then x.Close()
            If xCols IsNot Nothing Then xCols.Close()
        End Try
    End Sub

    Private Sub btnBoostRefreshToken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBoostRefreshToken.Click
        ' The check uses the key and secret already in memory, before GetEwalletSetting reloads
        ' them. Or evaluates both sides.
        If BoostApiSecret = "" Or boostApiKey = "" Then
            MsgBox("Please set Boost Api Key and Api Secret in SmartSQL. Process Abort.")

        Else

            GetEwalletSetting()
            BoostAuthentication(boostApiKey, BoostApiSecret)
        End If
    End Sub

    Private Sub btnLookupImportDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLookupImportDir.Click
        ' The dialog opens at the folder already typed. A cancelled dialog leaves SelectedPath as
        ' it was set, so the textbox keeps its value.
        FolderBrowserDialog.SelectedPath = Me.txtImportDir.Text
        FolderBrowserDialog.ShowDialog()
        txtImportDir.Text = FolderBrowserDialog.SelectedPath
    End Sub

    ''' <summary>
    ''' Each tick authenticates with the values last loaded, without the blank check or the reload
    ''' done by the button.
    ''' </summary>
    Private Sub TimerBoostRefreshToken_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerBoostRefreshToken.Tick

        BoostAuthentication(boostApiKey, BoostApiSecret)
    End Sub

    Private Sub btnWeChatAuthorize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GetEwalletSetting()


        If WeChatClientID = "" Then
            MsgBox("WeChat Pay Client ID is Blank. Please set in SmartSQL", MsgBoxStyle.OkOnly)

        Else

            Dim tempBool As Boolean = False
            ' Only "Y" selects sandbox mode. Any other value, blank included, gives False.
            If WechatIsSandBox = "Y" Then
                tempBool = True
            Else
                tempBool = False
            End If

            Dim RMM As New RalsaTra.RMManager(tempBool)
            ' The scopes are passed as one comma-separated string.
            RMM.DoPostAuthenticationCodeRequestFromMerchant(WeChatClientID, "", "manage_payment,get_merchant_profile,get_user_profile,manage_store")

        End If
    End Sub

    Private Sub btnLookupExportDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLookupExportDir.Click
        Me.FolderBrowserDialog.SelectedPath = Me.txtExportDir.Text
        Me.FolderBrowserDialog.ShowDialog()
        txtExportDir.Text = FolderBrowserDialog.SelectedPath
    End Sub

    Private Sub txtCounter_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCounter.Validating
        ' The return value is ignored and e.Cancel is never set, so the warning does not keep
        ' focus in the box.
        CheckValidCounter()
    End Sub
    ''' <summary>
    ''' Returns True when AcStkCt has a row whose Code equals the textbox text, passed as a
    ''' parameter. If the query throws, the message is logged and the function ends without a
    ''' Return, so it yields False, the default for Boolean.
    ''' </summary>
    Private Function CheckValidCounter() As Boolean
        Dim sSql As String
        Try
            sSql = "select Code from AcStkCt Where Code = @Code"
            Dim da As New SqlClient.SqlDataAdapter(sSql, txtConnStr.Text)
            da.SelectCommand.Parameters.AddWithValue("@Code", txtCounter.Text)
            Dim dt As New DataTable
            ' Fill opens and closes the connection itself, so no explicit Open is needed.
            da.Fill(dt)
            da.Dispose()
            If dt.Rows.Count = 0 Then
                MessageBox.Show("Invalid Counter. Please Check.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            lstLog.Items.Add(ex.Message)
        End Try
    End Function

    Private Sub btnLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLookup.Click
        Try
            ' Lists the server's databases apart from system and sample ones, and puts the chosen
            ' name into txtDbName.
            txtDbName.Text = frmLookup.ExecLookup("SELECT name As Databases  FROM master.dbo.sysdatabases Where Name Not In ('master', 'model', 'msdb', 'Northwind', 'pubs', 'tempdb')", "Database List", "Databases", txtDbName.Text, " 200")
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Rewrites the program's settings file in place. Each step replaces the exact text
    ''' "&lt;value&gt;old&lt;/value&gt;" wherever it occurs in the file. For example, with
    ''' sLastDatabase "Shop" and txtDbName "Shop2", "&lt;value&gt;Shop&lt;/value&gt;" becomes
    ''' "&lt;value&gt;Shop2&lt;/value&gt;". When two settings share the same old text, the first
    ''' step that matches changes both.
    ''' </summary>
    Private Sub SaveServerXML(ByVal FullPath As String)
        Dim objReader As StreamReader
        Dim sLine As String = ""
        Dim oldString As String
        Dim strLine As String
        Dim objWriter As StreamWriter

        rtbConn.Text = ""
        Try
            objReader = New StreamReader(FullPath)
            ' The whole file is gathered in rtbConn, which then serves as the working buffer for
            ' the replacements.
            Do While objReader.EndOfStream = False
                sLine = objReader.ReadLine.ToString
                rtbConn.AppendText(sLine & vbCrLf)
            Loop
            objReader.Close()

            oldString = rtbConn.Text

            ' A file without the sWinTrusted setting gets a block inserted before the closing
            ' settings tag, starting as WindowsTrustedN, so the file carries the setting from then
            ' on.
            If oldString.Contains("sWinTrusted") = False Then
                Dim sTail As String = "           <setting name=""sWinTrusted"" serializeAs=""String"">" & Environment.NewLine
                sTail = sTail + "                <value>WindowsTrustedN</value>" & Environment.NewLine
                sTail = sTail + "            </setting>" & Environment.NewLine
                sTail = sTail + "        </ZalleNo.My.MySettings>"
                strLine = oldString.Replace("</ZalleNo.My.MySettings>", sTail)
                oldString = strLine
            End If

            strLine = oldString.Replace("<value>" & sLastDatabase & "</value>", "<value>" & txtDbName.Text & "</value>")
            oldString = strLine.Replace("<value>" & sLastPort & "</value>", "<value>" & txtPort.Text & "</value>")
            strLine = oldString.Replace("<value>" & sLastUserName & "</value>", "<value>" & txtUserName.Text & "</value>")
            oldString = strLine.Replace("<value>" & sLastPassword & "</value>", "<value>" & txtPassword.Text & "</value>")

            ' Auto start and Windows trust are stored with prefixes such as AutoStartY and
            ' WindowsTrustedN, which keeps their text apart from the other values.
            If chkAutoStart.Checked = True Then
                strLine = oldString.Replace("<value>" & sIsAutoStart & "</value>", "<value>AutoStartY</value>")

            Else
                strLine = oldString.Replace("<value>" & sIsAutoStart & "</value>", "<value>AutoStartN</value>")

            End If

            oldString = strLine.Replace("<value>" & sLastServerName & "</value>", "<value>" & txtServerName.Text & "</value>")
            strLine = oldString.Replace("<value>" & sLastInterval & "</value>", "<value>" & txtInterval.Value.ToString & "</value>")
            oldString = strLine.Replace("<value>" & sLastConnStr & "</value>", "<value>" & txtConnStr.Text & "</value>")

            '--Add Win Trusted
            If chkWinTrusted.Checked = True Then
                strLine = oldString.Replace("<value>" & sWindowsTrusted & "</value>", "<value>WindowsTrustedY</value>")
            Else
                strLine = oldString.Replace("<value>" & sWindowsTrusted & "</value>", "<value>WindowsTrustedN</value>")
            End If
            '-------------------------------------
            rtbConn.Clear()
            ' A CRLF is appended after the last line each time the file is saved.
            rtbConn.Text = strLine & vbCrLf
            Try
                objWriter = New StreamWriter(FullPath)
                objWriter.Write(rtbConn.Text)
                objWriter.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' The connections file is named without a folder, so it is resolved against the
            ' current directory.
            SaveServerSetting("ZalleNo.daConnections")
            ' Only these two last-saved values are refreshed here. The user name, password,
            ' server, interval, connection string, auto start and trust fields keep what they held
            ' before this call.
            sLastDatabase = txtDbName.Text
            sLastPort = txtPort.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    'Save to xml
    Private Sub SaveServerSetting(ByVal FullPath As String)
        ' Rewrites the connections file. Line one is kept as a header, and on line two the text
        ' between "<ConnectionString>" and the next "<" is found and replaced. Example trace on
        ' "<R><ConnectionString>abc</ConnectionString></R>": "<R>" is collected in sEnd and
        ' discarded, "<ConnectionString>" sets sBegin, and then "a", "b" and "c" go into xLast
        ' until "<" clears sBegin, leaving xLast = "abc".
        Dim objReader As StreamReader
        Dim objWriter As StreamWriter
        Dim sLine As String
        Dim sTags As String
        Dim xLast, xNext, xChar As String
        Dim loopCount As Integer
        Dim sConnString As String
        Dim oldString As String
        Dim strLine As String

        Dim sBegin As String
        Dim sEnd As String

        Try
            objReader = New StreamReader(FullPath)
            sTags = objReader.ReadLine.ToString
            sLine = objReader.ReadLine.ToString
            objReader.Close()

            sBegin = "N"
            xLast = ""
            For loopCount = 0 To sLine.Length - 1
                If sBegin = "Y" Then
                    xChar = sLine.Chars(loopCount)
                    If xChar.ToString <> "<" Then
                        xLast = xLast & sLine.Chars(loopCount).ToString
                    Else
                        sBegin = "N"
                    End If
                End If
                ' Any "<" starts collecting a tag in sEnd. At the closing ">", a match with
                ' "<ConnectionString>" turns on capture of the following characters. Any other tag
                ' resets sEnd.
                If sLine.Chars(loopCount).ToString = "<" Then
                    xNext = "Y"
                End If
                If xNext = "Y" Then
                    sEnd = sEnd & sLine.Chars(loopCount).ToString
                    If sLine.Chars(loopCount).ToString = ">" Then
                        If sEnd = "<ConnectionString>" Then
                            sBegin = "Y"
                        Else
                            sBegin = "N"
                            xNext = "N"
                            sEnd = ""
                        End If
                    End If
                End If

            Next


            ' This string uses the "MSSQL.NET?Server=" form rather than the "Data Source=" form
            ' built for txtConnStr. The trusted variant leaves out the user ID and password.
            If chkWinTrusted.Checked = True Then
                sConnString = "MSSQL.NET?Server=" & txtServerName.Text.Trim & ";Initial Catalog=" & txtDbName.Text.Trim & ";Integrated Security=True;"
            Else
                sConnString = "MSSQL.NET?Server=" & txtServerName.Text.Trim & ";Initial Catalog=" & txtDbName.Text.Trim & ";Persist Security Info=True;User ID=" & txtUserName.Text.Trim & ";Password=" & txtPassword.Text.Trim & ";"
            End If

            ' If no ConnectionString tag was found, xLast is empty and String.Replace throws. The
            ' outer Catch then shows the message and the file is not rewritten.
            strLine = sLine.Replace(xLast, sConnString)
            sLine = strLine
            rtbConn.Clear()
            ' The file is rewritten as just these two lines: the header and the edited second
            ' line.
            rtbConn.Text = sTags & vbCrLf & sLine
            Try
                objWriter = New StreamWriter(FullPath)
                objWriter.Write(rtbConn.Text)
                objWriter.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' This works like SaveServerXML, but the port comes from sPort. It neither adds a missing
    ''' sWinTrusted setting nor rewrites the connections file, and the values recorded as last
    ''' saved stay those of the program's own file, from which each new folder's file is copied.
    ''' </summary>
    Private Sub SaveNewSocketServerXML(ByVal FullPath As String, ByVal sPort As String)
        Dim objReader As StreamReader
        Dim sLine As String = ""
        Dim oldString As String
        Dim strLine As String
        Dim objWriter As StreamWriter

        rtbConn.Text = ""
        Try
            objReader = New StreamReader(FullPath)
            Do While objReader.EndOfStream = False
                sLine = objReader.ReadLine.ToString
                rtbConn.AppendText(sLine & vbCrLf)
            Loop
            objReader.Close()

            oldString = rtbConn.Text
            strLine = oldString.Replace("<value>" & sLastDatabase & "</value>", "<value>" & txtDbName.Text & "</value>")
            ' sPort replaces the last saved port, so each copied file gets its own port while the
            ' other values follow the form.
            oldString = strLine.Replace("<value>" & sLastPort & "</value>", "<value>" & sPort & "</value>")
            strLine = oldString.Replace("<value>" & sLastUserName & "</value>", "<value>" & txtUserName.Text & "</value>")
            oldString = strLine.Replace("<value>" & sLastPassword & "</value>", "<value>" & txtPassword.Text & "</value>")

            If chkAutoStart.Checked = True Then
                strLine = oldString.Replace("<value>" & sIsAutoStart & "</value>", "<value>AutoStartY</value>")

            Else
                strLine = oldString.Replace("<value>" & sIsAutoStart & "</value>", "<value>AutoStartN</value>")

            End If
            oldString = strLine.Replace("<value>" & sLastServerName & "</value>", "<value>" & txtServerName.Text & "</value>")
            strLine = oldString.Replace("<value>" & sLastInterval & "</value>", "<value>" & txtInterval.Value.ToString & "</value>")
            oldString = strLine.Replace("<value>" & sLastConnStr & "</value>", "<value>" & txtConnStr.Text & "</value>")

            '--Add Win Trusted
            If chkWinTrusted.Checked = True Then
                strLine = oldString.Replace("<value>" & sWindowsTrusted & "</value>", "<value>WindowsTrustedY</value>")
            Else
                strLine = oldString.Replace("<value>" & sWindowsTrusted & "</value>", "<value>WindowsTrustedN</value>")
            End If
            '-------------------------------------
            rtbConn.Clear()
            rtbConn.Text = strLine & vbCrLf
            Try
                objWriter = New StreamWriter(FullPath)
                objWriter.Write(rtbConn.Text)
                objWriter.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub chkWinTrusted_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkWinTrusted.CheckedChanged
        If chkWinTrusted.Checked = True Then
            ' The string is built from the textboxes at the moment the box is toggled. Later edits
            ' to the server, database or login fields do not rebuild it until the box is toggled
            ' again.
            txtConnStr.Text = "Data Source=" & txtServerName.Text.Trim & ";Initial Catalog=" & txtDbName.Text.Trim & ";Integrated Security=True"
        Else
            txtConnStr.Text = "Data Source=" & txtServerName.Text.Trim & ";Initial Catalog=" & txtDbName.Text.Trim & ";Persist Security Info=True;User ID=" & txtUserName.Text.Trim & ";Password=" & txtPassword.Text.Trim
        End If
    End Sub

    ''' <summary>
    ''' Only the iCenterBackend setting is saved here. The tray and title texts are then refreshed
    ''' to match it.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If chkiCenterAsBackend.Checked = True Then
            My.Settings.iCenterBackend = True
        Else
            My.Settings.iCenterBackend = False
        End If
        My.Settings.Save()
        ToolTipText()
    End Sub

    Private Sub ToolTipText()
        If chkiCenterAsBackend.Checked = True Then
            ' The tray icon text includes the port, so two running servers can be told apart.
            nfiServer.Text = "Smart i-Center - Server " & txtPort.Text
            lblTitle.Text = "Smart i-Center " & Environment.NewLine & "Version - 1.2.27"
        Else
            nfiServer.Text = "Smart Touch n POS - Server " & txtPort.Text
            lblTitle.Text = sTitle
        End If
    End Sub

    Private Sub lblTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTitle.Click

    End Sub

    ''' <summary>
    ''' Brings the schema up to date. For each table and column pair it asks dbo.mxTOFExist and adds
    ''' the column only when the answer is 0, so running it again changes nothing. The columns are
    ''' nullable, so existing rows get NULL. sTableName and sFieldName are set before each step so
    ''' the log names the step that failed, and a failure skips the steps after it.
    ''' </summary>
    Private Sub AddOnNewField()
        Dim sSQL As String = ""
        Dim sTableName As String = ""
        Dim sFieldName As String = ""


        Try
            '-----Check AcCSM Field RefundReceiptNo-----
            sTableName = "AcCsm"
            sFieldName = "RefundReceiptNo"
            sSQL = "select dbo.mxTOFExist('AcCsm','RefundReceiptNo',1) As ReturnValue"
            Dim dt As New DataTable
            dt = OpenSql(sSQL)

            If dt.Rows.Count > 0 Then
                ' CInt on a DBNull result throws, which ends the method through the Catch block.
                If CInt(dt.Rows(0).Item("ReturnValue")) = 0 Then
                    ExecSQL("Alter Table AcCsm Add RefundReceiptNo nvarchar(20) NULL")
                End If
            End If
            dt.Dispose()

            sTableName = "AcCSMPosUpload"
            sFieldName = "RefundReceiptNo"
            sSQL = "select dbo.mxTOFExist('AcCSMPosUpload','RefundReceiptNo',1) As ReturnValue"
            dt = New DataTable
            dt = OpenSql(sSQL)

            If dt.Rows.Count > 0 Then
                If CInt(dt.Rows(0).Item("ReturnValue")) = 0 Then
                    ExecSQL("Alter Table AcCSMPosUpload Add RefundReceiptNo nvarchar(20) NULL")
                End If
            End If
            dt.Dispose()

            '---Sync Checking

            sTableName = "AcCSMPosUpload"
            sFieldName = "ReSync"
            sSQL = "select dbo.mxTOFExist('AcCSMPosUpload','ReSync',1) As ReturnValue"
            dt = New DataTable
            dt = OpenSql(sSQL)

            If dt.Rows.Count > 0 Then
                If CInt(dt.Rows(0).Item("ReturnValue")) = 0 Then
                    ExecSQL("Alter Table AcCSMPosUpload Add ReSync nchar(1) NULL")
                End If
            End If
            dt.Dispose()

        Catch ex As Exception
            lstLog.Items.Add("Error Add New Field : Table=" & sTableName & " Field = " & sFieldName & "." & ex.ToString() & Environment.NewLine)
        End Try
    End Sub

End Class
