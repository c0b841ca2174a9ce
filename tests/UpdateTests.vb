Imports System.Threading

''' <summary>
''' The update check that Form1's Load runs for a registered employee, against a local server.
''' </summary>
Public Class UpdateTests
    Implements IDisposable

    Private ReadOnly database As New SqlServerStandIn()
    ' The running program's folder: the test runner's, here.
    Private ReadOnly newProgram As String = Path.Combine(Application.StartupPath, "IT-Save_new.exe")
    Private ReadOnly batch As String = Path.Combine(Application.StartupPath, "update.bat")

    Public Sub New()
        SetEmployee()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        database.Dispose()
        File.Delete(newProgram)
        File.Delete(batch)
    End Sub

    ''' <summary>
    ''' Loads Form1 as the program does, on a thread whose posted work runs in its message loop,
    ''' and lets the download finish; returns the message boxes shown.
    ''' </summary>
    Private Function LoadForm1() As List(Of String)
        Dim context As SynchronizationContext = SynchronizationContext.Current
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Try
            Using boxes As New MessageBoxCloser(), form As New IT_Save.Form1()
                ShowAndSettle(form)
                Dim deadline As DateTime = DateTime.Now.AddSeconds(3)
                While DateTime.Now < deadline AndAlso Not File.Exists(batch)
                    Try
                        Application.DoEvents()
                    Catch ex As ComponentModel.Win32Exception
                        ' Starting update.bat needs Windows; here the test stops at the written batch.
                    End Try
                    Thread.Sleep(50)
                End While
                Return boxes.Shown
            End Using
        Finally
            SynchronizationContext.SetSynchronizationContext(context)
        End Try
    End Function

    <Fact>
    Public Sub TheSameVersionDownloadsNothing()
        Using server As New UpdateServer("1.0.0.0", "http://127.0.0.1:1/IT-Save.exe")
            Assert.Empty(LoadForm1())
        End Using

        Assert.False(File.Exists(newProgram))
    End Sub

    <Fact>
    Public Sub ANewerVersionIsDownloadedAndTheBatchWritten()
        Using server As New UpdateServer("9.9.9.9", "")
            File.WriteAllText(Path.Combine(server.Folder, "link.txt"), server.Address & "IT-Save.exe")
            Dim newBuild() As Byte = {77, 90, 1, 2, 3}
            File.WriteAllBytes(Path.Combine(server.Folder, "IT-Save.exe"), newBuild)

            Assert.Empty(LoadForm1())

            Assert.Equal(newBuild, File.ReadAllBytes(newProgram))
        End Using
        Dim program As String = Path.Combine(Application.StartupPath, "IT-Save.exe")
        Dim lines() As String = File.ReadAllLines(batch)
        Assert.Contains("ren """ & program & """ ""IT-Save.bak""", lines)
        Assert.Contains("move """ & newProgram & """ """ & program & """", lines)
        Assert.Contains("start """" """ & program & """", lines)
    End Sub

    <Fact>
    Public Sub AnEmptyLinkShowsItsMessageAndDownloadsNothing()
        Using server As New UpdateServer("9.9.9.9", "")
            Dim shown As List(Of String) = LoadForm1()

            Assert.Contains(shown, Function(text) text.Contains("لم يتم العثور على رابط التحديث"))
        End Using

        Assert.False(File.Exists(newProgram))
    End Sub
End Class
