Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' The window's own jobs, each driven through the real Form1 (one instance for the class).
''' </summary>
Public Class ZalleNoWindowTests
    Implements IClassFixture(Of Form1Driver)

    ''' <summary>
    ''' One Form1 serves the whole class, so each test starts from the control state the previous
    ''' one left.
    ''' </summary>
    Private ReadOnly _ui As Form1Driver

    Public Sub New(driver As Form1Driver)
        _ui = driver
    End Sub

    ''' <summary>
    ''' This reads a property of MySettings.Default by reflection from the assembly that contains
    ''' SmartUpdaterInfo, returning the value currently held in memory.
    ''' </summary>
    Private Shared Function Setting(name As String) As Object
        Dim settings = GetType(ZalleNo.SmartUpdaterInfo).Assembly.GetType("ZalleNo.My.MySettings")
        Dim current = settings.GetProperty("Default", BindingFlags.Public Or BindingFlags.Static).GetValue(Nothing)
        Return settings.GetProperty(name).GetValue(current)
    End Function

    ''' <summary>
    ''' SetOnUi wraps an Action in the Function that OnUi requires and discards the True it returns.
    ''' </summary>
    Private Sub SetOnUi(work As Action)
        _ui.OnUi(Function()
                     work()
                     Return True
                 End Function)
    End Sub

    <Fact>
    Public Sub CloseHidesAndSavesPostingSettingsTheTrayShowsItAgain()
        ' The Show menu item makes the form visible first, so hiding it on close can be observed.
        SetOnUi(Sub()
                    _ui.Item(Of ToolStripMenuItem)("ShowToolStripMenuItem").PerformClick()
                    _ui.Item(Of CheckBox)("chkAutoStart").Checked = False
                    _ui.Item(Of NumericUpDown)("txtInterval").Value = 25
                End Sub)
        Assert.True(_ui.OnUi(Function() _ui.Form.Visible))
        _ui.Raise("btnClose")
        ' Reload drops in-memory values and rereads the saved ones. The assertions that follow
        ' therefore prove btnClose saved AutoPost and PostInterval, not merely set them.
        CType(GetType(ZalleNo.SmartUpdaterInfo).Assembly.GetType("ZalleNo.My.MySettings").GetProperty("Default").GetValue(Nothing), Configuration.ApplicationSettingsBase).Reload()
        Assert.False(CBool(Setting("AutoPost")))
        Assert.Equal(25.0, CDbl(Setting("PostInterval")))
        Assert.False(_ui.OnUi(Function() _ui.Form.Visible))

        ' Double-clicking the tray icon brings the hidden form back.
        _ui.Raise("nfiServer", "OnDoubleClick")
        Assert.True(_ui.OnUi(Function() _ui.Form.Visible))
        _ui.Raise("btnShowConnection")
        Assert.True(_ui.OnUi(Function() _ui.Item(Of Panel)("plConnection").Visible))
    End Sub

    <Fact>
    Public Sub OkSavesTheBackendAndRetitlesTheTray()
        SetOnUi(Sub() _ui.Item(Of CheckBox)("chkiCenterAsBackend").Checked = True)
        ' OK saves the backend choice, and the tray text follows it with the port appended,
        ' flipping between the two titles.
        _ui.Raise("btnOk")
        Assert.True(CBool(Setting("iCenterBackend")))
        Assert.Equal("Smart i-Center - Server 8099", _ui.OnUi(Function() _ui.Item(Of NotifyIcon)("nfiServer").Text))

        SetOnUi(Sub() _ui.Item(Of CheckBox)("chkiCenterAsBackend").Checked = False)
        _ui.Raise("btnOk")
        Assert.False(CBool(Setting("iCenterBackend")))
        Assert.Equal("Smart Touch n POS - Server 8099", _ui.OnUi(Function() _ui.Item(Of NotifyIcon)("nfiServer").Text))
    End Sub

    <Fact>
    Public Sub ConnectionStringFollowsTheBoxesAndTheTrustChoice()
        ' The test re-reads txtConnStr after every change to check that it is rebuilt from the
        ' boxes.
        Dim connection = Function() _ui.OnUi(Function() _ui.Item(Of TextBox)("txtConnStr").Text)
        SetOnUi(Sub()
                    _ui.Item(Of TextBox)("txtServerName").Text = "127.0.0.1,14330"
                    _ui.Item(Of TextBox)("txtDbName").Text = "Shop"
                    _ui.Item(Of TextBox)("txtUserName").Text = "pos"
                    _ui.Item(Of TextBox)("txtPassword").Text = "pw"
                End Sub)
        Assert.Equal("Data Source=127.0.0.1,14330;Initial Catalog=Shop;Persist Security Info=True;User ID=pos;Password=pw", connection())

        ' A trusted connection drops the user and password for Integrated Security. Unchecking it
        ' brings back the credentials still held in the boxes.
        SetOnUi(Sub() _ui.Item(Of CheckBox)("chkWinTrusted").Checked = True)
        Assert.Equal("Data Source=127.0.0.1,14330;Initial Catalog=Shop;Integrated Security=True", connection())
        SetOnUi(Sub() _ui.Item(Of CheckBox)("chkWinTrusted").Checked = False)
        Assert.Equal("Data Source=127.0.0.1,14330;Initial Catalog=Shop;Persist Security Info=True;User ID=pos;Password=pw", connection())
    End Sub

    <Fact>
    Public Sub SettingFileIsWrittenAndAPortWithALetterIsRefused()
        ' The file is deleted first, so its content must come from the Button2 click.
        File.Delete("Setting.xml")
        _ui.Raise("Button2")
        Assert.Contains("<Port>8099</Port>", File.ReadAllText("Setting.xml"))

        SetOnUi(Sub() _ui.Item(Of TextBox)("txtPort").Text = "80a9")
        ' Validating a port that contains a letter shows a message; an all-digit port shows none.
        Assert.Equal({"Port Must Be Numbers Only."}, _ui.Raise("txtPort", "OnValidating", New CancelEventArgs()))
        SetOnUi(Sub() _ui.Item(Of TextBox)("txtPort").Text = "8099")
        Assert.Empty(_ui.Raise("txtPort", "OnValidating", New CancelEventArgs()))
    End Sub

    <Fact>
    Public Sub FolderButtonsPutTheChosenFolderInTheirBoxes()
        ' Each pair holds a button name and the name of the box it fills.
        For Each pair In {({"btnLookupImportDir", "txtImportDir"}), ({"btnLookupExportDir", "txtExportDir"})}
            Dim chosen = Path.Combine(Path.GetTempPath(), pair(1))
            Directory.CreateDirectory(chosen)
            _ui.Raise(pair(0), answer:=Sub(dialog)
                                           Dim picker = _ui.Item(Of FolderBrowserDialog)("FolderBrowserDialog")
                                           picker.SelectedPath = chosen
                                           ' The dialog is confirmed by clicking the
                                           ' FolderBrowserDialog's non-public okButton field after
                                           ' SelectedPath is set.
                                           CType(GetType(FolderBrowserDialog).GetField("okButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(picker), Button).PerformClick()
                                       End Sub)
            Assert.Equal(chosen, _ui.OnUi(Function() _ui.Item(Of TextBox)(pair(1)).Text))
        Next
    End Sub

    <Fact>
    Public Sub CreateSocketChecksTheRangeThenMakesAFolderPerPort()
        ' This helper fills both port boxes on the UI thread and returns what clicking
        ' btnCreateSocket shows.
        Dim range = Function(fromPort As String, toPort As String)
                        SetOnUi(Sub()
                                    _ui.Item(Of TextBox)("edtFromPort").Text = fromPort
                                    _ui.Item(Of TextBox)("edtToPort").Text = toPort
                                End Sub)
                        Return _ui.Raise("btnCreateSocket")
                    End Function
        ' Three refusals are checked: an empty range, a range starting at 999, and a range whose
        ' start is after its end.
        Assert.Equal({"Please Set Port Range"}, range("", ""))
        Assert.Equal({"Problem In Port Range From 999 To 1000"}, range("999", "1000"))
        Assert.Equal({"Port Range From 8102 To 8101 Is Invalid."}, range("8102", "8101"))

        ' The handler reads its files from C:\EldeNix\TouchNPOS, which Mono takes as file names
        ' in the working folder.
        Dim home = AppDomain.CurrentDomain.BaseDirectory
        ' A unique folder keeps each run's copies apart. Each file is written under the full
        ' "C:\EldeNix\TouchNPOS\" name, copied from the test output when it exists and otherwise
        ' as a single byte.
        Dim work = Path.Combine(Path.GetTempPath(), "zalleno-sockets-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(work)
        Dim source = "C:\EldeNix\TouchNPOS\"
        For Each name In {"ZalleNo.exe", "ZalleNo.exe.config", "ZalleNo.daConnections", "Interop.IWshRuntimeLibrary.DLL", "RemObjects.DataAbstract.dll",
                          "RemObjects.DataAbstract.Server.dll", "RemObjects.InternetPack.dll", "RemObjects.SDK.dll", "RemObjects.SDK.Server.dll", "RemObjects.SDK.ZLib.dll",
                          "Interop.ROCKEY4.dll", "Ry4Com.dll", "Ekag20.exe", "Ekag20nt.exe", "Ekc3220.dll", "Ekc6420.dll", "SLR.dll", "SLRConnectionLib.dll"}
            Dim original = Path.Combine(home, name)
            File.WriteAllBytes(Path.Combine(work, source & name), If(File.Exists(original), File.ReadAllBytes(original), {CByte(1)}))
        Next
        ' Changing the working folder makes the handler's fixed paths resolve inside the work
        ' folder; the Finally block restores it.
        Directory.SetCurrentDirectory(work)
        ' A database name typed and not yet saved goes into every new folder's file.
        Dim saved = _ui.OnUi(Function() {_ui.Item(Of TextBox)("txtDbName").Text, _ui.Item(Of TextBox)("txtConnStr").Text})
        SetOnUi(Sub() _ui.Item(Of TextBox)("txtDbName").Text = "Unsaved")
        Try
            ' Each port in 8101 to 8102 gets its own folder, a byte-for-byte copy of the program,
            ' a config holding that port and the unsaved database name, and a startup shortcut
            ' read back here as text lines.
            Assert.Equal({"Port Range From 8101 To 8102 Created Successfully"}, range("8101", "8102"))
            For Each port In {"8101", "8102"}
                Dim folder = source & "ZalleNo\" & port
                Assert.True(Directory.Exists(folder))
                Assert.Equal(File.ReadAllBytes(source & "ZalleNo.exe"), File.ReadAllBytes(folder & "\ZalleNo.exe"))
                Dim config = File.ReadAllText(folder & "\ZalleNo.exe.config")
                Assert.Contains("<value>" & port & "</value>", config)
                Assert.Contains("<value>Unsaved</value>", config)
                Assert.DoesNotContain("<value>8099</value>", config)
                Dim shortcut = File.ReadAllLines(Environment.GetFolderPath(Environment.SpecialFolder.Startup) & "\ZalleNo " & port & ".lnk")
                Assert.Contains("TargetPath=" & folder & "\ZalleNo.exe", shortcut)
                Assert.Contains("WorkingDirectory=" & folder, shortcut)
            Next

            ' Extending the range to 8103 reports a partial failure because 8101 already exists,
            ' yet 8103 is still created and the clash is logged.
            Assert.Equal({"Some Socket Is Not Created Successfully"}, range("8101", "8103"))
            Assert.Contains("<value>8103</value>", File.ReadAllText(source & "ZalleNo\8103\ZalleNo.exe.config"))
            Assert.Contains("Folder - " & source & "ZalleNo\8101 Already Exist. Please Check.", _ui.OnUi(Function() _ui.Item(Of ListBox)("lstLog").Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToList()))
        Finally
            ' The saved database name and connection string go back, since the class shares one
            ' form.
            SetOnUi(Sub()
                        _ui.Item(Of TextBox)("txtDbName").Text = saved(0)
                        _ui.Item(Of TextBox)("txtConnStr").Text = saved(1)
                    End Sub)
            Directory.SetCurrentDirectory(home)
        End Try
    End Sub

End Class
