''' <summary>
''' Exercises the two smaller forms, Test and LoginForm1, each shown inside a MessageBoxCloser. The
''' shortcut test runs in a new temporary folder made the current directory, which is restored and
''' deleted in Finally whatever the outcome. The login tests use Reload to read back what the OK
''' button wrote to the settings store, not just what sits in memory.
''' </summary>
Public Class OtherFormTests

    <Fact>
    Public Sub StartupShortcutHoldsTheProgramsPath()
        ' Mono has no Startup folder, so the shortcut lands in the current folder.
        Dim folder As String = NewFolder()
        Dim before As String = Environment.CurrentDirectory
        ' The current directory is process-wide, hence restored in Finally.
        Environment.CurrentDirectory = folder
        Try
            Using boxes As New MessageBoxCloser(), form As New IT_Save.Test()
                ShowAndSettle(form)

                form.Button1.PerformClick()

                ' The .lnk file here holds the executable path as plain text, and exactly one box
                ' is shown for it.
                Assert.Equal(Application.ExecutablePath, File.ReadAllText(Path.Combine(folder, "IT-Save.lnk")))
                Assert.Single(boxes.Shown)
            End Using
        Finally
            Environment.CurrentDirectory = before
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub LoginSavesTheFiveEmployeeSettings()
        Dim settings As IT_Save.My.MySettings = IT_Save.My.MySettings.Default
        Using boxes As New MessageBoxCloser(), form As New IT_Save.LoginForm1()
            ShowAndSettle(form)
            form.NameEmpTextBox.Text = "Mona Adel"
            form.CodeEmpTextBox.Text = "E-104"
            form.EmployeePhoneTextBox.Text = "0100000000"
            form.EmployeeEmailTextBox.Text = "mona@example.com"
            form.EmployeeDepartmentTextBox.Text = "Finance"

            form.OK.PerformClick()
            settings.Reload()

            Assert.Equal("Mona Adel", settings.NameEmp)
            Assert.Equal("E-104", settings.CodeEmp)
            Assert.Equal("0100000000", settings.EmployeePhone)
            Assert.Equal("mona@example.com", settings.EmployeeEmail)
            Assert.Equal("Finance", settings.EmployeeDepartment)
            Assert.Empty(boxes.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub LoginWithoutANameSavesNothing()
        Dim settings As IT_Save.My.MySettings = IT_Save.My.MySettings.Default
        settings.NameEmp = ""
        settings.CodeEmp = "E-1"
        ' Saved so that Reload returns these values if OK writes nothing.
        settings.Save()
        Using boxes As New MessageBoxCloser(), form As New IT_Save.LoginForm1()
            ShowAndSettle(form)
            ' A name of only a space counts as missing: both settings keep their saved values and
            ' one box is shown.
            form.NameEmpTextBox.Text = " "
            form.CodeEmpTextBox.Text = "E-2"

            form.OK.PerformClick()
            settings.Reload()

            Assert.Equal("", settings.NameEmp)
            Assert.Equal("E-1", settings.CodeEmp)
            Assert.Single(boxes.Shown)
        End Using
    End Sub
End Class
