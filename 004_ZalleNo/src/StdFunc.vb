Imports Microsoft.VisualBasic
Imports System
Imports IWshRuntimeLibrary

Module StdFunc
    ''' <summary>
    ''' On any error the message appears in a message box, and control leaves the function without
    ''' reaching a Return, so the caller gets Nothing instead of text.
    ''' </summary>
    Function GetFileContents(ByVal FullPath As String) As String

        Dim strContents As String
        Dim objReader As System.IO.StreamReader
        Try

            objReader = New System.IO.StreamReader(FullPath)

            strContents = objReader.ReadToEnd()

            objReader.Close()
            Return strContents
        Catch Ex As Exception

            MsgBox(Ex.Message)

        End Try

    End Function

    ''' <summary>
    ''' ErrInfo is passed ByVal, so the message assigned on failure stays local; the caller learns
    ''' of failure only from the False result.
    ''' </summary>
    Function SaveTextToFile( _
    ByVal strData As String, _
    ByVal FullPath As String, _
    Optional ByVal ErrInfo As String = "") As Boolean
        Dim bAns As Boolean = False
        Dim objWriter As System.IO.StreamWriter = Nothing
        Try
            objWriter = New System.IO.StreamWriter(FullPath)
            objWriter.Write(strData)
            objWriter.Close()
            bAns = True
        Catch Ex As Exception
            ' Handle exception if any
            ErrInfo = Ex.Message

        Finally
            ' After a successful write this closes the writer a second time, which has no effect
            ' on an already closed StreamWriter.
            If objWriter IsNot Nothing Then objWriter.Close()
        End Try
        Return bAns
    End Function

    ''' <summary>
    ''' An empty string returns True because the loop never runs; for "80a" the check stops at
    ''' position 3, shows the port message and returns False.
    ''' </summary>
    Function IsAllDigits(ByVal txt As String) As Boolean
        Dim ch As String
        Dim i As Integer
        Dim ans As Boolean
        ans = True
        For i = 1 To Len(txt)
            ch = Mid(txt, i, 1)
            If ch < "0" Or ch > "9" Then
                MessageBox.Show("Port Must Be Numbers Only.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ans = False
                Exit For
            End If
        Next
        Return ans
    End Function
    ''' <summary>
    ''' Any failure while creating or saving the .lnk file is swallowed and reported as False.
    ''' </summary>
    Public Function CreateShortCut(shortcutName As String, creationDir As String, targetFullpath As String,
                workingDir As String, iconFile As String, iconNumber As Integer) As Boolean
        Try
            Dim shortcut As IWshShortcut
            ' Create a shell class that can create a shortcut.
            Dim wshell As New WshShellClass()
            ' Create the shortcut and specify the name.
            shortcut = DirectCast(wshell.CreateShortcut(creationDir & "\" & shortcutName & ".lnk"), IWshRuntimeLibrary.IWshShortcut)

            ' Target the shortcut to the application by specifying the path to it.
            shortcut.TargetPath = targetFullpath
            ' Can set the style so that it runs normally, maximized, or minimized.
            ' 1 is Normal, 3 is Maximized, 7 is Minimized.
            shortcut.WindowStyle = 1
            shortcut.Description = shortcutName
            shortcut.WorkingDirectory = workingDir
            ' Uses the "path,index" form, so workingDir C:\App, iconFile app.ico and iconNumber 0
            ' give C:\App\app.ico,0.
            shortcut.IconLocation = IO.Path.Combine(workingDir, iconFile) & "," & iconNumber
            ' Save the shortcut.
            shortcut.Save()

            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' FileInfo.Exists is False for a missing file and also for a path that names a directory.
    ''' </summary>
    Public Function IsFileExist(ByVal sPath As String) As Boolean
        Dim fi As New System.IO.FileInfo(sPath)
        If fi.Exists = True Then
            Return True
        Else
            Return False
        End If
    End Function


End Module
