''' <summary>
''' Asks for the employee's details on the first start and restarts the program, whose next
''' start registers the laptop under them.
''' </summary>
Public Class LoginForm1

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        ' An empty NameEmp means not registered, so nothing is saved without a name.
        If NameEmpTextBox.Text.Trim() = "" Then
            MessageBox.Show("الرجاء إدخال اسم الموظف", "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        My.Settings.NameEmp = NameEmpTextBox.Text
        My.Settings.CodeEmp = CodeEmpTextBox.Text
        My.Settings.EmployeePhone = EmployeePhoneTextBox.Text
        My.Settings.EmployeeEmail = EmployeeEmailTextBox.Text
        My.Settings.EmployeeDepartment = EmployeeDepartmentTextBox.Text
        My.Settings.Save()

        Try
            ' إعادة تشغيل التطبيق
            System.Diagnostics.Process.Start(Application.ExecutablePath)
            Application.Exit()
        Catch ex As Exception
            MessageBox.Show("حدث خطأ عند إعادة تشغيل البرنامج: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
