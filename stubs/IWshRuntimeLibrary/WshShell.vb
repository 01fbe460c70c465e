' Stand-in for the Windows Script Host COM library (Interop.IWshRuntimeLibrary): there is no COM
' here. A shortcut is saved as a small text file holding what a .lnk would point at.

Public Interface IWshShortcut
    Property TargetPath As String
    Property WindowStyle As Integer
    Property Description As String
    Property WorkingDirectory As String
    Property IconLocation As String
    Sub Save()
End Interface

Public Class WshShellClass

    ''' <summary>
    ''' The shortcut that Save writes to the given path.
    ''' </summary>
    Public Function CreateShortcut(ByVal PathLink As String) As Object
        Return New WshShortcut(PathLink)
    End Function

End Class

Public Class WshShortcut
    Implements IWshShortcut

    Private ReadOnly _fullName As String

    Public Sub New(ByVal fullName As String)
        _fullName = fullName
    End Sub

    Public Property TargetPath As String Implements IWshShortcut.TargetPath
    Public Property WindowStyle As Integer Implements IWshShortcut.WindowStyle
    Public Property Description As String Implements IWshShortcut.Description
    Public Property WorkingDirectory As String Implements IWshShortcut.WorkingDirectory
    Public Property IconLocation As String Implements IWshShortcut.IconLocation

    Public Sub Save() Implements IWshShortcut.Save
        IO.File.WriteAllLines(_fullName, {"TargetPath=" & TargetPath, "WorkingDirectory=" & WorkingDirectory,
            "Description=" & Description, "WindowStyle=" & WindowStyle, "IconLocation=" & IconLocation})
    End Sub

End Class
