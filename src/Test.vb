Imports System.IO
Imports System.Net.NetworkInformation
Imports Microsoft.Win32
Imports System.Management
Imports System.Drawing.Printing
Imports IWshRuntimeLibrary

Public Class Test
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        Try
            ' تحديد مجلد بدء تشغيل Windows
            Dim startupFolderPath As String = Environment.GetFolderPath(Environment.SpecialFolder.Startup)
            Dim appPath As String = Application.ExecutablePath
            Dim shortcutName As String = "IT-Save.lnk"

            ' مسار الاختصار
            Dim shortcutPath As String = Path.Combine(startupFolderPath, shortcutName)

            ' إنشاء كائن الاختصار
            Dim shell As New WshShell()
            ' The .lnk extension makes CreateShortcut return a file shortcut, so the cast to
            ' IWshShortcut holds.
            Dim shortcut As IWshShortcut = CType(shell.CreateShortcut(shortcutPath), IWshShortcut)

            ' تعيين خصائص الاختصار
            shortcut.TargetPath = appPath ' المسار الذي سيُشغله الاختصار
            ' Nothing is written to disk until Save; an existing shortcut with the same name is
            ' overwritten, so repeated clicks leave one entry.
            shortcut.Save() ' حفظ الاختصار

            MessageBox.Show("تم إضافة البرنامج إلى قائمة التشغيل التلقائي بنجاح.", "نجاح", MessageBoxButtons.OK, MessageBoxIcon.Information)


        Catch ex As Exception
            MessageBox.Show("حدث خطأ عند إنشاء الاختصار: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Test_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


End Class
