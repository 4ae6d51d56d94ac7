' Stand-in for the Windows Script Host shell object (COM ProgId WScript.Shell), which this machine
' lacks. Mono's CreateObject makes the class of the program whose ProgId fits, so
' CreateObject("WScript.Shell") in Sites.vb makes this one. It holds only what the program calls:
' CreateShortcut, and the shortcut's Arguments, TargetPath, WindowStyle and Save. Save writes the
' shortcut as this machine's launcher: a .desktop file (the .lnk name with .desktop in its place)
' whose Exec line starts the target under Mono with the arguments, the target's Windows path through
' Module1.MachinePath. A launcher opens a normal window; WindowStyle is only kept.
Imports System.IO
Imports System.Runtime.InteropServices

<ProgId("WScript.Shell")>
Public Class WScriptShell
    Public Function CreateShortcut(ByVal pathLink As String) As WshShortcut
        Return New WshShortcut With {.FullName = pathLink}
    End Function
End Class

Public Class WshShortcut
    Public Property FullName As String
    Public Property Arguments As String
    Public Property TargetPath As String
    Public Property WindowStyle As Integer

    Public Sub Save()
        ' The program joins folder and name with \. Mono names no Startup folder (it gives ""), so a
        ' bare name goes to the desktop session's start-up folder, autostart in the user's config.
        Dim launcher As String = FullName.Replace("\"c, "/"c)
        If FullName.StartsWith("\") Then launcher = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "autostart") & launcher
        launcher = Path.ChangeExtension(launcher, ".desktop")
        Directory.CreateDirectory(Path.GetDirectoryName(launcher))
        File.WriteAllText(launcher, "[Desktop Entry]" & vbLf & "Type=Application" & vbLf & "Name=" & Path.GetFileNameWithoutExtension(launcher) & vbLf &
                     "Exec=mono """ & MachinePath(TargetPath) & """ " & Arguments & vbLf)
    End Sub
End Class
