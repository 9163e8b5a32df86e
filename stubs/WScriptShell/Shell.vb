' Stand-in for the Windows Script Host's WScript.Shell object, which this machine lacks: only the
' members that Complete calls. CreateObject("WScript.Shell") finds this class by its ProgId when
' WScriptShell.dll lies in the program's folder. A shortcut is saved as a plain text file that
' holds its target, working folder and window style, one a line.
Imports System.IO
Imports System.Runtime.InteropServices

<ProgId("WScript.Shell")>
Public Class Shell
    Public Function SpecialFolders(name As String) As String
        Dim folder = Environment.GetFolderPath(CType([Enum].Parse(GetType(Environment.SpecialFolder), name), Environment.SpecialFolder))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    Public Function ExpandEnvironmentStrings(text As String) As String
        Return Environment.ExpandEnvironmentVariables(text)
    End Function

    Public Function CreateShortcut(path As String) As Shortcut
        Return New Shortcut With {.FullName = path}
    End Function
End Class

Public Class Shortcut
    Public FullName, TargetPath, WorkingDirectory As String
    Public WindowStyle As Integer

    Public Sub Save()
        File.WriteAllLines(FullName, {TargetPath, WorkingDirectory, CStr(WindowStyle)})
    End Sub
End Class
