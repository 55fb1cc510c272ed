' Stand-in for the Windows Script Host's WScript.Shell COM object, which does not exist off
' Windows. It is compiled into the program only where the build is not on Windows, so that
' CreateObject("WScript.Shell") finds it. CreateShortcut gives a shortcut whose Save writes a
' small text file at its path with its target, working folder and description.
Imports System.Runtime.InteropServices

<ProgId("WScript.Shell")>
Public Class WScriptShell
    Public Function CreateShortcut(ByVal PathLink As String) As WScriptShortcut
        Return New WScriptShortcut With {.FullName = PathLink}
    End Function
End Class

Public Class WScriptShortcut
    Public FullName As String
    Public TargetPath As String = ""
    Public WorkingDirectory As String = ""
    Public Description As String = ""

    Public Sub Save()
        IO.File.WriteAllText(FullName, String.Format("[Shortcut]{0}Target={1}{0}WorkingDirectory={2}{0}Description={3}{0}", vbCrLf, TargetPath, WorkingDirectory, Description))
    End Sub
End Class
