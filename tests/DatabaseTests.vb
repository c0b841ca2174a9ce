Imports IT_Save._IT_SaveDataSetTableAdapters

''' <summary>
''' Registration, periodic checks and saving, through Form1 against the SQL Server stand-in.
''' </summary>
Public Class DatabaseTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own server process and
    ''' database file, with the connection string in settings pointed at it until Dispose.
    ''' </summary>
    Private ReadOnly server As New SqlServerStandIn()
    ''' <summary>
    ''' Read once, in the runner's culture, before any WithCulture call, so every date assertion
    ''' compares against the same text.
    ''' </summary>
    Private ReadOnly today As String = DateTime.Today.ToString("dd/MM/yyyy")

    Public Sub New()
        ' The variable is process-wide, so every Form1 in these tests reads the same hardware,
        ' including the serial TEST-SERIAL-1 checked below.
        Environment.SetEnvironmentVariable("WMI_REPOSITORY", DataFile("wmi-two-disks.txt"))
        SetEmployee()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Dispose()
        ' Cleared so that later tests read wmi-repository.txt beside the searcher's assembly
        ' unless they set their own file.
        Environment.SetEnvironmentVariable("WMI_REPOSITORY", Nothing)
    End Sub

    ''' <summary>Starts Form1 as the program does and closes it again; returns the boxes shown.</summary>
    Private Shared Function LoadForm1() As List(Of String)
        ' The closer is made before the form so that boxes opened during Load are closed too; the
        ' returned list stays usable after both are disposed.
        Using boxes As New MessageBoxCloser(), form As New IT_Save.Form1()
            ShowAndSettle(form)
            Return boxes.Shown
        End Using
    End Function

    ''' <summary>
    ''' Needs an existing Laptops row, so a LoadForm1 call must come first; on an empty table
    ''' laptops(0) throws.
    ''' </summary>
    Private Shared Sub SetLastCheckDate(value As String)
        Dim adapter As New LaptopsTableAdapter()
        Dim laptops As IT_Save._IT_SaveDataSet.LaptopsDataTable = adapter.GetData()
        laptops(0).LastCheckDate = value
        adapter.Update(laptops)
    End Sub

    <Fact>
    Public Sub FirstLoadRegistersTheLaptopOnce()
        Using boxes As New MessageBoxCloser(), form As New IT_Save.Form1()
            ShowAndSettle(form)

            Dim row As IT_Save._IT_SaveDataSet.LaptopsRow = Assert.Single(New LaptopsTableAdapter().GetData())
            Assert.Equal({"Mona Adel", "E-104", "0100000000", "mona@example.com", "Finance"},
                         {row.EmployeeName, row.EmployeeCode, row.EmployeePhone, row.EmployeeEmail, row.EmployeeDepartment})
            Assert.Equal({form.LaptopBTextBox.Text, form.LaptopNameText.Text, form.UserNameText.Text, form.SerialLaptop.Text,
                          form.CPUTextBox.Text, form.RamTextBox.Text, form.HardTextBox.Text, form.SerialCPU.Text,
                          form.SerialRam.Text, form.SerialHard.Text, form.vgaInfoTextBox.Text, form.WWantextbox1.Text},
                         {row.LaptopBrand, row.LaptopName, row.LaptopUser, row.LaptopSerial, row.CPU, row.Ram, row.Hard,
                          row.CPUSerial, row.RamSerial, row.HardSerial, row.VGA, row.WWan})
            Assert.Equal("TEST-SERIAL-1", row.LaptopSerial)
            ' A first registration stamps the receipt, first check and last check dates with the
            ' same day.
            Assert.Equal({today, today, today}, {row.DateReceipt, row.FirestCheckDate, row.LastCheckDate})
            Assert.Equal({"No", "No"}, {row.BackGround, row.SendMail})
        End Using

        ' A second load on the same day must neither add a Laptops row nor record a check.
        LoadForm1()

        Assert.Single(New LaptopsTableAdapter().GetData())
        Assert.Empty(New LaptopCheckTableAdapter().GetData())
    End Sub

    <Theory>
    <InlineData("en-GB")>
    <InlineData("de-DE")>
    Public Sub LoadTwoOrMoreDaysAfterTheLastCheckRecordsACheck(cultureName As String)
        ' A laptop whose culture writes dates with another separator still stores dd/MM/yyyy.
        WithCulture(cultureName, Sub() LoadForm1())
        SetLastCheckDate(DateTime.Today.AddDays(-3).ToString("dd/MM/yyyy"))

        WithCulture(cultureName, Sub() LoadForm1())

        ' The check row copies the employee, serial and RAM, with DoneCheck "No", and the laptop's
        ' LastCheckDate then moves to today.
        Dim check As IT_Save._IT_SaveDataSet.LaptopCheckRow = Assert.Single(New LaptopCheckTableAdapter().GetData())
        Assert.Equal({"Mona Adel", "TEST-SERIAL-1", "12 GB", "No", today},
                     {check.EmployeeName, check.LaptopSerial, check.Ram, check.DoneCheck, check.LastCheckDate})
        Assert.Equal(today, Assert.Single(New LaptopsTableAdapter().GetData()).LastCheckDate)
    End Sub

    <Fact>
    Public Sub LoadOneDayAfterTheLastCheckRecordsNothing()
        LoadForm1()
        ' One day is just below the two days the checks need, so nothing is recorded and the
        ' stored date stays as written.
        Dim yesterday As String = DateTime.Today.AddDays(-1).ToString("dd/MM/yyyy")
        SetLastCheckDate(yesterday)

        LoadForm1()

        Assert.Empty(New LaptopCheckTableAdapter().GetData())
        Assert.Equal(yesterday, Assert.Single(New LaptopsTableAdapter().GetData()).LastCheckDate)
    End Sub

    <Fact>
    Public Sub ALastCheckDateNotInDayMonthYearShowsTheFormatMessage()
        LoadForm1()
        ' A year-first value does not fit dd/MM/yyyy, so Load is expected to show a box naming
        ' that format and record no check.
        SetLastCheckDate("2026-12-01")

        Dim shown As List(Of String) = LoadForm1()

        Assert.Contains(shown, Function(text) text.Contains("dd/MM/yyyy"))
        Assert.Empty(New LaptopCheckTableAdapter().GetData())
    End Sub

    <Fact>
    Public Sub NavigatorSavesReachTheDatabase()
        LoadForm1()
        SetLastCheckDate(DateTime.Today.AddDays(-2).ToString("dd/MM/yyyy"))
        ' Two days back, this load records one check row for the delete below to remove; the next
        ' Form1 then loads with today's LastCheckDate and adds none.
        LoadForm1()
        Using boxes As New MessageBoxCloser(), form As New IT_Save.Form1()
            ShowAndSettle(form)

            form.EmployeePhoneTextBox.Text = "0122222222"
            form.LaptopsBindingNavigatorSaveItem.PerformClick()
            ' Removes the current check row from the form's data; the save on the next line
            ' carries that removal to the database.
            form.BindingNavigatorDeleteItem1.PerformClick()
            form.LaptopCheckBindingNavigatorSaveItem1.PerformClick()
        End Using

        Assert.Equal("0122222222", Assert.Single(New LaptopsTableAdapter().GetData()).EmployeePhone)
        Assert.Empty(New LaptopCheckTableAdapter().GetData())
    End Sub

    <Fact>
    Public Sub OnlineCheckIsFalseOnceTheStandInStops()
        ' The Dispose at the end still works: the process has exited and the folder is gone, so it
        ' neither kills nor deletes anything.
        server.Dispose()
        ' As at a new start of the program, no pooled connection is left from earlier tests.
        Data.SqlClient.SqlConnection.ClearAllPools()

        ' The form is never shown, so its Load does not run; the test calls IsSqlServerOnline
        ' directly.
        Using form As New IT_Save.Form1()
            Assert.False(form.IsSqlServerOnline())
        End Using
    End Sub
End Class
