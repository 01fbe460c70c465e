Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms

''' <summary>
''' Runs ZalleNo's main form as My.Application does (its default instance, from its output folder,
''' under Xvfb) on a UI thread of its own, raises its controls' events as a user's clicks do, and
''' answers the dialogs a handler opens.
''' </summary>
Public Class Form1Driver
    Implements IDisposable

    Private Const Flags As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
    Public ReadOnly Form As Form
    ''' <summary>The titles of the dialogs the last Raise answered.</summary>
    Public ReadOnly Captions As New List(Of String)
    ''' <summary>What the last Raise's handler threw, if anything.</summary>
    Public LastError As Exception
    Private ReadOnly _ui As Thread

    Public Sub New()
        Me.New(Nothing)
    End Sub

    ''' <param name="settings">
    ''' My.Settings values to use in place of those of the program's ZalleNo.exe.config.
    ''' </param>
    Protected Sub New(settings As Dictionary(Of String, Object))
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        Dim mySettings = GetType(ZalleNo.SmartUpdaterInfo).Assembly.GetType("ZalleNo.My.MySettings")
        Dim current = CType(mySettings.GetProperty("Default", BindingFlags.Public Or BindingFlags.Static).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        ' Hosted by the test runner the program has no entry assembly, so Mono's settings provider
        ' takes System.dll.config for the program's config; it reads and saves against the
        ' program's own ZalleNo.exe.config instead, as when the program runs.
        Dim provider = current.Providers.Cast(Of Configuration.SettingsProvider)().Single()
        Dim impl = provider.GetType().GetField("impl", Flags).GetValue(provider)
        impl.GetType().GetMethod("CreateExeMap", Flags).Invoke(impl, Nothing)
        CType(impl.GetType().GetField("exeMapCurrent", Flags).GetValue(impl), Configuration.ExeConfigurationFileMap).ExeConfigFilename = Path.GetFullPath("ZalleNo.exe.config")
        If settings IsNot Nothing Then
            For Each setting In settings
                current(setting.Key) = setting.Value
            Next
        End If
        Dim shown As New ManualResetEventSlim()
        Dim created As Form = Nothing
        _ui = New Thread(Sub()
                             Dim myProject = GetType(ZalleNo.SmartUpdaterInfo).Assembly.GetType("ZalleNo.My.MyProject")
                             Dim forms = myProject.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
                             created = CType(forms.GetType().GetProperty("Form1").GetValue(forms), Form)
                             AddHandler created.Shown, Sub() shown.Set()
                             Application.Run(created)
                         End Sub)
        _ui.SetApartmentState(ApartmentState.STA)
        _ui.Start()
        Assert.True(shown.Wait(120000), "Form1 was not shown")
        Form = created
    End Sub

    ''' <summary>A control or component of the form, by its field name.</summary>
    Public Function Item(Of T)(name As String) As T
        Return CType(Form.GetType().GetProperty(name, Flags).GetValue(Form), T)
    End Function

    ''' <summary>Runs code on the form's UI thread.</summary>
    Public Function OnUi(Of T)(work As Func(Of T)) As T
        Return CType(Form.Invoke(work), T)
    End Function

    ''' <summary>
    ''' Raises a control's or component's event (OnClick, OnValidating, OnTick, …) on the UI thread and answers each modal
    ''' dialog it opens: answer (when given) acts on the dialog and closes it, else it is closed. Returns the
    ''' messages of the message boxes.
    ''' </summary>
    Public Function Raise(controlName As String, Optional handler As String = "OnClick", Optional args As EventArgs = Nothing, Optional answer As Action(Of Form) = Nothing) As List(Of String)
        Dim target = Item(Of Object)(controlName)
        Dim method = target.GetType().GetMethod(handler, Flags)
        Dim running = Form.BeginInvoke(New MethodInvoker(Sub() method.Invoke(target, {If(args, EventArgs.Empty)})))
        Dim messages As New List(Of String)
        Captions.Clear()
        Dim sw = Stopwatch.StartNew()
        While Not running.IsCompleted AndAlso sw.ElapsedMilliseconds < 60000
            Form.Invoke(New MethodInvoker(Sub()
                                              For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot Form AndAlso f.Modal AndAlso Not f.IsDisposed).ToList()
                                                  Dim text = dialog.GetType().GetField("msgbox_text", Flags)
                                                  If text IsNot Nothing Then messages.Add(CStr(text.GetValue(dialog)))
                                                  Captions.Add(dialog.Text)
                                                  If answer IsNot Nothing Then
                                                      answer(dialog)
                                                  ElseIf dialog.Visible Then
                                                      dialog.Close()
                                                  End If
                                              Next
                                          End Sub))
            Thread.Sleep(100)
        End While
        LastError = Nothing
        Try
            Form.EndInvoke(running)
        Catch ex As Exception
            LastError = ex
            While TypeOf LastError Is TargetInvocationException
                LastError = LastError.InnerException
            End While
        End Try
        Return messages
    End Function

    ''' <summary>Closes the program with the tray menu's Terminate and waits for its loop to end.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Form.IsDisposed Then Form.Invoke(New MethodInvoker(Sub() Item(Of ToolStripMenuItem)("TerminateToolStripMenuItem").PerformClick()))
        Assert.True(_ui.Join(30000))
    End Sub

End Class
