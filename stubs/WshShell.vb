' Stand-in for Windows Script Host's WScript.Shell COM object, which these machines lack; built only
' off Windows. It holds just what config.vb calls: SpecialFolders.Item and CreateShortcut, whose
' Save writes the shortcut's four properties as plain text, one per line, instead of a .lnk file.

<System.Runtime.InteropServices.ProgId("WScript.Shell")>
Public Class WshShell

    Public ReadOnly Property SpecialFolders As New WshSpecialFolders

    Public Function CreateShortcut(ByVal path As String) As WshShortcut
        Return New WshShortcut(path)
    End Function

End Class

Public Class WshSpecialFolders

    ' The folder of that name under the user's application data, created when missing.
    Default Public ReadOnly Property Item(ByVal name As String) As String
        Get
            Dim folder As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Microsoft", "Windows", name)
            System.IO.Directory.CreateDirectory(folder)
            Return folder
        End Get
    End Property

End Class

Public Class WshShortcut

    Private ReadOnly path As String

    Public Property TargetPath As String
    Public Property WindowStyle As Integer
    Public Property Description As String
    Public Property WorkingDirectory As String

    Friend Sub New(ByVal path As String)
        Me.path = path
    End Sub

    Public Sub Save()
        System.IO.File.WriteAllLines(path, {"TargetPath=" & TargetPath, "WindowStyle=" & WindowStyle, "Description=" & Description, "WorkingDirectory=" & WorkingDirectory})
    End Sub

End Class
