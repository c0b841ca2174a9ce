' Stand-in for the Windows Script Host object model (IWshRuntimeLibrary), a COM library found
' only on Windows. A shortcut's Save writes a plain text file at the shortcut's path holding its
' target path, where Windows would write a .lnk file.
Namespace IWshRuntimeLibrary

    Public Interface IWshShortcut
        Property TargetPath As String
        Sub Save()
    End Interface

    Public Class WshShell
        Public Function CreateShortcut(PathLink As String) As Object
            Return New WshShortcut(PathLink)
        End Function
    End Class

    Friend Class WshShortcut
        Implements IWshShortcut

        Private ReadOnly fullName As String

        Friend Sub New(pathLink As String)
            fullName = pathLink
        End Sub

        Public Property TargetPath As String Implements IWshShortcut.TargetPath

        Public Sub Save() Implements IWshShortcut.Save
            IO.File.WriteAllText(fullName, TargetPath)
        End Sub
    End Class
End Namespace
