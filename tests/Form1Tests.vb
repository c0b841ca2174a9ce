''' <summary>
''' Drives Form1 with no database to reach: the constructor points the connection at port 1 of this
''' machine with a one-second timeout, so database calls fail fast. Each test shows the form inside
''' a MessageBoxCloser and acts through controls, key presses, or the close and exit paths. It then
''' checks the boxes, timers and settings that result. Hardware comes from a WMI repository file:
''' one test picks wmi-two-disks.txt through WMI_REPOSITORY, and Dispose clears the variable so the
''' others read the default file.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Public Sub New()
        UseUnreachableDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("WMI_REPOSITORY", Nothing)
    End Sub

    <Fact>
    Public Sub StartShowsTheVersionAndRetriesWhenTheDatabaseIsOffline()
        Using boxes As New MessageBoxCloser(), form As New IT_Save.Form1()
            ShowAndSettle(form)

            ' Timer2 still running after the failed connection is how the retry shows, and no box
            ' is expected for an offline database.
            Assert.Equal("V 1.0.0.0", form.Label29.Text)
            Assert.True(form.Timer2.Enabled)
            Assert.Empty(boxes.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub LoadReadsTheHardwareIntoTheBoxes()
        Environment.SetEnvironmentVariable("WMI_REPOSITORY", DataFile("wmi-two-disks.txt"))
        ' Each list box ends every entry, the last one included, with a line break.
        Dim nl As String = Environment.NewLine
        Using boxes As New MessageBoxCloser(), form As New IT_Save.Form1()
            ShowAndSettle(form)

            Assert.Equal("TestMaker Book 15", form.LaptopBTextBox.Text)
            Assert.Equal("Test CPU 8-Core", form.CPUTextBox.Text)
            Assert.Equal("12 GB", form.RamTextBox.Text)
            Assert.Equal("Disk One | 238.47 GB" & nl & "Disk Two | 931.51 GB" & nl, form.HardTextBox.Text)
            Assert.Equal("TEST-SERIAL-1", form.SerialLaptop.Text)
            Assert.Equal(" ChannelA-DIMM0 | RAM-SN-A" & nl & " ChannelB-DIMM0 | RAM-SN-B" & nl, form.SerialRam.Text)
            Assert.Equal("DISK-SN-1" & nl & "USBSTOR\DISK&VEN_TEST\0002" & nl, form.SerialHard.Text)
            Assert.Equal("CPU-ID-1" & nl, form.SerialCPU.Text)
            ' These two are compared with the running process's Environment values, not with the
            ' repository file.
            Assert.Equal(Environment.MachineName, form.LaptopNameText.Text)
            Assert.Equal(Environment.UserName, form.UserNameText.Text)
            Assert.Contains("Generic LTE Modem", form.WWantextbox1.Text)
            Assert.DoesNotContain("Ethernet", form.WWantextbox1.Text)
            Assert.StartsWith("Count Vga: 2" & nl, form.vgaInfoTextBox.Text)
            Assert.Contains("VGA Name: Test Discrete Graphics" & nl & "Size (VRAM): 4 GB", form.vgaInfoTextBox.Text)
            Assert.Empty(boxes.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub WithoutMobileBroadbandTheWwanBoxSaysNo()
        ' No WMI_REPOSITORY is set here, so the searcher reads wmi-repository.txt beside its
        ' assembly.
        Using boxes As New MessageBoxCloser(), form As New IT_Save.Form1()
            ShowAndSettle(form)

            Assert.Equal("No", form.WWantextbox1.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("en-GB")>
    <InlineData("en-US")>
    Public Sub DayCountShowsTheDaysSinceTheLastCheck(cultureName As String)
        ' The program writes its dates as dd/MM/yyyy, and the count holds on a month-first laptop too.
        WithCulture(cultureName,
            Sub()
                Using boxes As New MessageBoxCloser(), form As New IT_Save.Form1()
                    ShowAndSettle(form)
                    ' Formatted under the switched culture; en-GB and en-US both use / as the date
                    ' separator, so the text is day-first either way, and a month-first parse
                    ' would swap day and month.
                    form.LastCheckDateTextBox.Text = DateTime.Today.AddDays(-3).ToString("dd/MM/yyyy")

                    form.Button14.PerformClick()

                    ' Three days back must count as 3, and Label28 shows today in the same
                    ' day-first format.
                    Assert.Equal("3", form.DateCount.Text)
                    Assert.Equal(DateTime.Today.ToString("dd/MM/yyyy"), form.Label28.Text)
                    Assert.Empty(boxes.Shown)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub ClosingHidesTheWindowAndKeepsItRunning()
        ' Minimising is not tested: Mono under Xvfb does not minimise this borderless window.
        Using boxes As New MessageBoxCloser(), form As New IT_Save.Form1()
            ShowAndSettle(form)

            ' Close does not dispose the form: it stays alive and hidden with Timer3 enabled, and
            ' DoEvents lets the closing messages run.
            form.Close()
            Application.DoEvents()

            Assert.False(form.Visible)
            Assert.False(form.IsDisposed)
            Assert.True(form.Timer3.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ExitTakesTheTrayIconDownWithTheWindow()
        ' Left to its finalizer, a shown tray icon keeps the ending process spinning under Mono, or crashes it.
        Using boxes As New MessageBoxCloser(), form As New IT_Save.Form1()
            ShowAndSettle(form)
            Dim iconDisposed As Boolean = False
            ' Attached before the click, since the exit path disposes the icon.
            AddHandler form.NotifyIcon1.Disposed, Sub() iconDisposed = True

            form.Button13.PerformClick()
            Application.DoEvents()

            Assert.True(form.IsDisposed)
            Assert.True(iconDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub ResetClearsTheEmployeeButNotTheDepartment()
        SetEmployee()
        Dim settings As IT_Save.My.MySettings = IT_Save.My.MySettings.Default
        ' Saved first so the stored values hold the employee; the Reload below then reads what the
        ' reset wrote.
        settings.Save()
        Using boxes As New MessageBoxCloser(), form As New IT_Save.Form1()
            ShowAndSettle(form)

            ' PressKeys returns True when Form1 handles Ctrl+Alt+R as a command key.
            Assert.True(PressKeys(form, Keys.Control Or Keys.Alt Or Keys.R))
            settings.Reload()

            Assert.Equal({"", "", "", ""}, {settings.NameEmp, settings.CodeEmp, settings.EmployeeEmail, settings.EmployeePhone})
            Assert.Equal("Finance", settings.EmployeeDepartment)
            Assert.Empty(boxes.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub CtrlAltTOpensTheTestForm()
        Using boxes As New MessageBoxCloser(), form As New IT_Save.Form1()
            ShowAndSettle(form)

            Assert.True(PressKeys(form, Keys.Control Or Keys.Alt Or Keys.T))

            ' Exactly one Test form must be open; it is closed by hand because the Using block
            ' disposes only Form1.
            Dim test As IT_Save.Test = Assert.Single(Application.OpenForms.OfType(Of IT_Save.Test)())
            Assert.True(test.Visible)
            test.Close()
        End Using
    End Sub
End Class
