Imports System.Reflection

''' <summary>
''' Closes every message box that the code under test opens on this thread, keeping the
''' caption and text of each, so that no test is left waiting on a modal dialog.
''' </summary>
Public NotInheritable Class MessageBoxCloser
    Implements IDisposable

    Private ReadOnly ticker As New Timer With {.Interval = 50}
    Public ReadOnly Shown As New List(Of String)

    Public Sub New()
        AddHandler ticker.Tick, AddressOf CloseMessageBoxes
        ticker.Start()
    End Sub

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If box.GetType().Name = "MessageBoxForm" Then
                Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                Shown.Add(box.Text & ": " & CStr(text.GetValue(box)))
                box.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Dispose()
    End Sub
End Class

Public Module TestPlaces
    ''' <summary>A file of tests/data, copied beside the test assembly.</summary>
    Public Function DataFile(name As String) As String
        Return Path.Combine(Path.GetDirectoryName(GetType(TestPlaces).Assembly.Location), "data", name)
    End Function

    ''' <summary>A new empty folder under the system's temporary folder.</summary>
    Public Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "it-save-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>A port on this machine where nothing listens yet.</summary>
    Public Function FreePort() As Integer
        Dim finder As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        finder.Start()
        FreePort = CType(finder.LocalEndpoint, Net.IPEndPoint).Port
        finder.Stop()
    End Function

    ''' <summary>The registered employee of the tests, in the program's settings.</summary>
    Public Sub SetEmployee()
        Dim settings As IT_Save.My.MySettings = IT_Save.My.MySettings.Default
        settings.NameEmp = "Mona Adel"
        settings.CodeEmp = "E-104"
        settings.EmployeePhone = "0100000000"
        settings.EmployeeEmail = "mona@example.com"
        settings.EmployeeDepartment = "Finance"
    End Sub

    ''' <summary>Points the program's connection at a port on this machine where nothing listens.</summary>
    Public Sub UseUnreachableDatabase()
        IT_Save.My.MySettings.Default("IT_SaveConnectionString") = "Data Source=127.0.0.1,1;Initial Catalog=IT-Save;User ID=sa;Password=local;Connect Timeout=1"
    End Sub

    ''' <summary>Presses a key combination in the form, as the keyboard does, for its menu shortcuts.</summary>
    Public Function PressKeys(form As Form, keys As Keys) As Boolean
        Dim processCmdKey As MethodInfo = GetType(Form).GetMethod("ProcessCmdKey", BindingFlags.Instance Or BindingFlags.NonPublic)
        Return CBool(processCmdKey.Invoke(form, New Object() {Message.Create(form.Handle, &H100, IntPtr.Zero, IntPtr.Zero), keys}))
    End Function

    ''' <summary>Runs the action with the culture of that name on this thread, as on a laptop set to it.</summary>
    Public Sub WithCulture(name As String, action As Action)
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(name)
        Try
            action()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    ''' <summary>Shows the form, which runs its Load handler, and lets it handle its messages.</summary>
    Public Sub ShowAndSettle(form As Form)
        form.Show()
        Application.DoEvents()
    End Sub
End Module

''' <summary>
''' The SQL Server stand-in on a free port of this machine, with a new database file, and the
''' program's connection pointed at it until Dispose stops it.
''' </summary>
Public NotInheritable Class SqlServerStandIn
    Implements IDisposable

    Private ReadOnly folder As String = NewFolder()
    Private ReadOnly server As Process

    Public Sub New()
        Dim port As Integer = FreePort()
        Dim here As String = Path.GetDirectoryName(GetType(SqlServerStandIn).Assembly.Location)
        server = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}"" ""{3}""",
            Path.Combine(here, "SqlServer.exe"), port, Path.Combine(folder, "IT-Save.db"), Path.Combine(here, "IT-Save.sql"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        server.StandardOutput.ReadLine()
        IT_Save.My.MySettings.Default("IT_SaveConnectionString") = "Data Source=127.0.0.1," & port & ";Initial Catalog=IT-Save;User ID=sa;Password=local;Connect Timeout=2"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not server.HasExited Then server.Kill()
        server.WaitForExit()
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
    End Sub
End Class

''' <summary>
''' The update server: a folder of this test's served over HTTP on this machine by Python, with
''' the program's two update addresses pointed at its version and link files.
''' </summary>
Public NotInheritable Class UpdateServer
    Implements IDisposable

    Public ReadOnly Folder As String = NewFolder()
    Public ReadOnly Address As String
    Private ReadOnly server As Process

    Public Sub New(version As String, link As String)
        Dim port As Integer = FreePort()
        Address = "http://127.0.0.1:" & port & "/"
        File.WriteAllText(Path.Combine(Folder, "version.txt"), version)
        File.WriteAllText(Path.Combine(Folder, "link.txt"), link)
        server = Process.Start(New ProcessStartInfo("python3", "-m http.server --bind 127.0.0.1 " & port & " --directory """ & Folder & """") With {
            .UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True})
        Dim deadline As DateTime = DateTime.Now.AddSeconds(10)
        Do
            Try
                Using probe As New Net.Sockets.TcpClient("127.0.0.1", port)
                End Using
                Exit Do
            Catch ex As Net.Sockets.SocketException When DateTime.Now < deadline
                Threading.Thread.Sleep(100)
            End Try
        Loop
        IT_Save.My.MySettings.Default("versionUrl") = Address & "version.txt"
        IT_Save.My.MySettings.Default("updateUrlPastebinUrl") = Address & "link.txt"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not server.HasExited Then server.Kill()
        server.WaitForExit()
        Directory.Delete(Folder, True)
    End Sub
End Class
