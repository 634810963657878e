' STAND-IN for the Windows Script Host shell object ("WScript.Shell") that the install makes with
' CreateObject for its desktop shortcut; Mono has no COM. Save writes the shortcut's fields as text.
<System.Runtime.InteropServices.ProgId("WScript.Shell")>
Public Class WScriptShell
    Public Function SpecialFolders(name As String) As String
        Return Environment.GetFolderPath([Enum].Parse(GetType(Environment.SpecialFolder), name))
    End Function

    Public Function ExpandEnvironmentStrings(text As String) As String
        Return Environment.ExpandEnvironmentVariables(text)
    End Function

    Public Function CreateShortcut(path As String) As Shortcut
        Return New Shortcut With {.Path = path}
    End Function

    Public Class Shortcut
        Public Path, TargetPath, WorkingDirectory, IconLocation As String
        Public WindowStyle As Integer

        Public Sub Save()
            Dim file = Path.Replace("\"c, "/"c)
            System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(file))
            System.IO.File.WriteAllLines(file, {"TargetPath=" & TargetPath, "WorkingDirectory=" & WorkingDirectory, "WindowStyle=" & WindowStyle, "IconLocation=" & IconLocation})
        End Sub
    End Class
End Class
