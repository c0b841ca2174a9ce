<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LoginForm1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.NameEmpLabel = New System.Windows.Forms.Label()
        Me.NameEmpTextBox = New System.Windows.Forms.TextBox()
        Me.CodeEmpLabel = New System.Windows.Forms.Label()
        Me.CodeEmpTextBox = New System.Windows.Forms.TextBox()
        Me.EmployeePhoneLabel = New System.Windows.Forms.Label()
        Me.EmployeePhoneTextBox = New System.Windows.Forms.TextBox()
        Me.EmployeeEmailLabel = New System.Windows.Forms.Label()
        Me.EmployeeEmailTextBox = New System.Windows.Forms.TextBox()
        Me.EmployeeDepartmentLabel = New System.Windows.Forms.Label()
        Me.EmployeeDepartmentTextBox = New System.Windows.Forms.TextBox()
        Me.OK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'NameEmpLabel
        '
        Me.NameEmpLabel.Location = New System.Drawing.Point(12, 23)
        Me.NameEmpLabel.Name = "NameEmpLabel"
        Me.NameEmpLabel.Size = New System.Drawing.Size(160, 23)
        Me.NameEmpLabel.TabIndex = 0
        Me.NameEmpLabel.Text = "Employee Name:"
        '
        'NameEmpTextBox
        '
        Me.NameEmpTextBox.Location = New System.Drawing.Point(178, 20)
        Me.NameEmpTextBox.Name = "NameEmpTextBox"
        Me.NameEmpTextBox.Size = New System.Drawing.Size(260, 22)
        Me.NameEmpTextBox.TabIndex = 1
        '
        'CodeEmpLabel
        '
        Me.CodeEmpLabel.Location = New System.Drawing.Point(12, 63)
        Me.CodeEmpLabel.Name = "CodeEmpLabel"
        Me.CodeEmpLabel.Size = New System.Drawing.Size(160, 23)
        Me.CodeEmpLabel.TabIndex = 2
        Me.CodeEmpLabel.Text = "Employee Code:"
        '
        'CodeEmpTextBox
        '
        Me.CodeEmpTextBox.Location = New System.Drawing.Point(178, 60)
        Me.CodeEmpTextBox.Name = "CodeEmpTextBox"
        Me.CodeEmpTextBox.Size = New System.Drawing.Size(260, 22)
        Me.CodeEmpTextBox.TabIndex = 3
        '
        'EmployeePhoneLabel
        '
        Me.EmployeePhoneLabel.Location = New System.Drawing.Point(12, 103)
        Me.EmployeePhoneLabel.Name = "EmployeePhoneLabel"
        Me.EmployeePhoneLabel.Size = New System.Drawing.Size(160, 23)
        Me.EmployeePhoneLabel.TabIndex = 4
        Me.EmployeePhoneLabel.Text = "Employee Phone:"
        '
        'EmployeePhoneTextBox
        '
        Me.EmployeePhoneTextBox.Location = New System.Drawing.Point(178, 100)
        Me.EmployeePhoneTextBox.Name = "EmployeePhoneTextBox"
        Me.EmployeePhoneTextBox.Size = New System.Drawing.Size(260, 22)
        Me.EmployeePhoneTextBox.TabIndex = 5
        '
        'EmployeeEmailLabel
        '
        Me.EmployeeEmailLabel.Location = New System.Drawing.Point(12, 143)
        Me.EmployeeEmailLabel.Name = "EmployeeEmailLabel"
        Me.EmployeeEmailLabel.Size = New System.Drawing.Size(160, 23)
        Me.EmployeeEmailLabel.TabIndex = 6
        Me.EmployeeEmailLabel.Text = "Employee Email:"
        '
        'EmployeeEmailTextBox
        '
        Me.EmployeeEmailTextBox.Location = New System.Drawing.Point(178, 140)
        Me.EmployeeEmailTextBox.Name = "EmployeeEmailTextBox"
        Me.EmployeeEmailTextBox.Size = New System.Drawing.Size(260, 22)
        Me.EmployeeEmailTextBox.TabIndex = 7
        '
        'EmployeeDepartmentLabel
        '
        Me.EmployeeDepartmentLabel.Location = New System.Drawing.Point(12, 183)
        Me.EmployeeDepartmentLabel.Name = "EmployeeDepartmentLabel"
        Me.EmployeeDepartmentLabel.Size = New System.Drawing.Size(160, 23)
        Me.EmployeeDepartmentLabel.TabIndex = 8
        Me.EmployeeDepartmentLabel.Text = "Employee Department:"
        '
        'EmployeeDepartmentTextBox
        '
        Me.EmployeeDepartmentTextBox.Location = New System.Drawing.Point(178, 180)
        Me.EmployeeDepartmentTextBox.Name = "EmployeeDepartmentTextBox"
        Me.EmployeeDepartmentTextBox.Size = New System.Drawing.Size(260, 22)
        Me.EmployeeDepartmentTextBox.TabIndex = 9
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(338, 220)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(100, 30)
        Me.OK.TabIndex = 10
        Me.OK.Text = "&OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'LoginForm1
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(458, 266)
        Me.Controls.Add(Me.NameEmpLabel)
        Me.Controls.Add(Me.NameEmpTextBox)
        Me.Controls.Add(Me.CodeEmpLabel)
        Me.Controls.Add(Me.CodeEmpTextBox)
        Me.Controls.Add(Me.EmployeePhoneLabel)
        Me.Controls.Add(Me.EmployeePhoneTextBox)
        Me.Controls.Add(Me.EmployeeEmailLabel)
        Me.Controls.Add(Me.EmployeeEmailTextBox)
        Me.Controls.Add(Me.EmployeeDepartmentLabel)
        Me.Controls.Add(Me.EmployeeDepartmentTextBox)
        Me.Controls.Add(Me.OK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LoginForm1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IT-Save"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents NameEmpLabel As Label
    Friend WithEvents NameEmpTextBox As TextBox
    Friend WithEvents CodeEmpLabel As Label
    Friend WithEvents CodeEmpTextBox As TextBox
    Friend WithEvents EmployeePhoneLabel As Label
    Friend WithEvents EmployeePhoneTextBox As TextBox
    Friend WithEvents EmployeeEmailLabel As Label
    Friend WithEvents EmployeeEmailTextBox As TextBox
    Friend WithEvents EmployeeDepartmentLabel As Label
    Friend WithEvents EmployeeDepartmentTextBox As TextBox
    Friend WithEvents OK As Button
End Class
