' Declares the state of a Windows Forms window that hosts a RemObjects SDK server: a binary
' message, an IP HTTP server channel and an in-memory session manager. These three are held
' WithEvents so their events can be bound through Handles clauses. Alongside them sit text
' settings for a database connection, port, auto-start and interval, plus two groups of credential
' strings. The constructor only calls InitializeComponent, and Dispose releases the components
' container before the base form.
Imports RemObjects.SDK
Imports RemObjects.SDK.Server

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim sTitle As String

    ''' <summary>
    ''' Each WithEvents field is Nothing until assigned, and any Handles clause bound to it fires
    ''' only after an instance is set.
    ''' </summary>
    Private WithEvents message As BinMessage
    Private WithEvents serverChannel As IpHttpServerChannel
    Private WithEvents sessionManager As RemObjects.SDK.Server.MemorySessionManager
    Private sRemConnStr As String
    Public sLastDatabase As String
    Public sLastPort As String
    Public sLastServerName As String
    Public sLastUserName As String
    Public sLastPassword As String
    Public sLastConnStr As String
    ''' <summary>
    ''' Every setting is kept as a String, so flags and numbers such as sIsAutoStart and
    ''' sLastInterval are text rather than Boolean or Integer.
    ''' </summary>
    Public sIsAutoStart As String
    Public sLastInterval As String
    Private sWindowsTrusted As String
    Private iRockey As Integer

    Private boostApiKey As String
    Private BoostApiSecret As String
    Private boostApiToken As String
    Private BoostMerchantId As String
    Private BoostIsSandBox As String

    Private WeChatClientID As String
    Private WeChatClientSecret As String
    Private WeChatAccessToken As String
    Private WeChatRefreshToken As String
    Private WeChatRSAKey As String
    Private WechatIsSandBox As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only when disposing is True; a finalizer-driven call
        ' (False) skips them and goes straight to the base.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Base disposal runs last on every path, after this form's own components.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ShowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TerminateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' nfiServer is a tray NotifyIcon, and the two menu items above belong with ContextMenuStrip1.
    ''' </summary>
    Friend WithEvents nfiServer As System.Windows.Forms.NotifyIcon
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblPort As System.Windows.Forms.Label
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents plConnection As System.Windows.Forms.Panel
    Friend WithEvents lblConnDb As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnShowConnection As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents gbConnection As GroupBox
    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtConnStr As TextBox
    Friend WithEvents txtPassword As TextBox
    Friend WithEvents txtUserName As TextBox
    Friend WithEvents txtDbName As TextBox
End Class
