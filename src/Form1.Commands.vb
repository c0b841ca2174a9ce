Imports System.Management
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    'Menu 
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' Sections run in order, and the first exception jumps to the Catch, so boxes filled
        ' earlier keep their new values and the later ones keep their old text.
        Try
            ' جمع معلومات اللابتوب

            ' Lap Brand & Model
            Dim laptopInformation As ManagementObjectCollection
            Dim laptopSearcher As New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")
            laptopInformation = laptopSearcher.Get()
            For Each obj As ManagementObject In laptopInformation
                ' A missing Manufacturer or Model is Nothing, and ToString then throws, which ends
                ' the whole collection run.
                Dim manufacturer As String = obj("Manufacturer").ToString()
                Dim model As String = obj("Model").ToString()

                ' عرض المعلومات في عناصر واجهة المستخدم
                LaptopBTextBox.Text = $"{manufacturer} {model}"

                ' يُكتفى بأول نتيجة فقط
                Exit For
            Next
            ' CPU
            Dim cpuInformation As ManagementObjectCollection
            Dim cpuSearcher As New ManagementObjectSearcher("SELECT * FROM Win32_Processor")
            cpuInformation = cpuSearcher.Get()

            For Each obj As ManagementObject In cpuInformation
                Dim cpuName As String = obj("Name").ToString()

                ' عرض اسم المعالج في عنصر واجهة المستخدم
                CPUTextBox.Text = cpuName

                ' يُكتفى بأول نتيجة فقط
                Exit For
            Next


            ' RAM
            ' استعلام للحصول على معلومات الرام الكلية
            Dim ramInformation As ManagementObjectCollection
            ' Capacity is reported per module in bytes, so the modules are summed for the total.
            Dim ramSearcher As New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMemory")
            ramInformation = ramSearcher.Get()

            Dim totalRam As ULong = 0

            For Each obj As ManagementObject In ramInformation
                totalRam += CULng(obj("Capacity"))
            Next
            ' Bytes to GB is dividing by 1024^3 and rounding to 2 places, e.g. two 8 GB modules
            ' give 17179869184 / 1073741824 = 16.
            Dim totalRamInGB As Double = Math.Round(totalRam / (1024.0 * 1024.0 * 1024.0), 2)

            ' عرض الرام الكلية في عنصر واجهة المستخدم
            RamTextBox.Text = $"{totalRamInGB.ToString()} GB"


            'Hard
            ' استعلام للحصول على معلومات القرص الصلب
            Dim harddiscInformation As ManagementObjectCollection
            Dim harddiscSearcher As New ManagementObjectSearcher("SELECT * FROM Win32_DiskDrive")
            harddiscInformation = harddiscSearcher.Get()

            Dim harddiscInfoBuilder As New StringBuilder()

            For Each obj As ManagementObject In harddiscInformation
                Dim model As String = obj("Model").ToString()
                ' Each drive's Size in bytes is converted the same way, e.g. 512110190592 bytes
                ' gives 476.94 GB.
                Dim sizeInGb As Double = Math.Round(CULng(obj("Size")) / (1024.0 * 1024.0 * 1024.0), 2)

                ' إضافة المعلومات المطلوبة إلى StringBuilder
                harddiscInfoBuilder.AppendLine($"{model} | {sizeInGb.ToString()} GB")
            Next

            ' عرض المعلومات في عنصر واجهة المستخدم
            HardTextBox.Text = harddiscInfoBuilder.ToString()


            ' Serial Number
            Dim laptopserialInformation As ManagementObjectCollection
            Dim laptopserialSearcher As New ManagementObjectSearcher("SELECT * FROM Win32_BIOS")
            laptopserialInformation = laptopserialSearcher.Get()

            For Each obj As ManagementObject In laptopserialInformation
                Dim serialNumber As String = obj("SerialNumber").ToString()
                SerialLaptop.Text = serialNumber
                ' يُكتفى بأول نتيجة فقط
                Exit For
            Next

            'SeriaRam
            ramInformation = ramSearcher.Get()

            Dim ramInfoBuilder As New StringBuilder()

            For Each obj As ManagementObject In ramInformation
                Dim serialNumber As String = obj("SerialNumber").ToString()
                ' Each module gets its own line of slot and serial, in query order; a module
                ' without a serial or locator throws here.
                Dim slotLocation As String = obj("DeviceLocator").ToString()

                ramInfoBuilder.AppendLine($" {slotLocation} | {serialNumber}")
            Next

            SerialRam.Text = ramInfoBuilder.ToString()

            '-------------------------------------------------------------------------------------------------------------------------
            'serialHard
            Dim hardInformation As ManagementObjectCollection
            Dim hardsearcher As New ManagementObjectSearcher("SELECT * FROM Win32_DiskDrive")
            hardInformation = hardsearcher.Get()

            Dim hardInfoBuilder As New StringBuilder()

            ' Every drive adds exactly one line, so the lines follow the drive order of the size
            ' list; a drive with neither SerialNumber nor PNPDeviceID adds an empty line.
            For Each obj As ManagementObject In hardInformation
                ' استخراج الرقم التسلسلي
                Dim serialNumber As String = ""

                ' التحقق من وجود السيريال
                If obj("SerialNumber") IsNot Nothing Then
                    serialNumber = obj("SerialNumber").ToString()
                ElseIf obj("PNPDeviceID") IsNot Nothing Then
                    serialNumber = obj("PNPDeviceID").ToString()
                End If

                ' إضافة السيريال إلى StringBuilder
                hardInfoBuilder.AppendLine($"{serialNumber}")
            Next

            ' عرض المعلومات في عنصر واجهة المستخدم
            SerialHard.Text = hardInfoBuilder.ToString()
            '--------------------------------------------------------------------------------------------------------------------------------------
            'CPU
            Dim cpuSerialInformation As ManagementObjectCollection
            Dim cpuSerialSearcher As New ManagementObjectSearcher("SELECT * FROM Win32_Processor")
            cpuSerialInformation = cpuSerialSearcher.Get()

            Dim cpuInfoBuilder As New StringBuilder()

            ' A processor without ProcessorId still adds an empty line, one per processor.
            For Each obj As ManagementObject In cpuSerialInformation
                ' استخراج الرقم التسلسلي
                Dim processorId As String = ""

                ' التحقق من وجود السيريال
                If obj("ProcessorId") IsNot Nothing Then
                    processorId = obj("ProcessorId").ToString()
                End If

                ' إضافة السيريال إلى StringBuilder
                cpuInfoBuilder.AppendLine($"{processorId}")
            Next
            ' عرض المعلومات في عنصر واجهة المستخدم
            SerialCPU.Text = cpuInfoBuilder.ToString()
            ' Machine and user names come from the running process, not from WMI.
            LaptopNameText.Text = Environment.MachineName

            UserNameText.Text = Environment.UserName
            GetWWANInfo()
            Dim myForm As New Form1
            ' GetGpuInfo writes only to the box passed in, so the result lands in this form's
            ' vgaInfoTextBox.
            myForm.GetGpuInfo(vgaInfoTextBox)
            myForm.Dispose()
        Catch ex As Exception
            MessageBox.Show("حدث خطأ: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Shows the whole days from the typed last-check date to today.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' Convert.ToDateTime reads the text with the current culture, so 11/10/2023 may be taken
        ' as day-first or month-first; a future date gives a negative count, and a time part is
        ' rounded to the nearest day.
        Try
            ' التحقق من أن المستخدم أدخل تاريخًا في مربع النص
            If LastChecktextbox.Text = "" Then
                MessageBox.Show("الرجاء إدخال تاريخ في مربع النص LastChecktextbox", "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            ' تحويل سلسلة النص إلى DateTime
            Dim lastCheckDate As DateTime = Convert.ToDateTime(LastChecktextbox.Text)

            ' الحصول على تاريخ اليوم
            Dim today As DateTime = DateTime.Today

            ' حساب الفرق بين التاريخين
            Dim difference As TimeSpan = today - lastCheckDate

            ' عرض الفرق بالأيام في مربع رسائل
            Dim daysDifference As Integer = CType(difference.TotalDays, Integer)
            MessageBox.Show("الفرق بين التاريخين هو: " & daysDifference.ToString() & " يوم", "الفرق بالأيام", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As FormatException
            ' التعامل مع خطأ تنسيق التاريخ
            MessageBox.Show("تنسيق التاريخ غير صحيح. الرجاء إدخال التاريخ بتنسيق صالح (مثال: 11/10/2023)", "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            ' التعامل مع الأخطاء الأخرى
            MessageBox.Show("حدث خطأ: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Application.Exit closes every open form, not only this one.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Application.Exit()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' ValidateChildren commits the bound boxes' edits, EndEdit pushes the row into the DataSet,
    ''' and only then does UpdateAll write it; a different order would leave the last edit unsaved.
    ''' </summary>
    Private Sub LaptopsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LaptopsBindingNavigatorSaveItem.Click
        Me.ValidateChildren()
        Me.LaptopsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._IT_SaveDataSet)

    End Sub

    ''' <summary>
    ''' Same save order for the check records, which use their own DataSet and manager pair.
    ''' </summary>
    Private Sub LaptopCheckBindingNavigatorSaveItem1_Click(sender As Object, e As EventArgs) Handles LaptopCheckBindingNavigatorSaveItem1.Click
        Me.ValidateChildren()
        Me.LaptopCheckBindingSource1.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me._IT_SaveDataSet1)

    End Sub

    ''' <summary>
    ''' Same day count as Button12, from the dd/MM/yyyy date the program writes, shown in DateCount
    ''' and Label28 rather than a message box.
    ''' </summary>
    Private Sub Button14_Click_1(sender As Object, e As EventArgs) Handles Button14.Click
        Try
            ' التحقق من أن المستخدم أدخل تاريخًا في مربع النص
            If LastCheckDateTextBox.Text = "" Then
                MessageBox.Show("الرجاء إدخال تاريخ في مربع النص LastChecktextbox", "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            ' تحويل سلسلة النص إلى DateTime
            Dim lastCheckDate As DateTime = DateTime.ParseExact(LastCheckDateTextBox.Text, "dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)

            ' الحصول على تاريخ اليوم
            Dim today As DateTime = DateTime.Today

            ' حساب الفرق بين التاريخين
            Dim difference As TimeSpan = today - lastCheckDate

            ' عرض الفرق بالأيام في مربع نصي مخصص
            Dim daysDifference As Integer = CType(difference.TotalDays, Integer)
            Label28.Text = today.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
            DateCount.Text = daysDifference.ToString()

        Catch ex As FormatException
            ' التعامل مع خطأ تنسيق التاريخ
            MessageBox.Show("تنسيق التاريخ غير صحيح. الرجاء إدخال التاريخ بتنسيق صالح (مثال: 11/10/2023)", "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            ' التعامل مع الأخطاء الأخرى
            MessageBox.Show("حدث خطأ: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Hiding keeps the process and its timers running.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Clears the stored employee details and starts a fresh copy of the program.
    ''' </summary>
    Private Sub RestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestToolStripMenuItem.Click

        My.Settings.NameEmp = ""
        My.Settings.CodeEmp = ""
        My.Settings.EmployeeEmail = ""
        My.Settings.EmployeePhone = ""
        ' Save must come before the new process starts, or it would read the old values.
        My.Settings.Save()

        ' Path of the running executable, used to start a new copy of it.
        Dim AppPath As String = Application.ExecutablePath

        ' The new copy starts before this one closes; if Start throws, this instance stays open.
        Try
            ' إعادة تشغيل التطبيق
            System.Diagnostics.Process.Start(AppPath)

            ' إغلاق التطبيق الحالي
            Application.Exit()
        Catch ex As Exception
            MessageBox.Show("حدث خطأ عند إعادة تشغيل البرنامج: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Opens the Test form, whose button adds the program to the startup folder.
    ''' </summary>
    Private Sub TestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TestToolStripMenuItem.Click
        Test.Show()
    End Sub

    ''' <summary>
    ''' Opens a WhatsApp chat link with the default handler for web addresses.
    ''' </summary>
    Private Sub EngBravinorDorlenoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EngBravinorDorlenoToolStripMenuItem.Click
        ' EscapeDataString keeps spaces and & in the message from breaking the query string; an
        ' empty message gives an empty text parameter.
        Try
            ' رقم الهاتف الذي تريد فتح محادثة معه
            Dim phoneNumber As String = "200000000000"

            ' نص الرسالة التي تريد إرسالها (إن وجدت)
            Dim messageText As String = ""

            ' إنشاء رابط واتساب
            Dim whatsappUrl As String = $"https://api.whatsapp.com/send?phone={phoneNumber}&text={Uri.EscapeDataString(messageText)}"

            ' فتح الرابط في متصفح الإنترنت
            Process.Start(whatsappUrl)
        Catch ex As Exception
            MessageBox.Show("حدث خطأ عند محاولة فتح واتساب: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Restarts the program the same way as the reset menu, without clearing any settings.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Dim AppPath As String = Application.ExecutablePath

        Try
            ' إعادة تشغيل التطبيق
            System.Diagnostics.Process.Start(AppPath)

            ' إغلاق التطبيق الحالي
            Application.Exit()
        Catch ex As Exception
            MessageBox.Show("حدث خطأ عند إعادة تشغيل البرنامج: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Only adapters with a NetConnectionID are looked at, and a name counts as mobile broadband
    ''' when it contains one of the listed words, case-insensitively.
    ''' </summary>
    Public Function GetWWANInfo() As String
        Dim wwanInfoBuilder As New StringBuilder()

        Try
            Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_NetworkAdapter WHERE NetConnectionID IS NOT NULL")
            Dim results As ManagementObjectCollection = searcher.Get()

            Dim foundAnyWWAN As Boolean = False

            For Each result As ManagementObject In results
                ' An adapter without a Name throws here, and the error text is returned instead of
                ' shown.
                Dim adapterName As String = result("Name").ToString()

                If adapterName.IndexOf("WWAN", StringComparison.OrdinalIgnoreCase) >= 0 OrElse
               adapterName.IndexOf("LTE", StringComparison.OrdinalIgnoreCase) >= 0 OrElse
               adapterName.IndexOf("4G", StringComparison.OrdinalIgnoreCase) >= 0 OrElse
               adapterName.IndexOf("5G", StringComparison.OrdinalIgnoreCase) >= 0 OrElse
               adapterName.IndexOf("Mobile Broadband", StringComparison.OrdinalIgnoreCase) >= 0 Then

                    wwanInfoBuilder.AppendLine($"--------------------")
                    wwanInfoBuilder.AppendLine($"اسم الشريحة: {adapterName}")

                    foundAnyWWAN = True
                End If
                WWantextbox1.Text = wwanInfoBuilder.ToString()
            Next

            ' "No" is written only when no adapter name matched.
            If Not foundAnyWWAN Then
                WWantextbox1.Text = "No"
            End If

            Return wwanInfoBuilder.ToString()
        Catch ex As Exception
            Return $"حدث خطأ أثناء استخراج معلومات شريحة WWAN: {ex.Message}"
        End Try
    End Function


    ''' <summary>
    ''' Lists the count of video controllers and then each name with its memory.
    ''' </summary>
    Public Sub GetGpuInfo(vgaInfoTextBox As TextBox)
        Dim gpuInfoBuilder As New StringBuilder()
        Dim vgaCount As Integer = 0 ' متغير لتخزين عدد كروت الشاشة

        Try
            Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_VideoController")
            Dim results As ManagementObjectCollection = searcher.Get()

            ' حساب عدد كروت الشاشة وإضافته إلى النتيجة
            vgaCount = results.Count
            gpuInfoBuilder.AppendLine($"Count Vga: {vgaCount.ToString()}")

            For Each result As ManagementObject In results
                Dim vgaName As String = result("Name").ToString()
                ' إضافة السطر الجديد للفصل بين المعلومات
                gpuInfoBuilder.AppendLine("---")

                gpuInfoBuilder.AppendLine($"VGA Name: {vgaName}")

                Dim adapterRAM As ULong = CULng(result("AdapterRAM"))  ' تحويل البايت إلى غيغابايت
                ' Bytes to GB, rounded to 2 places, e.g. 2147483648 bytes gives 2.
                Dim sizeInGB As Double = Math.Round(adapterRAM / (1024.0 * 1024.0 * 1024.0), 2)

                gpuInfoBuilder.AppendLine($"Size (VRAM): {sizeInGB.ToString()} GB")
            Next
            vgaInfoTextBox.Text = gpuInfoBuilder.ToString()
        Catch ex As Exception
            ' On failure the box shows the error instead of a partial list.
            vgaInfoTextBox.Text = $"حدث خطأ أثناء استخراج معلومات كرت الشاشة: {ex.Message}"
        End Try
    End Sub


    ''' <summary>
    ''' Same GPU read as in Button11, writing into this form's box.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' إحضار معلومات VGA
        Dim myForm As New Form1
        myForm.GetGpuInfo(vgaInfoTextBox)
        myForm.Dispose()
    End Sub

    ''' <summary>
    ''' Restarts the program in the same way as Timer2.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Dim AppPath As String = Application.ExecutablePath

        Try
            ' إعادة تشغيل التطبيق
            System.Diagnostics.Process.Start(AppPath)

            ' إغلاق التطبيق الحالي
            Application.Exit()
        Catch ex As Exception
            MessageBox.Show("حدث خطأ عند إعادة تشغيل البرنامج: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The base Dispose in Finally runs even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
                ' Mono's NotifyIcon does not join the container it is made with; left to its finalizer,
                ' a shown tray icon keeps the ending process spinning or crashes it.
                NotifyIcon1.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
