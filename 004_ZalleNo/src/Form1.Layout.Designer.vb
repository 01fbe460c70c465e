Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.serverChannel = New RemObjects.SDK.Server.IpHttpServerChannel(Me.components)
        Me.message = New RemObjects.SDK.BinMessage()
        Me.sessionManager = New RemObjects.SDK.Server.MemorySessionManager(Me.components)
        Me.connectionManager = New RemObjects.DataAbstract.Server.ConnectionManager(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerminateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.nfiServer = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rtbConn = New System.Windows.Forms.TextBox()
        Me.lblConnDb = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblPort = New System.Windows.Forms.Label()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnShowConnection = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.plConnection = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.gbConnection = New System.Windows.Forms.GroupBox()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.chkiCenterAsBackend = New System.Windows.Forms.CheckBox()
        Me.chkWinTrusted = New System.Windows.Forms.CheckBox()
        Me.btnLookup = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.btnTest = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtConnStr = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.txtDbName = New System.Windows.Forms.TextBox()
        Me.txtServerName = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lstLog = New System.Windows.Forms.ListBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblNextRun = New System.Windows.Forms.Label()
        Me.btnPOST = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtInterval = New System.Windows.Forms.NumericUpDown()
        Me.chkAutoStart = New System.Windows.Forms.CheckBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtBoostApiToken = New System.Windows.Forms.TextBox()
        Me.btnBoostRefreshToken = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.btnCreateSocket = New System.Windows.Forms.Button()
        Me.lblTo = New System.Windows.Forms.Label()
        Me.edtToPort = New System.Windows.Forms.TextBox()
        Me.edtFromPort = New System.Windows.Forms.TextBox()
        Me.lblPortFrom = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnLookupImportDir = New System.Windows.Forms.Button()
        Me.bnImport = New System.Windows.Forms.Button()
        Me.txtImportDir = New System.Windows.Forms.TextBox()
        Me.lblImportDir = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblCounter = New System.Windows.Forms.Label()
        Me.txtCounter = New System.Windows.Forms.TextBox()
        Me.txtExportDir = New System.Windows.Forms.TextBox()
        Me.lblExportDir = New System.Windows.Forms.Label()
        Me.btnLookupExportDir = New System.Windows.Forms.Button()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.btnSmartiCenterExport = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.btnCheckUpdates = New System.Windows.Forms.Button()
        Me.TimerAuto = New System.Windows.Forms.Timer(Me.components)
        Me.ServerDB = New ZalleNo.ServerDB()
        Me.BSServerDB = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcSmTableAdapter = New ZalleNo.ServerDBTableAdapters.AcSmTableAdapter()
        Me.AcCshInOutTableAdapter = New ZalleNo.ServerDBTableAdapters.AcCshInOutTableAdapter()
        Me.AcCshCntTableAdapter = New ZalleNo.ServerDBTableAdapters.AcCshCntTableAdapter()
        Me.AcCSMPOSUploadTableAdapter = New ZalleNo.ServerDBTableAdapters.AcCSMPOSUploadTableAdapter()
        Me.AcCSDPOSUploadTableAdapter = New ZalleNo.ServerDBTableAdapters.AcCSDPOSUploadTableAdapter()
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.TimerBoostRefreshToken = New System.Windows.Forms.Timer(Me.components)
        Me.TimerWeChatRefreshToken = New System.Windows.Forms.Timer(Me.components)
        CType(Me.serverChannel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.plConnection.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.gbConnection.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.txtInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.ServerDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSServerDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'serverChannel
        '
        Me.serverChannel.Dispatchers.Add(New RemObjects.SDK.Server.MessageDispatcher("bin", Me.message))
        Me.serverChannel.HttpServer.Port = 8090
        Me.serverChannel.HttpServer.ServerName = "RemObjects SDK for .NET HTTP Server/5.0"
        Me.serverChannel.Port = 8090
        Me.serverChannel.SendClientAccessPolicyXml = RemObjects.SDK.Server.ClientAccessPolicyType.None
        Me.serverChannel.SendCrossOriginHeader = False
        '
        'message
        '
        Me.message.ContentType = "application/octet-stream"
        Me.message.EnforceMaxMessageSize = False
        Me.message.MaxDecompressedMessageSize = 524288
        Me.message.MaxMessageSize = 524288
        Me.message.SerializerInstance = Nothing
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowToolStripMenuItem, Me.TerminateToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(145, 52)
        '
        'ShowToolStripMenuItem
        '
        Me.ShowToolStripMenuItem.Name = "ShowToolStripMenuItem"
        Me.ShowToolStripMenuItem.Size = New System.Drawing.Size(144, 24)
        Me.ShowToolStripMenuItem.Text = "Show "
        '
        'TerminateToolStripMenuItem
        '
        Me.TerminateToolStripMenuItem.Name = "TerminateToolStripMenuItem"
        Me.TerminateToolStripMenuItem.Size = New System.Drawing.Size(144, 24)
        Me.TerminateToolStripMenuItem.Text = "Terminate"
        '
        'nfiServer
        '
        Me.nfiServer.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.nfiServer.BalloonTipText = "Smart Touch n POS - Server"
        Me.nfiServer.ContextMenuStrip = Me.ContextMenuStrip1
        Me.nfiServer.Icon = CType(resources.GetObject("nfiServer.Icon"), System.Drawing.Icon)
        Me.nfiServer.Text = "Smart Touch n POS - Server"
        Me.nfiServer.Visible = True
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblTotal)
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(892, 85)
        Me.Panel1.TabIndex = 104
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(4, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(109, 79)
        Me.PictureBox1.TabIndex = 99
        Me.PictureBox1.TabStop = False
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTotal.Font = New System.Drawing.Font("Verdana", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.White
        Me.lblTotal.Location = New System.Drawing.Point(638, 10)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(0, 73)
        Me.lblTotal.TabIndex = 97
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(146, 3)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(589, 123)
        Me.lblTitle.TabIndex = 98
        Me.lblTitle.Text = "Smart Touch n POS - Server" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version - 2013.2 (Build 0000)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rtbConn)
        Me.Panel3.Controls.Add(Me.lblConnDb)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.lblPort)
        Me.Panel3.Controls.Add(Me.txtPort)
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 85)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(892, 160)
        Me.Panel3.TabIndex = 113
        '
        'rtbConn
        '
        Me.rtbConn.Location = New System.Drawing.Point(672, 75)
        Me.rtbConn.Multiline = True
        Me.rtbConn.Name = "rtbConn"
        Me.rtbConn.Size = New System.Drawing.Size(55, 23)
        Me.rtbConn.TabIndex = 138
        Me.rtbConn.Visible = False
        '
        'lblConnDb
        '
        Me.lblConnDb.AutoSize = True
        Me.lblConnDb.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblConnDb.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnDb.ForeColor = System.Drawing.Color.Black
        Me.lblConnDb.Location = New System.Drawing.Point(409, 72)
        Me.lblConnDb.Name = "lblConnDb"
        Me.lblConnDb.Size = New System.Drawing.Size(150, 29)
        Me.lblConnDb.TabIndex = 108
        Me.lblConnDb.Text = "lblConnDb"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(32, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(387, 36)
        Me.Label7.TabIndex = 107
        Me.Label7.Text = "Connect to Database :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPort
        '
        Me.lblPort.AutoSize = True
        Me.lblPort.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPort.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort.ForeColor = System.Drawing.Color.Black
        Me.lblPort.Location = New System.Drawing.Point(32, 15)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(430, 36)
        Me.lblPort.TabIndex = 100
        Me.lblPort.Text = "Server Running on Port :"
        Me.lblPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPort
        '
        Me.txtPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPort.Location = New System.Drawing.Point(455, 13)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(120, 41)
        Me.txtPort.TabIndex = 105
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(605, 7)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 52)
        Me.Button2.TabIndex = 106
        Me.Button2.Text = "Change"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'Panel2
        '
        Me.Panel2.AutoSize = True
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.btnShowConnection)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 506)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(892, 70)
        Me.Panel2.TabIndex = 115
        '
        'btnShowConnection
        '
        Me.btnShowConnection.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnShowConnection.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnShowConnection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowConnection.ForeColor = System.Drawing.Color.White
        Me.btnShowConnection.Location = New System.Drawing.Point(491, 15)
        Me.btnShowConnection.Name = "btnShowConnection"
        Me.btnShowConnection.Size = New System.Drawing.Size(115, 52)
        Me.btnShowConnection.TabIndex = 1
        Me.btnShowConnection.Text = "Show Connection"
        Me.btnShowConnection.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Location = New System.Drawing.Point(613, 15)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(97, 52)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'plConnection
        '
        Me.plConnection.AutoSize = True
        Me.plConnection.Controls.Add(Me.TabControl1)
        Me.plConnection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plConnection.Location = New System.Drawing.Point(0, 245)
        Me.plConnection.Name = "plConnection"
        Me.plConnection.Size = New System.Drawing.Size(892, 261)
        Me.plConnection.TabIndex = 116
        Me.plConnection.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(892, 261)
        Me.TabControl1.TabIndex = 113
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.gbConnection)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(884, 232)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Connection"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'gbConnection
        '
        Me.gbConnection.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gbConnection.Controls.Add(Me.btnOk)
        Me.gbConnection.Controls.Add(Me.chkiCenterAsBackend)
        Me.gbConnection.Controls.Add(Me.chkWinTrusted)
        Me.gbConnection.Controls.Add(Me.btnLookup)
        Me.gbConnection.Controls.Add(Me.DataGridView1)
        Me.gbConnection.Controls.Add(Me.btnTest)
        Me.gbConnection.Controls.Add(Me.Label6)
        Me.gbConnection.Controls.Add(Me.Label5)
        Me.gbConnection.Controls.Add(Me.Label4)
        Me.gbConnection.Controls.Add(Me.Label3)
        Me.gbConnection.Controls.Add(Me.Label2)
        Me.gbConnection.Controls.Add(Me.txtConnStr)
        Me.gbConnection.Controls.Add(Me.txtPassword)
        Me.gbConnection.Controls.Add(Me.txtUserName)
        Me.gbConnection.Controls.Add(Me.txtDbName)
        Me.gbConnection.Controls.Add(Me.txtServerName)
        Me.gbConnection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbConnection.Location = New System.Drawing.Point(3, 3)
        Me.gbConnection.Name = "gbConnection"
        Me.gbConnection.Size = New System.Drawing.Size(878, 226)
        Me.gbConnection.TabIndex = 113
        Me.gbConnection.TabStop = False
        Me.gbConnection.Text = "Connection Properties"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(211, 237)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(90, 26)
        Me.btnOk.TabIndex = 175
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'chkiCenterAsBackend
        '
        Me.chkiCenterAsBackend.AutoSize = True
        Me.chkiCenterAsBackend.Location = New System.Drawing.Point(20, 243)
        Me.chkiCenterAsBackend.Name = "chkiCenterAsBackend"
        Me.chkiCenterAsBackend.Size = New System.Drawing.Size(200, 21)
        Me.chkiCenterAsBackend.TabIndex = 174
        Me.chkiCenterAsBackend.Text = "Smart i-Center As Backend"
        Me.chkiCenterAsBackend.UseVisualStyleBackColor = True
        '
        'chkWinTrusted
        '
        Me.chkWinTrusted.AutoSize = True
        Me.chkWinTrusted.Location = New System.Drawing.Point(20, 22)
        Me.chkWinTrusted.Name = "chkWinTrusted"
        Me.chkWinTrusted.Size = New System.Drawing.Size(132, 21)
        Me.chkWinTrusted.TabIndex = 122
        Me.chkWinTrusted.Text = "Window Trusted"
        Me.chkWinTrusted.UseVisualStyleBackColor = True
        '
        'btnLookup
        '
        Me.btnLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLookup.Location = New System.Drawing.Point(335, 87)
        Me.btnLookup.Name = "btnLookup"
        Me.btnLookup.Size = New System.Drawing.Size(50, 30)
        Me.btnLookup.TabIndex = 121
        Me.btnLookup.Text = "..."
        Me.btnLookup.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView1.Location = New System.Drawing.Point(637, 88)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(268, 146)
        Me.DataGridView1.TabIndex = 120
        Me.DataGridView1.Visible = False
        '
        'btnTest
        '
        Me.btnTest.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnTest.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTest.ForeColor = System.Drawing.Color.White
        Me.btnTest.Location = New System.Drawing.Point(354, 138)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(122, 52)
        Me.btnTest.TabIndex = 4
        Me.btnTest.Text = "Test && Save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Connection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnTest.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 203)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 17)
        Me.Label6.TabIndex = 115
        Me.Label6.Text = "Connection String"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(17, 170)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 17)
        Me.Label5.TabIndex = 114
        Me.Label5.Text = "Password"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 133)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 17)
        Me.Label4.TabIndex = 113
        Me.Label4.Text = "User Name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 17)
        Me.Label3.TabIndex = 112
        Me.Label3.Text = "Database Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 17)
        Me.Label2.TabIndex = 111
        Me.Label2.Text = "Server Name"
        '
        'txtConnStr
        '
        Me.txtConnStr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConnStr.Location = New System.Drawing.Point(131, 197)
        Me.txtConnStr.Name = "txtConnStr"
        Me.txtConnStr.ReadOnly = True
        Me.txtConnStr.Size = New System.Drawing.Size(603, 26)
        Me.txtConnStr.TabIndex = 110
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(131, 160)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(204, 30)
        Me.txtPassword.TabIndex = 3
        '
        'txtUserName
        '
        Me.txtUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName.Location = New System.Drawing.Point(131, 123)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(204, 30)
        Me.txtUserName.TabIndex = 2
        '
        'txtDbName
        '
        Me.txtDbName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDbName.Location = New System.Drawing.Point(131, 87)
        Me.txtDbName.Name = "txtDbName"
        Me.txtDbName.Size = New System.Drawing.Size(204, 30)
        Me.txtDbName.TabIndex = 1
        '
        'txtServerName
        '
        Me.txtServerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServerName.Location = New System.Drawing.Point(131, 50)
        Me.txtServerName.Name = "txtServerName"
        Me.txtServerName.Size = New System.Drawing.Size(204, 30)
        Me.txtServerName.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.lstLog)
        Me.TabPage2.Controls.Add(Me.Panel4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(884, 232)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Transaction Posting"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'lstLog
        '
        Me.lstLog.DisplayMember = "Card1"
        Me.lstLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstLog.FormattingEnabled = True
        Me.lstLog.ItemHeight = 16
        Me.lstLog.Location = New System.Drawing.Point(3, 73)
        Me.lstLog.Name = "lstLog"
        Me.lstLog.Size = New System.Drawing.Size(878, 156)
        Me.lstLog.TabIndex = 10
        Me.lstLog.ValueMember = "Card1"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.lblNextRun)
        Me.Panel4.Controls.Add(Me.btnPOST)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.txtInterval)
        Me.Panel4.Controls.Add(Me.chkAutoStart)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(878, 70)
        Me.Panel4.TabIndex = 0
        '
        'lblNextRun
        '
        Me.lblNextRun.AutoSize = True
        Me.lblNextRun.Location = New System.Drawing.Point(6, 30)
        Me.lblNextRun.Name = "lblNextRun"
        Me.lblNextRun.Size = New System.Drawing.Size(110, 17)
        Me.lblNextRun.TabIndex = 121
        Me.lblNextRun.Text = "Auto Run Time :"
        '
        'btnPOST
        '
        Me.btnPOST.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPOST.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPOST.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPOST.ForeColor = System.Drawing.Color.White
        Me.btnPOST.Location = New System.Drawing.Point(596, 9)
        Me.btnPOST.Name = "btnPOST"
        Me.btnPOST.Size = New System.Drawing.Size(106, 52)
        Me.btnPOST.TabIndex = 120
        Me.btnPOST.Text = "Post"
        Me.btnPOST.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(502, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 20)
        Me.Label8.TabIndex = 119
        Me.Label8.Text = "Minutes"
        '
        'txtInterval
        '
        Me.txtInterval.DecimalPlaces = 1
        Me.txtInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInterval.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.txtInterval.Location = New System.Drawing.Point(407, 20)
        Me.txtInterval.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtInterval.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.txtInterval.Name = "txtInterval"
        Me.txtInterval.Size = New System.Drawing.Size(87, 30)
        Me.txtInterval.TabIndex = 118
        Me.txtInterval.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'chkAutoStart
        '
        Me.chkAutoStart.AutoSize = True
        Me.chkAutoStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutoStart.Location = New System.Drawing.Point(232, 27)
        Me.chkAutoStart.Name = "chkAutoStart"
        Me.chkAutoStart.Size = New System.Drawing.Size(173, 24)
        Me.chkAutoStart.TabIndex = 117
        Me.chkAutoStart.Text = "Auto Posting Every"
        Me.chkAutoStart.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox3)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(884, 232)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "e-Wallet Setting"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtBoostApiToken)
        Me.GroupBox3.Controls.Add(Me.btnBoostRefreshToken)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(389, 226)
        Me.GroupBox3.TabIndex = 118
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Boost"
        '
        'txtBoostApiToken
        '
        Me.txtBoostApiToken.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBoostApiToken.Location = New System.Drawing.Point(31, 38)
        Me.txtBoostApiToken.Name = "txtBoostApiToken"
        Me.txtBoostApiToken.Size = New System.Drawing.Size(225, 22)
        Me.txtBoostApiToken.TabIndex = 117
        '
        'btnBoostRefreshToken
        '
        Me.btnBoostRefreshToken.Location = New System.Drawing.Point(31, 86)
        Me.btnBoostRefreshToken.Name = "btnBoostRefreshToken"
        Me.btnBoostRefreshToken.Size = New System.Drawing.Size(225, 41)
        Me.btnBoostRefreshToken.TabIndex = 116
        Me.btnBoostRefreshToken.Text = "Refresh Token Now"
        Me.btnBoostRefreshToken.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.btnCreateSocket)
        Me.TabPage3.Controls.Add(Me.lblTo)
        Me.TabPage3.Controls.Add(Me.edtToPort)
        Me.TabPage3.Controls.Add(Me.edtFromPort)
        Me.TabPage3.Controls.Add(Me.lblPortFrom)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(884, 232)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Create Port"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'btnCreateSocket
        '
        Me.btnCreateSocket.BackColor = System.Drawing.Color.Indigo
        Me.btnCreateSocket.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCreateSocket.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreateSocket.ForeColor = System.Drawing.Color.White
        Me.btnCreateSocket.Location = New System.Drawing.Point(324, 14)
        Me.btnCreateSocket.Name = "btnCreateSocket"
        Me.btnCreateSocket.Size = New System.Drawing.Size(167, 29)
        Me.btnCreateSocket.TabIndex = 152
        Me.btnCreateSocket.Text = "Create Socket"
        Me.btnCreateSocket.UseVisualStyleBackColor = False
        '
        'lblTo
        '
        Me.lblTo.AutoSize = True
        Me.lblTo.Location = New System.Drawing.Point(174, 21)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(25, 17)
        Me.lblTo.TabIndex = 154
        Me.lblTo.Text = "To"
        '
        'edtToPort
        '
        Me.edtToPort.BackColor = System.Drawing.Color.Azure
        Me.edtToPort.Location = New System.Drawing.Point(205, 17)
        Me.edtToPort.MaxLength = 6
        Me.edtToPort.Name = "edtToPort"
        Me.edtToPort.Size = New System.Drawing.Size(88, 22)
        Me.edtToPort.TabIndex = 151
        '
        'edtFromPort
        '
        Me.edtFromPort.BackColor = System.Drawing.Color.Azure
        Me.edtFromPort.Location = New System.Drawing.Point(79, 17)
        Me.edtFromPort.MaxLength = 6
        Me.edtFromPort.Name = "edtFromPort"
        Me.edtFromPort.Size = New System.Drawing.Size(88, 22)
        Me.edtFromPort.TabIndex = 150
        '
        'lblPortFrom
        '
        Me.lblPortFrom.AutoSize = True
        Me.lblPortFrom.Location = New System.Drawing.Point(8, 21)
        Me.lblPortFrom.Name = "lblPortFrom"
        Me.lblPortFrom.Size = New System.Drawing.Size(70, 17)
        Me.lblPortFrom.TabIndex = 153
        Me.lblPortFrom.Text = "Port From"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox2)
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        Me.TabPage4.Controls.Add(Me.btnSmartiCenterExport)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(884, 232)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Misc"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnLookupImportDir)
        Me.GroupBox2.Controls.Add(Me.bnImport)
        Me.GroupBox2.Controls.Add(Me.txtImportDir)
        Me.GroupBox2.Controls.Add(Me.lblImportDir)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(24, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(662, 78)
        Me.GroupBox2.TabIndex = 176
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Import Transaction ( Cash Sales, Cash In/Out, Cash Count, New Sales Person)"
        '
        'btnLookupImportDir
        '
        Me.btnLookupImportDir.Location = New System.Drawing.Point(599, 32)
        Me.btnLookupImportDir.Name = "btnLookupImportDir"
        Me.btnLookupImportDir.Size = New System.Drawing.Size(32, 28)
        Me.btnLookupImportDir.TabIndex = 2
        Me.btnLookupImportDir.Text = "..."
        Me.btnLookupImportDir.UseVisualStyleBackColor = True
        Me.btnLookupImportDir.Visible = False
        '
        'bnImport
        '
        Me.bnImport.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bnImport.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bnImport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bnImport.ForeColor = System.Drawing.Color.White
        Me.bnImport.Location = New System.Drawing.Point(469, 32)
        Me.bnImport.Name = "bnImport"
        Me.bnImport.Size = New System.Drawing.Size(123, 28)
        Me.bnImport.TabIndex = 3
        Me.bnImport.Text = "Import Data"
        Me.bnImport.UseVisualStyleBackColor = False
        '
        'txtImportDir
        '
        Me.txtImportDir.Enabled = False
        Me.txtImportDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImportDir.Location = New System.Drawing.Point(91, 35)
        Me.txtImportDir.Name = "txtImportDir"
        Me.txtImportDir.Size = New System.Drawing.Size(371, 26)
        Me.txtImportDir.TabIndex = 1
        Me.txtImportDir.Text = "C:\EldeNix\SmartBizSQL\SmartData\Import"
        '
        'lblImportDir
        '
        Me.lblImportDir.AutoSize = True
        Me.lblImportDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImportDir.Location = New System.Drawing.Point(10, 37)
        Me.lblImportDir.Name = "lblImportDir"
        Me.lblImportDir.Size = New System.Drawing.Size(78, 20)
        Me.lblImportDir.TabIndex = 0
        Me.lblImportDir.Text = "Directory"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblCounter)
        Me.GroupBox1.Controls.Add(Me.txtCounter)
        Me.GroupBox1.Controls.Add(Me.txtExportDir)
        Me.GroupBox1.Controls.Add(Me.lblExportDir)
        Me.GroupBox1.Controls.Add(Me.btnLookupExportDir)
        Me.GroupBox1.Controls.Add(Me.btnExport)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 143)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(662, 115)
        Me.GroupBox1.TabIndex = 175
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Export Master Data ( Stock Item, Member, Sales Person, Fast Selection Menu)"
        '
        'lblCounter
        '
        Me.lblCounter.AutoSize = True
        Me.lblCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounter.Location = New System.Drawing.Point(10, 25)
        Me.lblCounter.Name = "lblCounter"
        Me.lblCounter.Size = New System.Drawing.Size(68, 20)
        Me.lblCounter.TabIndex = 0
        Me.lblCounter.Text = "Counter"
        '
        'txtCounter
        '
        Me.txtCounter.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCounter.Location = New System.Drawing.Point(91, 22)
        Me.txtCounter.Name = "txtCounter"
        Me.txtCounter.Size = New System.Drawing.Size(139, 26)
        Me.txtCounter.TabIndex = 1
        Me.txtCounter.Text = "HQ"
        '
        'txtExportDir
        '
        Me.txtExportDir.Enabled = False
        Me.txtExportDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExportDir.Location = New System.Drawing.Point(91, 53)
        Me.txtExportDir.Name = "txtExportDir"
        Me.txtExportDir.Size = New System.Drawing.Size(371, 26)
        Me.txtExportDir.TabIndex = 3
        Me.txtExportDir.Text = "C:\EldeNix\SmartBizSQL\SmartData\Export"
        '
        'lblExportDir
        '
        Me.lblExportDir.AutoSize = True
        Me.lblExportDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExportDir.Location = New System.Drawing.Point(10, 60)
        Me.lblExportDir.Name = "lblExportDir"
        Me.lblExportDir.Size = New System.Drawing.Size(78, 20)
        Me.lblExportDir.TabIndex = 2
        Me.lblExportDir.Text = "Directory"
        '
        'btnLookupExportDir
        '
        Me.btnLookupExportDir.Location = New System.Drawing.Point(598, 51)
        Me.btnLookupExportDir.Name = "btnLookupExportDir"
        Me.btnLookupExportDir.Size = New System.Drawing.Size(32, 27)
        Me.btnLookupExportDir.TabIndex = 4
        Me.btnLookupExportDir.Text = "..."
        Me.btnLookupExportDir.UseVisualStyleBackColor = True
        Me.btnLookupExportDir.Visible = False
        '
        'btnExport
        '
        Me.btnExport.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnExport.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExport.ForeColor = System.Drawing.Color.White
        Me.btnExport.Location = New System.Drawing.Point(469, 51)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(123, 27)
        Me.btnExport.TabIndex = 5
        Me.btnExport.Text = "Export Data"
        Me.btnExport.UseVisualStyleBackColor = False
        '
        'btnSmartiCenterExport
        '
        Me.btnSmartiCenterExport.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSmartiCenterExport.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnSmartiCenterExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSmartiCenterExport.ForeColor = System.Drawing.Color.White
        Me.btnSmartiCenterExport.Location = New System.Drawing.Point(564, 265)
        Me.btnSmartiCenterExport.Name = "btnSmartiCenterExport"
        Me.btnSmartiCenterExport.Size = New System.Drawing.Size(122, 28)
        Me.btnSmartiCenterExport.TabIndex = 174
        Me.btnSmartiCenterExport.Text = "Export Data"
        Me.btnSmartiCenterExport.UseVisualStyleBackColor = False
        Me.btnSmartiCenterExport.Visible = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.btnCheckUpdates)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(884, 232)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "About"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'btnCheckUpdates
        '
        Me.btnCheckUpdates.Location = New System.Drawing.Point(18, 62)
        Me.btnCheckUpdates.Name = "btnCheckUpdates"
        Me.btnCheckUpdates.Size = New System.Drawing.Size(144, 51)
        Me.btnCheckUpdates.TabIndex = 2
        Me.btnCheckUpdates.Text = "Check Updates"
        Me.btnCheckUpdates.UseVisualStyleBackColor = True
        '
        'TimerAuto
        '
        Me.TimerAuto.Interval = 1000
        '
        'ServerDB
        '
        Me.ServerDB.DataSetName = "ServerDB"
        Me.ServerDB.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BSServerDB
        '
        Me.BSServerDB.DataSource = Me.ServerDB
        Me.BSServerDB.Position = 0
        '
        'AcSmTableAdapter
        '
        Me.AcSmTableAdapter.ClearBeforeFill = True
        '
        'AcCshInOutTableAdapter
        '
        Me.AcCshInOutTableAdapter.ClearBeforeFill = True
        '
        'AcCshCntTableAdapter
        '
        Me.AcCshCntTableAdapter.ClearBeforeFill = True
        '
        'AcCSMPOSUploadTableAdapter
        '
        Me.AcCSMPOSUploadTableAdapter.ClearBeforeFill = True
        '
        'AcCSDPOSUploadTableAdapter
        '
        Me.AcCSDPOSUploadTableAdapter.ClearBeforeFill = True
        '
        'FolderBrowserDialog
        '
        Me.FolderBrowserDialog.Description = "Import File"
        Me.FolderBrowserDialog.RootFolder = System.Environment.SpecialFolder.MyComputer
        Me.FolderBrowserDialog.SelectedPath = "C:\SmartPOS\Data\Import"
        '
        'TimerBoostRefreshToken
        '
        Me.TimerBoostRefreshToken.Interval = 600000
        '
        'TimerWeChatRefreshToken
        '
        Me.TimerWeChatRefreshToken.Interval = 3600000
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(892, 576)
        Me.ControlBox = False
        Me.Controls.Add(Me.plConnection)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Smart Touch & POS - Server"
        CType(Me.serverChannel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.plConnection.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.gbConnection.ResumeLayout(False)
        Me.gbConnection.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.txtInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.ServerDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSServerDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
