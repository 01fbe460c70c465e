''' <summary>
''' Holds this program's fixed name, version and build plus its executable path in one lazily
''' created shared instance, and uses them to drive an external updater process and a database
''' version check. OpenSmartUpdater first kills any running updater, then starts it with a key=value
''' command string built from these values and the license reader's cover year. IsVersionCompatible
''' reads the required version from SysParam and compares it with this program's "version Build
''' build" string.
''' </summary>
Public Class SmartUpdaterInfo

    Private Shared FInstance As SmartUpdaterInfo
    Public Const ParamProgramName As String = "ProgramName"
    Public Const ParamProgramVersion As String = "ProgramVersion"
    Public Const ParamProgramBuildNo As String = "ProgramBuild"
    Public Const ParamProgramPath As String = "ProgramPath"
    Public Const SmartUpdaterPath As String = "C:\EldeNix\SmartUpdater\SmartUpdater.exe"
    Public Const DEBUG_SmartUpdaterPath As String = "E:\Working Directory\SmartUpdater\SmartUpdater\bin\Debug\SmartUpdater.exe"
    Public Const ProductName As String = "TouchNPOSServerSocket"
    Public Const ProductVersion As String = "2019.1"
    Public Const ProductBuild As String = "0005"

    Public ReadOnly Property ClientSocketCompatibleVersion() As String
        Get
            Return "2018.3 Build 0000"
        End Get
    End Property

    Public ReadOnly Property ProgramName() As String
        Get
            Return ProductName
        End Get
    End Property

    Public ReadOnly Property ProgramVersion() As String
        Get
            Return ProductVersion
        End Get
    End Property

    Public ReadOnly Property ProgramBuildNo() As String
        Get
            Return ProductBuild
        End Get
    End Property

    Private FProgramPath As String

    Public Property ProgramPath() As String
        Get
            Return FProgramPath
        End Get
        Set(ByVal value As String)
            FProgramPath = value
        End Set
    End Property

    Protected Sub New()
        ' Captured once at construction; the setter can later change the path passed to the
        ' updater.
        ProgramPath = Application.ExecutablePath
    End Sub

    Public Shared Function Instance() As SmartUpdaterInfo
        ' Created on the first call; later calls return the same object.
        If FInstance Is Nothing Then
            FInstance = New SmartUpdaterInfo()
        End If

        Return FInstance
    End Function

    Public Function getProgramCommand() As String
        ' Produces e.g.
        ' "ProgramName=TouchNPOSServerSocket;ProgramVersion=2019.1;ProgramBuild=0005;ProgramPath=...;CoverYearVersion=...".
        Return String.Format("{0}={1};{2}={3};{4}={5};{6}={7};CoverYearVersion={8}",
                             ParamProgramName, ProgramName,
                             ParamProgramVersion, ProgramVersion,
                             ParamProgramBuildNo, ProgramBuildNo,
                             ParamProgramPath, ProgramPath,
                             SmartLicenseReader.Instance.CoverYearVersion.ToString)
    End Function

    Public Shared Sub KillSmartUpdater()
        ' Every process with this name is killed and awaited, so the launch that follows does not
        ' run alongside an older updater.
        Dim localByName As Process() = Process.GetProcessesByName("SmartUpdater")

        Dim oProcess As New Process()
        For Each oProcess In localByName
            oProcess.Kill()
            oProcess.WaitForExit()
        Next
    End Sub


    Public Shared Sub OpenSmartUpdater()
        KillSmartUpdater()

        Try
            Process.Start(SmartUpdaterInfo.SmartUpdaterPath, Instance.getProgramCommand())
        Catch ex As Exception
            ' Any start failure, not only a missing file, is shown under this title.
            MessageBox.Show(ex.Message, "SmartUpdater.exe Not Found", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    Public Function IsVersionCompatible(ByRef strError As String) As Boolean
        Dim dt As DataTable = Form1.OpenSql("Select DRATAZOServerSocketCompatibleVersion From SysParam")

        If dt.Rows.Count > 0 Then
            ' A ",N" marker is removed, so "2018.3 Build 0000,N" becomes "2018.3 Build 0000".
            Dim detectedVersion As String = dt.Rows(0)("DRATAZOServerSocketCompatibleVersion").ToString.Replace(",N", String.Empty)
            ' Compared as strings, character by character: "2018.3 Build 0000" <= "2019.1 Build
            ' 0005" holds because '8' sorts before '9'.
            If detectedVersion <= Instance.ProgramVersion & " Build " & Instance.ProgramBuildNo Then
                strError = String.Empty
                Return True
            Else
                strError = detectedVersion
                Return False
            End If
        Else
            ' With no SysParam row the check fails and strError keeps whatever value the caller
            ' passed in.
            Return False
        End If
    End Function
End Class
