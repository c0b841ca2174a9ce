Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.ComponentModel
Imports System.Management

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Define a private variable to track if an update is in progress
    Private isUpdating As Boolean = False
    ''' <summary>
    ''' Action code handed to SystemParametersInfo in Form1_Load; with it the call sets the desktop
    ''' wallpaper to the file path given.
    ''' </summary>
    Private Const SPI_SETDESKWALLPAPER As Integer = 20

    ''' <summary>
    ''' InitializeComponent must run before any control is touched. Button11 and Button15 also build
    ''' a temporary Form1 through this constructor: its controls exist, but Load is not raised
    ''' because that copy is never shown.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Pressing the window's close button hides the form to the tray instead of closing it, and a
    ''' Task Manager close is turned into a hide too. Closes for other reasons, such as
    ''' Application.Exit, pass through untouched.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Check the CloseReason to determine if the user is trying to close the form
        If e.CloseReason = CloseReason.UserClosing Then
            ' Prevent the form from actually closing
            e.Cancel = True
            ' Minimize the form instead
            Me.Hide()
            ' The tray icon must be made visible before the window disappears, or there would be
            ' nothing left to bring it back with.
            NotifyIcon1.Visible = True
            Me.ShowInTaskbar = False
        End If

        ' Allow the application to close if an update is in progress
        If isUpdating Then
            ' This overrides the Cancel set just above, so while an update is running even a user
            ' close is allowed through and the batch file can replace the executable.
            e.Cancel = False
            Return
        End If

        ' If an update is not in progress, allow normal closing logic
        If e.CloseReason = CloseReason.UserClosing OrElse e.CloseReason = CloseReason.TaskManagerClosing Then
            ' Prevent the form from actually closing
            e.Cancel = True
            ' Minimize the form instead
            Me.Hide()
            NotifyIcon1.Visible = True
            Me.ShowInTaskbar = False
        End If
    End Sub

    ''' <summary>
    ''' Minimizing is handled like closing: the window is hidden and only the tray icon remains.
    ''' </summary>
    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Check if the form is being minimized
        If Me.WindowState = FormWindowState.Minimized Then
            ' Minimize the form to the system tray
            Me.Hide()
            NotifyIcon1.Visible = True
            Me.ShowInTaskbar = False
        End If
    End Sub

    ''' <summary>
    ''' A double click on the tray icon toggles between hidden and shown. ShowInTaskbar stays False
    ''' after a Show here.
    ''' </summary>
    Private Sub notifyIcon1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        ' Handle the MouseDoubleClick event to restore the form
        If Me.Visible Then
            Me.Hide() ' Hide the form if it's currently visible
        Else
            Me.Show() ' Show the form if it's currently hidden
        End If
    End Sub


    ''' <summary>
    ''' The connection is used only as a reachability probe. The Using block closes it again after
    ''' Return True. Only a SqlException maps to False; any other exception reaches the caller,
    ''' which is Form1_Load.
    ''' </summary>
    Public Function IsSqlServerOnline() As Boolean
        Dim connectionString As String = My.Settings.IT_SaveConnectionString

        Using sqlConnection As New SqlConnection(connectionString)
            Try
                ' Open blocks until the server answers or the connection timeout in the connection
                ' string runs out, so an unreachable server delays Load by that long.
                sqlConnection.Open()
                Return True
            Catch ex As SqlException
                Return False
            End Try
        End Using
    End Function


    ''' <summary>
    ''' Load gathers the hardware details, then, if the database answers, either creates this
    ''' machine's laptop record or logs a periodic check. Last, it may set the wallpaper.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Label29.Text = "V " & My.Application.Info.Version.ToString()
        ' Runs the full hardware collection first, because every record filled below copies its
        ' values from those boxes.
        Button11.PerformClick()

        ' With no database, nothing is loaded or saved, and Timer2 later restarts the program to
        ' try again.
        If IsSqlServerOnline() = True Then

            ' Both tables are filled before the binding sources are filtered or given new rows.
            ' The two fills use separate DataSets, so each save below touches only its own table.
            Me.LaptopsTableAdapter.Fill(Me._IT_SaveDataSet.Laptops)

            Me.LaptopCheckTableAdapter1.Fill(Me._IT_SaveDataSet1.LaptopCheck)


            'التحقق من وجود اسم الموظف في الإعدادات
            If My.Settings.NameEmp = "" Then
                ' No stored employee name means the login has not been done. ShowDialog blocks
                ' Load until LoginForm1 closes, and Load then skips straight to the wallpaper
                ' step.
                Me.Hide()
                LoginForm1.ShowDialog()
            Else

                ' Set before CheckForUpdates so its WebClient downloads negotiate TLS 1.2.
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

                ' Runs synchronously up to the start of the file download. The download itself
                ' finishes later through UpdateDownloadCompleted.
                CheckForUpdates()

                LaptopsBindingSource.RemoveFilter()
                ' Keeps only the row whose LaptopSerial equals this machine's BIOS serial. Single
                ' quotes are doubled so the serial stays a literal, e.g. AB'1 becomes 'AB''1'.
                LaptopsBindingSource.Filter = "LaptopSerial = '" & SerialLaptop.Text.Replace("'", "''") & "'"
                ' The number of grid rows left after filtering decides the branch: "0" means this
                ' machine has no record yet.
                CountDataGV.Text = LaptopsDataGridView.RowCount

                If CountDataGV.Text = "0" Then

                    ' Adds a new row to LaptopsBindingSource, and the bound boxes now edit that
                    ' row, so every assignment below lands in the new record.
                    BindingNavigatorAddNewItem.PerformClick()
                    EmployeeNameTextBox.Text = My.Settings.NameEmp
                    EmployeeCodeTextBox.Text = My.Settings.CodeEmp
                    EmployeePhoneTextBox.Text = My.Settings.EmployeePhone
                    EmployeeEmailTextBox.Text = My.Settings.EmployeeEmail
                    EmployeeDepartmentTextBox.Text = My.Settings.EmployeeDepartment
                    ' All dates are stored as dd/MM/yyyy with the invariant culture, the exact
                    ' form that ParseExact below and Button14 read back.
                    DateReceiptTextBox.Text = DateTime.Today.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
                    FirestCheckDateTextBox.Text = DateTime.Today.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
                    LastCheckDateTextBox.Text = DateTime.Today.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
                    ' These copy from the boxes that Button11 filled at the top of Load.
                    LaptopBrandTextBox.Text = LaptopBTextBox.Text
                    LaptopNameTextBox.Text = LaptopNameText.Text
                    LaptopUserTextBox.Text = UserNameText.Text
                    LaptopSerialTextBox.Text = SerialLaptop.Text
                    CPUTextBox1.Text = CPUTextBox.Text
                    RamTextBox1.Text = RamTextBox.Text
                    HardTextBox1.Text = HardTextBox.Text
                    CPUSerialTextBox.Text = SerialCPU.Text
                    RamSerialTextBox.Text = SerialRam.Text
                    HardSerialTextBox.Text = SerialHard.Text
                    VgaTaxt.Text = vgaInfoTextBox.Text
                    WwanTextBox2.Text = WWantextbox1.Text
                    ' A new record starts with the wallpaper flag at "No", so the step at the end
                    ' of Load does nothing on a first registration.
                    BackGroundTextBox3.Text = "No"
                    SendTextBox4.Text = "No"

                    ' Same order as the save button: commit the box edits, end the row edit, then
                    ' write the DataSet.
                    Me.ValidateChildren()
                    Me.LaptopsBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me._IT_SaveDataSet)
                Else

                    Try
                        ' An empty stored date shows the message and leaves Load at once, which
                        ' also skips the wallpaper step.
                        If LastCheckDateTextBox.Text = "" Then
                            MessageBox.Show("الرجاء إدخال تاريخ في مربع النص LastChecktextbox", "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If

                        ' تحديد تنسيق التاريخ الذي سيتم تحليله
                        Dim format As String = "dd/MM/yyyy"
                        ' محاولة تحليل التاريخ مع تحديد التنسيق والـ provider
                        Dim enteredDate As DateTime = DateTime.ParseExact(LastCheckDateTextBox.Text, format, System.Globalization.CultureInfo.InvariantCulture)
                        ' حساب الفرق بين اليوم وتاريخ الادخال
                        Dim timeDifence As TimeSpan = DateTime.Today - enteredDate
                        ' Both dates are at midnight, so TotalDays is a whole number. For example,
                        ' 01/03/2024 read on 04/03/2024 gives 3.
                        Dim timeDifenceint As Integer = timeDifence.TotalDays
                        DateCount.Text = timeDifenceint.ToString()

                    Catch ex As FormatException
                        ' التعامل مع خطأ تنسيق التاريخ
                        MessageBox.Show("تنسيق التاريخ غير صحيح. الرجاء إدخال التاريخ بتنسيق dd/MM/yyyy", "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Catch ex As Exception
                        ' التعامل مع أي استثناء آخر
                        MessageBox.Show("حدث خطأ: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try

                    ' The text is converted to a number for the comparison. A gap of 2 days or
                    ' more, e.g. 3, logs a new check; 0 or 1 does nothing.
                    If DateCount.Text >= Val("2") Then

                        ' Adds a row to the check table's binding source, so the boxes ending in
                        ' 01 fill a new check record.
                        BindingNavigatorAddNewItem1.PerformClick()
                        EmployeeNameTextBox01.Text = My.Settings.NameEmp
                        EmployeeCodeTextBox01.Text = My.Settings.CodeEmp
                        EmployeePhoneTextBox01.Text = My.Settings.EmployeePhone
                        EmployeeEmailTextBox01.Text = My.Settings.EmployeeEmail
                        EmployeeDepartmentTextBox01.Text = My.Settings.EmployeeDepartment
                        ' The check record is dated today, in the same stored format.
                        LastCheckDateTextBox01.Text = DateTime.Today.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
                        LaptopBrandTextBox01.Text = LaptopBTextBox.Text
                        LaptopNameTextBox01.Text = LaptopNameText.Text
                        LaptopUserTextBox01.Text = UserNameText.Text
                        LaptopSerialTextBox01.Text = SerialLaptop.Text
                        CPUTextBox01.Text = CPUTextBox.Text
                        RamTextBox01.Text = RamTextBox.Text
                        HardTextBox01.Text = HardTextBox.Text
                        CPUSerialTextBox01.Text = SerialCPU.Text
                        RamSerialTextBox01.Text = SerialRam.Text
                        HardSerialTextBox01.Text = SerialHard.Text
                        DoneBox5.Text = "No"
                        VgaBox6.Text = vgaInfoTextBox.Text
                        WwanBox7.Text = WWantextbox1.Text


                        ' The check record is saved before the laptop row changes, so each check
                        ' keeps the hardware values read on that run.
                        Me.ValidateChildren()
                        Me.LaptopCheckBindingSource1.EndEdit()
                        Me.TableAdapterManager1.UpdateAll(Me._IT_SaveDataSet1)

                        ' The laptop's last-check date moves to today and is saved. The next start
                        ' then counts days from this check, not from the first one.
                        LastCheckDateTextBox.Text = DateTime.Today.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
                        Me.ValidateChildren()
                        Me.LaptopsBindingSource.EndEdit()
                        Me.TableAdapterManager.UpdateAll(Me._IT_SaveDataSet)

                    End If
                End If
            End If
        Else
            ' Timer2's tick starts a new copy of the program and exits this one.
            Timer2.Start()
        End If

        ' This holds the flag of the filtered laptop record, or "No" for one created on this run.
        ' Only the exact text "Yes" changes the wallpaper.
        If BackGroundTextBox3.Text = "Yes" Then

            ' اسم الصورة
            Dim imageName As String = "telradex.png"
            ' الحصول على الصورة من resources
            Dim bmp As Bitmap = My.Resources.telradex_desktop_logo_navy
            ' تحديد مسار مؤقت لحفظ الصورة
            Dim tempPath As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), imageName)
            ' حفظ الصورة في مسار مؤقت
            bmp.Save(tempPath, Drawing.Imaging.ImageFormat.Bmp)
            ' تغيير خلفية سطح المكتب
            SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, tempPath, SPIF_UPDATEINIFILE Or SPIF_SENDCHANGE)
            ' حذف الصورة المؤقتة بعد تغيير الخلفية إذا لزم الأمر
            IO.File.Delete(tempPath)
        End If

    End Sub
    ''' <summary>
    ''' Reads two addresses from settings. One returns the download link as text and the other the
    ''' latest version as text. A download starts only when the version text differs from this
    ''' build.
    ''' </summary>
    Private Sub CheckForUpdates()
        Try
            Dim versionUrl As String = My.Settings.versionUrl
            Dim updateUrlPastebinUrl As String = My.Settings.updateUrlPastebinUrl
            ' Fixed file name in the program folder. UpdateDownloadCompleted looks for the same
            ' name.
            Dim updateFilePath As String = Path.Combine(Application.StartupPath, "IT-Save_new.exe")

            Using webClient As New System.Net.WebClient()
                ' A blank or whitespace-only reply shows the message and stops the check without
                ' reading the version.
                Dim updateUrl As String = webClient.DownloadString(updateUrlPastebinUrl)

                ' تحقق من أن الرابط تم تنزيله بنجاح
                If String.IsNullOrWhiteSpace(updateUrl) Then
                    MessageBox.Show("لم يتم العثور على رابط التحديث. الرجاء المحاولة لاحقاً.", "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End If

                Dim latestVersion As String = webClient.DownloadString(versionUrl)
                Dim currentVersion As String = Application.ProductVersion

                If latestVersion <> currentVersion Then
                    ' The handler is attached before the download starts so the completion is
                    ' never missed. It is raised later on the UI thread.
                    AddHandler webClient.DownloadFileCompleted, AddressOf UpdateDownloadCompleted
                    webClient.DownloadFileAsync(New Uri(updateUrl), updateFilePath)
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show("حدث خطأ أثناء البحث عن تحديثات: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Runs after the asynchronous download. An error only shows a message. On success, a batch
    ''' script swaps the files while this process exits.
    ''' </summary>
    Private Sub UpdateDownloadCompleted(sender As Object, e As AsyncCompletedEventArgs)
        If e.Error IsNot Nothing Then
            MessageBox.Show($"حدث خطأ أثناء تنزيل التحديث: {e.Error.Message}", "خطأ في التحديث", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' These paths must match the name used in CheckForUpdates and the installed executable
            ' name, or the batch script moves the wrong file.
            Dim newFilePath As String = Path.Combine(Application.StartupPath, "IT-Save_new.exe")
            Dim oldFilePath As String = Path.Combine(Application.StartupPath, "IT-Save.exe")
            Dim updateBatPath As String = Path.Combine(Application.StartupPath, "update.bat")

            ' If the downloaded file is missing, nothing happens and the program keeps running the
            ' current version.
            If File.Exists(newFilePath) Then
                ' إيقاف العملية الأصلية وتحديث التطبيق

                ' تعيين المتغير isUpdating إلى True لإخبار النظام بأن التحديث جاري
                isUpdating = True

                ' Create a batch file to handle the update process
                Dim batchContent As String = $"@echo off{Environment.NewLine}" &
                                             $"timeout /t 2{Environment.NewLine}" &
                                             $"ren ""{oldFilePath}"" ""IT-Save.bak""{Environment.NewLine}" &
                                             $"move ""{newFilePath}"" ""{oldFilePath}""{Environment.NewLine}" &
                                             $"del ""{Path.Combine(Application.StartupPath, "IT-Save.bak")}""{Environment.NewLine}" &
                                             $"start """" ""{oldFilePath}""{Environment.NewLine}" &
                                             $"del ""{updateBatPath}"""
                ' Any earlier update.bat is overwritten. The script waits 2 seconds for this
                ' process to end, renames the old executable, moves the new one into place,
                ' deletes the backup, starts the new copy and deletes itself.
                File.WriteAllText(updateBatPath, batchContent)

                ' Start the batch file to update the application
                Process.Start(updateBatPath)

                ' Close the application so the batch file can replace the executable
                Application.Exit()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Buttons 1 to 10 each refresh one box with the same WMI read as the matching section of
    ''' Button11, with their own error message.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' استعلام WMI  للحصول على معلومات الكمبيوتر
            Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")
            Dim queryCollection As ManagementObjectCollection = searcher.Get()
            ' The box is cleared first, so a failing read or an empty result leaves it empty
            ' rather than showing the old value.
            LaptopBTextBox.Text = ""
            ' استخراج الماركة والموديل
            For Each mo As ManagementObject In queryCollection
                Dim manufacturer As String = mo("Manufacturer").ToString()
                Dim model As String = mo("Model").ToString()
                Dim txt As String = manufacturer & " " & model
                LaptopBTextBox.Text = txt
                Exit For
            Next
        Catch ex As Exception
            MessageBox.Show("حدث خطأ: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            ' استعلام WMI للحصول على معلومات المعالج
            Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_Processor")
            Dim queryCollection As ManagementObjectCollection = searcher.Get()
            ' Cleared first for the same reason, and only the first processor's name is kept.
            CPUTextBox.Text = ""
            ' استخراج الاسم
            For Each mo As ManagementObject In queryCollection
                Dim name As String = mo("Name").ToString()

                CPUTextBox.Text = name

                Exit For
            Next
        Catch ex As Exception
            MessageBox.Show("حدث خطأ: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            ' استعلام WMI للحصول على معلومات الذاكرة
            Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMemory")
            Dim queryCollection As ManagementObjectCollection = searcher.Get()
            ' استخراج السعة
            Dim totalCapacity As ULong = 0

            For Each mo As ManagementObject In queryCollection
                ' استخراج السعة
                Dim capacity As ULong = CULng(mo("Capacity"))
                totalCapacity += capacity
            Next

            ' تحويل السعة من بايت إلى جيجابايت
            Dim capacityGB As Double = Math.Round(totalCapacity / (1024 ^ 3), 2)
            ' 1024 ^ 3 is a Double power, so the result matches Button11, e.g. 17179869184 bytes
            ' gives 16 GB. This box is not cleared first, so a failure keeps its old text.
            RamTextBox.Text = capacityGB.ToString() & " GB"

        Catch ex As Exception
            MessageBox.Show("حدث خطأ: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            ' استعلام WMI لجمع معلومات أقراص التخزين
            Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_DiskDrive")
            Dim queryCollection As ManagementObjectCollection = searcher.Get()
            ' تحويل الحجم من بايت إلى جيجابايت
            Dim sb As New System.Text.StringBuilder()

            For Each mo As ManagementObject In queryCollection
                Dim model As String = mo("Model").ToString()
                ' Each drive adds one line with its model and size, in query order.
                Dim sizeGB As Double = Math.Round(CULng(mo("Size")) / (1024 ^ 3), 2)
                sb.AppendLine($"{model} | {sizeGB.ToString()} GB")
            Next

            ' تعيين النص الناتج إلى TextBox
            HardTextBox.Text = sb.ToString()

        Catch ex As Exception
            MessageBox.Show("حدث خطأ: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try
            ' استعلام WMI للحصول على معلومات BIOS
            Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_BIOS")
            Dim queryCollection As ManagementObjectCollection = searcher.Get()
            ' Cleared first, and only the first BIOS entry's serial is kept.
            SerialLaptop.Text = ""
            ' استخراج الرقم التسلسلي
            For Each mo As ManagementObject In queryCollection
                Dim serialNumber As String = mo("SerialNumber").ToString()
                SerialLaptop.Text = (serialNumber)
                Exit For
            Next
        Catch ex As Exception
            MessageBox.Show("حدث خطأ: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            ' استعلام WMI للحصول على معلومات الذاكرة
            Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMemory")
            Dim queryCollection As ManagementObjectCollection = searcher.Get()
            ' استخراج الأرقام التسلسلية
            Dim sb As New System.Text.StringBuilder()

            For Each mo As ManagementObject In queryCollection
                ' Each memory module adds one line of slot and serial. A missing value throws and
                ' stops the whole list.
                Dim serialNumber As String = mo("SerialNumber").ToString()
                Dim name As String = mo("DeviceLocator").ToString()
                sb.AppendLine($" {name} | {serialNumber}")
            Next

            ' تعيين النص الناتج إلى TextBox
            SerialRam.Text = sb.ToString()

        Catch ex As Exception
            MessageBox.Show("حدث خطأ: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Try
            ' استعلام WMI للحصول على معلومات الأقراص الصلبة
            Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_DiskDrive")
            Dim queryCollection As ManagementObjectCollection = searcher.Get()

            Dim sb As New System.Text.StringBuilder()

            For Each mo As ManagementObject In queryCollection
                Dim serialNumber As String = ""
                ' A drive with no SerialNumber falls back to its PNPDeviceID, and with neither it
                ' adds an empty line, so the line count matches the drive count.
                If mo("SerialNumber") IsNot Nothing Then
                    serialNumber = mo("SerialNumber").ToString()
                ElseIf mo("PNPDeviceID") IsNot Nothing Then
                    serialNumber = mo("PNPDeviceID").ToString()
                End If

                Dim name As String = mo("Model").ToString()
                sb.AppendLine($"{serialNumber}")
            Next

            SerialHard.Text = sb.ToString()

        Catch ex As Exception
            MessageBox.Show("حدث خطأ: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Try
            ' استعلام WMI للحصول على معلومات وحدات المعالجة المركزية
            Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_Processor")
            Dim queryCollection As ManagementObjectCollection = searcher.Get()

            Dim sb As New System.Text.StringBuilder()

            For Each mo As ManagementObject In queryCollection
                Dim serialNumber As String = ""
                ' A processor without ProcessorId still adds an empty line.
                If mo("ProcessorId") IsNot Nothing Then
                    serialNumber = mo("ProcessorId").ToString()
                End If
                Dim name As String = mo("Name").ToString()
                sb.AppendLine($"{serialNumber}")
            Next

            SerialCPU.Text = sb.ToString()

        Catch ex As Exception
            MessageBox.Show("حدث خطأ: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Try
            ' الحصول على اسم الجهاز
            Dim computerName As String = Environment.MachineName
            ' Taken from the running process, not from WMI.
            LaptopNameText.Text = computerName
        Catch ex As Exception
            MessageBox.Show("حدث خطأ: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Try
            ' الحصول على اسم المستخدم الحالي
            Dim userName As String = Environment.UserName
            ' The account running this process, which may differ from the one typed at login.
            UserNameText.Text = userName
        Catch ex As Exception
            MessageBox.Show("حدث خطأ: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
