Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim EmployeeNameLabel As System.Windows.Forms.Label
        Dim EmployeeCodeLabel As System.Windows.Forms.Label
        Dim EmployeePhoneLabel As System.Windows.Forms.Label
        Dim EmployeeEmailLabel As System.Windows.Forms.Label
        Dim EmployeeDepartmentLabel As System.Windows.Forms.Label
        Dim DateReceiptLabel As System.Windows.Forms.Label
        Dim FirestCheckDateLabel As System.Windows.Forms.Label
        Dim LastCheckDateLabel As System.Windows.Forms.Label
        Dim LaptopBrandLabel As System.Windows.Forms.Label
        Dim LaptopNameLabel As System.Windows.Forms.Label
        Dim LaptopUserLabel As System.Windows.Forms.Label
        Dim LaptopSerialLabel As System.Windows.Forms.Label
        Dim CPULabel As System.Windows.Forms.Label
        Dim RamLabel As System.Windows.Forms.Label
        Dim HardLabel As System.Windows.Forms.Label
        Dim CPUSerialLabel As System.Windows.Forms.Label
        Dim RamSerialLabel As System.Windows.Forms.Label
        Dim HardSerialLabel As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.LaptopBTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CPUTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RamTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.HardTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SerialLaptop = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SerialRam = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SerialHard = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SerialCPU = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.LaptopNameText = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.UserNameText = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.LastChecktextbox = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LaptopCheckBindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton()
        Me.LaptopCheckBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me._IT_SaveDataSet1 = New IT_Save._IT_SaveDataSet()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.LaptopCheckBindingNavigatorSaveItem1 = New System.Windows.Forms.ToolStripButton()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.vgaInfoTextBox = New System.Windows.Forms.TextBox()
        Me.WwanBox7 = New System.Windows.Forms.TextBox()
        Me.SendTextBox4 = New System.Windows.Forms.TextBox()
        Me.LaptopsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._IT_SaveDataSet = New IT_Save._IT_SaveDataSet()
        Me.VgaBox6 = New System.Windows.Forms.TextBox()
        Me.BackGroundTextBox3 = New System.Windows.Forms.TextBox()
        Me.DoneBox5 = New System.Windows.Forms.TextBox()
        Me.WwanTextBox2 = New System.Windows.Forms.TextBox()
        Me.VgaTaxt = New System.Windows.Forms.TextBox()
        Me.WWantextbox1 = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.EmployeeNameTextBox01 = New System.Windows.Forms.TextBox()
        Me.EmployeeCodeTextBox01 = New System.Windows.Forms.TextBox()
        Me.EmployeePhoneTextBox01 = New System.Windows.Forms.TextBox()
        Me.EmployeeEmailTextBox01 = New System.Windows.Forms.TextBox()
        Me.EmployeeDepartmentTextBox01 = New System.Windows.Forms.TextBox()
        Me.DateReceiptTextBox01 = New System.Windows.Forms.TextBox()
        Me.LastCheckDateTextBox01 = New System.Windows.Forms.TextBox()
        Me.LaptopBrandTextBox01 = New System.Windows.Forms.TextBox()
        Me.LaptopNameTextBox01 = New System.Windows.Forms.TextBox()
        Me.LaptopUserTextBox01 = New System.Windows.Forms.TextBox()
        Me.LaptopSerialTextBox01 = New System.Windows.Forms.TextBox()
        Me.CPUTextBox01 = New System.Windows.Forms.TextBox()
        Me.RamTextBox01 = New System.Windows.Forms.TextBox()
        Me.HardTextBox01 = New System.Windows.Forms.TextBox()
        Me.CPUSerialTextBox01 = New System.Windows.Forms.TextBox()
        Me.RamSerialTextBox01 = New System.Windows.Forms.TextBox()
        Me.HardSerialTextBox01 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.DateCount = New System.Windows.Forms.Label()
        Me.CountDataGV = New System.Windows.Forms.Label()
        Me.LaptopsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LaptopsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.LaptopsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.EmployeeNameTextBox = New System.Windows.Forms.TextBox()
        Me.EmployeeCodeTextBox = New System.Windows.Forms.TextBox()
        Me.EmployeePhoneTextBox = New System.Windows.Forms.TextBox()
        Me.EmployeeEmailTextBox = New System.Windows.Forms.TextBox()
        Me.EmployeeDepartmentTextBox = New System.Windows.Forms.TextBox()
        Me.DateReceiptTextBox = New System.Windows.Forms.TextBox()
        Me.FirestCheckDateTextBox = New System.Windows.Forms.TextBox()
        Me.LastCheckDateTextBox = New System.Windows.Forms.TextBox()
        Me.LaptopBrandTextBox = New System.Windows.Forms.TextBox()
        Me.LaptopNameTextBox = New System.Windows.Forms.TextBox()
        Me.LaptopUserTextBox = New System.Windows.Forms.TextBox()
        Me.LaptopSerialTextBox = New System.Windows.Forms.TextBox()
        Me.CPUTextBox1 = New System.Windows.Forms.TextBox()
        Me.RamTextBox1 = New System.Windows.Forms.TextBox()
        Me.HardTextBox1 = New System.Windows.Forms.TextBox()
        Me.CPUSerialTextBox = New System.Windows.Forms.TextBox()
        Me.RamSerialTextBox = New System.Windows.Forms.TextBox()
        Me.HardSerialTextBox = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LaptopsTableAdapter = New IT_Save._IT_SaveDataSetTableAdapters.LaptopsTableAdapter()
        Me.TableAdapterManager = New IT_Save._IT_SaveDataSetTableAdapters.TableAdapterManager()
        Me.LaptopCheckTableAdapter1 = New IT_Save._IT_SaveDataSetTableAdapters.LaptopCheckTableAdapter()
        Me.TableAdapterManager1 = New IT_Save._IT_SaveDataSetTableAdapters.TableAdapterManager()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CallITEngMDorlenoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EngBravinorDorlenoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.RestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        EmployeeNameLabel = New System.Windows.Forms.Label()
        EmployeeCodeLabel = New System.Windows.Forms.Label()
        EmployeePhoneLabel = New System.Windows.Forms.Label()
        EmployeeEmailLabel = New System.Windows.Forms.Label()
        EmployeeDepartmentLabel = New System.Windows.Forms.Label()
        DateReceiptLabel = New System.Windows.Forms.Label()
        FirestCheckDateLabel = New System.Windows.Forms.Label()
        LastCheckDateLabel = New System.Windows.Forms.Label()
        LaptopBrandLabel = New System.Windows.Forms.Label()
        LaptopNameLabel = New System.Windows.Forms.Label()
        LaptopUserLabel = New System.Windows.Forms.Label()
        LaptopSerialLabel = New System.Windows.Forms.Label()
        CPULabel = New System.Windows.Forms.Label()
        RamLabel = New System.Windows.Forms.Label()
        HardLabel = New System.Windows.Forms.Label()
        CPUSerialLabel = New System.Windows.Forms.Label()
        RamSerialLabel = New System.Windows.Forms.Label()
        HardSerialLabel = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LaptopCheckBindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LaptopCheckBindingNavigator1.SuspendLayout()
        CType(Me.LaptopCheckBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._IT_SaveDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LaptopsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._IT_SaveDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LaptopsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LaptopsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LaptopsBindingNavigator.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'EmployeeNameLabel
        '
        EmployeeNameLabel.AutoSize = True
        EmployeeNameLabel.Location = New System.Drawing.Point(19, 17)
        EmployeeNameLabel.Name = "EmployeeNameLabel"
        EmployeeNameLabel.Size = New System.Drawing.Size(112, 16)
        EmployeeNameLabel.TabIndex = 2
        EmployeeNameLabel.Text = "Employee Name:"
        '
        'EmployeeCodeLabel
        '
        EmployeeCodeLabel.AutoSize = True
        EmployeeCodeLabel.Location = New System.Drawing.Point(19, 45)
        EmployeeCodeLabel.Name = "EmployeeCodeLabel"
        EmployeeCodeLabel.Size = New System.Drawing.Size(108, 16)
        EmployeeCodeLabel.TabIndex = 4
        EmployeeCodeLabel.Text = "Employee Code:"
        '
        'EmployeePhoneLabel
        '
        EmployeePhoneLabel.AutoSize = True
        EmployeePhoneLabel.Location = New System.Drawing.Point(19, 73)
        EmployeePhoneLabel.Name = "EmployeePhoneLabel"
        EmployeePhoneLabel.Size = New System.Drawing.Size(114, 16)
        EmployeePhoneLabel.TabIndex = 6
        EmployeePhoneLabel.Text = "Employee Phone:"
        '
        'EmployeeEmailLabel
        '
        EmployeeEmailLabel.AutoSize = True
        EmployeeEmailLabel.Location = New System.Drawing.Point(19, 101)
        EmployeeEmailLabel.Name = "EmployeeEmailLabel"
        EmployeeEmailLabel.Size = New System.Drawing.Size(109, 16)
        EmployeeEmailLabel.TabIndex = 8
        EmployeeEmailLabel.Text = "Employee Email:"
        '
        'EmployeeDepartmentLabel
        '
        EmployeeDepartmentLabel.AutoSize = True
        EmployeeDepartmentLabel.Location = New System.Drawing.Point(19, 129)
        EmployeeDepartmentLabel.Name = "EmployeeDepartmentLabel"
        EmployeeDepartmentLabel.Size = New System.Drawing.Size(145, 16)
        EmployeeDepartmentLabel.TabIndex = 10
        EmployeeDepartmentLabel.Text = "Employee Department:"
        '
        'DateReceiptLabel
        '
        DateReceiptLabel.AutoSize = True
        DateReceiptLabel.Location = New System.Drawing.Point(19, 157)
        DateReceiptLabel.Name = "DateReceiptLabel"
        DateReceiptLabel.Size = New System.Drawing.Size(89, 16)
        DateReceiptLabel.TabIndex = 12
        DateReceiptLabel.Text = "Date Receipt:"
        '
        'FirestCheckDateLabel
        '
        FirestCheckDateLabel.AutoSize = True
        FirestCheckDateLabel.Location = New System.Drawing.Point(19, 185)
        FirestCheckDateLabel.Name = "FirestCheckDateLabel"
        FirestCheckDateLabel.Size = New System.Drawing.Size(116, 16)
        FirestCheckDateLabel.TabIndex = 14
        FirestCheckDateLabel.Text = "Firest Check Date:"
        '
        'LastCheckDateLabel
        '
        LastCheckDateLabel.AutoSize = True
        LastCheckDateLabel.Location = New System.Drawing.Point(19, 213)
        LastCheckDateLabel.Name = "LastCheckDateLabel"
        LastCheckDateLabel.Size = New System.Drawing.Size(108, 16)
        LastCheckDateLabel.TabIndex = 16
        LastCheckDateLabel.Text = "Last Check Date:"
        '
        'LaptopBrandLabel
        '
        LaptopBrandLabel.AutoSize = True
        LaptopBrandLabel.Location = New System.Drawing.Point(19, 241)
        LaptopBrandLabel.Name = "LaptopBrandLabel"
        LaptopBrandLabel.Size = New System.Drawing.Size(91, 16)
        LaptopBrandLabel.TabIndex = 18
        LaptopBrandLabel.Text = "Laptop Brand:"
        '
        'LaptopNameLabel
        '
        LaptopNameLabel.AutoSize = True
        LaptopNameLabel.Location = New System.Drawing.Point(19, 269)
        LaptopNameLabel.Name = "LaptopNameLabel"
        LaptopNameLabel.Size = New System.Drawing.Size(92, 16)
        LaptopNameLabel.TabIndex = 20
        LaptopNameLabel.Text = "Laptop Name:"
        '
        'LaptopUserLabel
        '
        LaptopUserLabel.AutoSize = True
        LaptopUserLabel.Location = New System.Drawing.Point(19, 297)
        LaptopUserLabel.Name = "LaptopUserLabel"
        LaptopUserLabel.Size = New System.Drawing.Size(84, 16)
        LaptopUserLabel.TabIndex = 22
        LaptopUserLabel.Text = "Laptop User:"
        '
        'LaptopSerialLabel
        '
        LaptopSerialLabel.AutoSize = True
        LaptopSerialLabel.Location = New System.Drawing.Point(19, 320)
        LaptopSerialLabel.Name = "LaptopSerialLabel"
        LaptopSerialLabel.Size = New System.Drawing.Size(90, 16)
        LaptopSerialLabel.TabIndex = 24
        LaptopSerialLabel.Text = "Laptop Serial:"
        '
        'CPULabel
        '
        CPULabel.AutoSize = True
        CPULabel.Location = New System.Drawing.Point(19, 343)
        CPULabel.Name = "CPULabel"
        CPULabel.Size = New System.Drawing.Size(38, 16)
        CPULabel.TabIndex = 26
        CPULabel.Text = "CPU:"
        '
        'RamLabel
        '
        RamLabel.AutoSize = True
        RamLabel.Location = New System.Drawing.Point(19, 367)
        RamLabel.Name = "RamLabel"
        RamLabel.Size = New System.Drawing.Size(39, 16)
        RamLabel.TabIndex = 28
        RamLabel.Text = "Ram:"
        '
        'HardLabel
        '
        HardLabel.AutoSize = True
        HardLabel.Location = New System.Drawing.Point(19, 391)
        HardLabel.Name = "HardLabel"
        HardLabel.Size = New System.Drawing.Size(40, 16)
        HardLabel.TabIndex = 30
        HardLabel.Text = "Hard:"
        '
        'CPUSerialLabel
        '
        CPUSerialLabel.AutoSize = True
        CPUSerialLabel.Location = New System.Drawing.Point(19, 419)
        CPUSerialLabel.Name = "CPUSerialLabel"
        CPUSerialLabel.Size = New System.Drawing.Size(73, 16)
        CPUSerialLabel.TabIndex = 32
        CPUSerialLabel.Text = "CPUSerial:"
        '
        'RamSerialLabel
        '
        RamSerialLabel.AutoSize = True
        RamSerialLabel.Location = New System.Drawing.Point(19, 447)
        RamSerialLabel.Name = "RamSerialLabel"
        RamSerialLabel.Size = New System.Drawing.Size(77, 16)
        RamSerialLabel.TabIndex = 34
        RamSerialLabel.Text = "Ram Serial:"
        '
        'HardSerialLabel
        '
        HardSerialLabel.AutoSize = True
        HardSerialLabel.Location = New System.Drawing.Point(19, 475)
        HardSerialLabel.Name = "HardSerialLabel"
        HardSerialLabel.Size = New System.Drawing.Size(78, 16)
        HardSerialLabel.TabIndex = 36
        HardSerialLabel.Text = "Hard Serial:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(741, 24)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(112, 16)
        Label11.TabIndex = 42
        Label11.Text = "Employee Name:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(741, 52)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(108, 16)
        Label12.TabIndex = 44
        Label12.Text = "Employee Code:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(741, 80)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(114, 16)
        Label13.TabIndex = 46
        Label13.Text = "Employee Phone:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(741, 108)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(109, 16)
        Label14.TabIndex = 48
        Label14.Text = "Employee Email:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(741, 136)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(145, 16)
        Label15.TabIndex = 50
        Label15.Text = "Employee Department:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(741, 164)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(89, 16)
        Label16.TabIndex = 52
        Label16.Text = "Date Receipt:"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(741, 192)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(108, 16)
        Label17.TabIndex = 54
        Label17.Text = "Last Check Date:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(741, 220)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(91, 16)
        Label18.TabIndex = 56
        Label18.Text = "Laptop Brand:"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(741, 248)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(92, 16)
        Label19.TabIndex = 58
        Label19.Text = "Laptop Name:"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(741, 276)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(84, 16)
        Label20.TabIndex = 60
        Label20.Text = "Laptop User:"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(741, 304)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(90, 16)
        Label21.TabIndex = 62
        Label21.Text = "Laptop Serial:"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(741, 332)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(38, 16)
        Label22.TabIndex = 64
        Label22.Text = "CPU:"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(741, 388)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(40, 16)
        Label23.TabIndex = 68
        Label23.Text = "Hard:"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(741, 416)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(73, 16)
        Label24.TabIndex = 70
        Label24.Text = "CPUSerial:"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(741, 444)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(77, 16)
        Label25.TabIndex = 72
        Label25.Text = "Ram Serial:"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(741, 472)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(78, 16)
        Label26.TabIndex = 74
        Label26.Text = "Hard Serial:"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(741, 360)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(39, 16)
        Label27.TabIndex = 66
        Label27.Text = "Ram:"
        '
        'LaptopBTextBox
        '
        Me.LaptopBTextBox.Location = New System.Drawing.Point(195, 89)
        Me.LaptopBTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LaptopBTextBox.Name = "LaptopBTextBox"
        Me.LaptopBTextBox.Size = New System.Drawing.Size(188, 22)
        Me.LaptopBTextBox.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(77, 94)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Laptop Brand"
        '
        'CPUTextBox
        '
        Me.CPUTextBox.Location = New System.Drawing.Point(195, 140)
        Me.CPUTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CPUTextBox.Name = "CPUTextBox"
        Me.CPUTextBox.Size = New System.Drawing.Size(188, 22)
        Me.CPUTextBox.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(77, 145)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "CPU"
        '
        'RamTextBox
        '
        Me.RamTextBox.Location = New System.Drawing.Point(195, 185)
        Me.RamTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RamTextBox.Name = "RamTextBox"
        Me.RamTextBox.Size = New System.Drawing.Size(188, 22)
        Me.RamTextBox.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(77, 190)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Ram"
        '
        'HardTextBox
        '
        Me.HardTextBox.Location = New System.Drawing.Point(195, 228)
        Me.HardTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.HardTextBox.Name = "HardTextBox"
        Me.HardTextBox.Size = New System.Drawing.Size(188, 22)
        Me.HardTextBox.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(77, 233)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 16)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Hard"
        '
        'SerialLaptop
        '
        Me.SerialLaptop.Location = New System.Drawing.Point(195, 274)
        Me.SerialLaptop.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SerialLaptop.Name = "SerialLaptop"
        Me.SerialLaptop.Size = New System.Drawing.Size(188, 22)
        Me.SerialLaptop.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(28, 277)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 16)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Serial Number Laptop"
        '
        'SerialRam
        '
        Me.SerialRam.Location = New System.Drawing.Point(195, 316)
        Me.SerialRam.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SerialRam.Name = "SerialRam"
        Me.SerialRam.Size = New System.Drawing.Size(188, 22)
        Me.SerialRam.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(28, 319)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 16)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Serial Number Ram"
        '
        'SerialHard
        '
        Me.SerialHard.Location = New System.Drawing.Point(185, 359)
        Me.SerialHard.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SerialHard.Name = "SerialHard"
        Me.SerialHard.Size = New System.Drawing.Size(188, 22)
        Me.SerialHard.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(19, 363)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(126, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Serial Number Hard"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SerialCPU
        '
        Me.SerialCPU.Location = New System.Drawing.Point(185, 388)
        Me.SerialCPU.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SerialCPU.Name = "SerialCPU"
        Me.SerialCPU.Size = New System.Drawing.Size(188, 22)
        Me.SerialCPU.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(19, 391)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(124, 16)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Serial Number CPU"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(437, 127)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Laptop"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(437, 165)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "CPU"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(437, 199)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Ram"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(437, 228)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "Hard"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(423, 257)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(115, 23)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = "LaptopSerial"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(423, 286)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(115, 23)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "Ram Serial"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(423, 315)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(115, 23)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "HDD Serial"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(423, 343)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(115, 23)
        Me.Button8.TabIndex = 2
        Me.Button8.Text = "CPU Serial"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'LaptopNameText
        '
        Me.LaptopNameText.Location = New System.Drawing.Point(195, 27)
        Me.LaptopNameText.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LaptopNameText.Name = "LaptopNameText"
        Me.LaptopNameText.Size = New System.Drawing.Size(188, 22)
        Me.LaptopNameText.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(77, 33)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 16)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Laptop Name"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(77, 66)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 16)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "User Name"
        '
        'UserNameText
        '
        Me.UserNameText.Location = New System.Drawing.Point(195, 62)
        Me.UserNameText.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UserNameText.Name = "UserNameText"
        Me.UserNameText.Size = New System.Drawing.Size(188, 22)
        Me.UserNameText.TabIndex = 3
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(400, 54)
        Me.Button9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(147, 23)
        Me.Button9.TabIndex = 2
        Me.Button9.Text = "Laptop Name"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(400, 87)
        Me.Button10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(147, 23)
        Me.Button10.TabIndex = 2
        Me.Button10.Text = "Laptop UserName"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(800, 11)
        Me.Button11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(115, 23)
        Me.Button11.TabIndex = 2
        Me.Button11.Text = "CPU Serial All"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'LastChecktextbox
        '
        Me.LastChecktextbox.Location = New System.Drawing.Point(418, 465)
        Me.LastChecktextbox.Margin = New System.Windows.Forms.Padding(4)
        Me.LastChecktextbox.Name = "LastChecktextbox"
        Me.LastChecktextbox.Size = New System.Drawing.Size(132, 22)
        Me.LastChecktextbox.TabIndex = 6
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(437, 506)
        Me.Button12.Margin = New System.Windows.Forms.Padding(4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(100, 28)
        Me.Button12.TabIndex = 7
        Me.Button12.Text = "Button12"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(1042, 537)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabIndex = 8
        Me.Button13.Text = "Exit"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LaptopCheckBindingNavigator1)
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.Controls.Add(Me.vgaInfoTextBox)
        Me.GroupBox1.Controls.Add(Me.WwanBox7)
        Me.GroupBox1.Controls.Add(Me.SendTextBox4)
        Me.GroupBox1.Controls.Add(Me.VgaBox6)
        Me.GroupBox1.Controls.Add(Me.BackGroundTextBox3)
        Me.GroupBox1.Controls.Add(Me.DoneBox5)
        Me.GroupBox1.Controls.Add(Me.WwanTextBox2)
        Me.GroupBox1.Controls.Add(Me.VgaTaxt)
        Me.GroupBox1.Controls.Add(Me.WWantextbox1)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.EmployeeNameTextBox01)
        Me.GroupBox1.Controls.Add(Me.EmployeeCodeTextBox01)
        Me.GroupBox1.Controls.Add(Me.EmployeePhoneTextBox01)
        Me.GroupBox1.Controls.Add(Me.EmployeeEmailTextBox01)
        Me.GroupBox1.Controls.Add(Me.EmployeeDepartmentTextBox01)
        Me.GroupBox1.Controls.Add(Me.DateReceiptTextBox01)
        Me.GroupBox1.Controls.Add(Me.LastCheckDateTextBox01)
        Me.GroupBox1.Controls.Add(Me.LaptopBrandTextBox01)
        Me.GroupBox1.Controls.Add(Me.LaptopNameTextBox01)
        Me.GroupBox1.Controls.Add(Me.LaptopUserTextBox01)
        Me.GroupBox1.Controls.Add(Me.LaptopSerialTextBox01)
        Me.GroupBox1.Controls.Add(Me.CPUTextBox01)
        Me.GroupBox1.Controls.Add(Me.RamTextBox01)
        Me.GroupBox1.Controls.Add(Me.HardTextBox01)
        Me.GroupBox1.Controls.Add(Me.CPUSerialTextBox01)
        Me.GroupBox1.Controls.Add(Me.RamSerialTextBox01)
        Me.GroupBox1.Controls.Add(Me.HardSerialTextBox01)
        Me.GroupBox1.Controls.Add(Label11)
        Me.GroupBox1.Controls.Add(Label12)
        Me.GroupBox1.Controls.Add(Label13)
        Me.GroupBox1.Controls.Add(Label14)
        Me.GroupBox1.Controls.Add(Label15)
        Me.GroupBox1.Controls.Add(Label16)
        Me.GroupBox1.Controls.Add(Label17)
        Me.GroupBox1.Controls.Add(Label18)
        Me.GroupBox1.Controls.Add(Label19)
        Me.GroupBox1.Controls.Add(Label20)
        Me.GroupBox1.Controls.Add(Label21)
        Me.GroupBox1.Controls.Add(Label22)
        Me.GroupBox1.Controls.Add(Label23)
        Me.GroupBox1.Controls.Add(Label24)
        Me.GroupBox1.Controls.Add(Label25)
        Me.GroupBox1.Controls.Add(Label26)
        Me.GroupBox1.Controls.Add(Label27)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.DateCount)
        Me.GroupBox1.Controls.Add(Me.CountDataGV)
        Me.GroupBox1.Controls.Add(Me.LaptopsDataGridView)
        Me.GroupBox1.Controls.Add(Me.LaptopsBindingNavigator)
        Me.GroupBox1.Controls.Add(EmployeeNameLabel)
        Me.GroupBox1.Controls.Add(Me.EmployeeNameTextBox)
        Me.GroupBox1.Controls.Add(EmployeeCodeLabel)
        Me.GroupBox1.Controls.Add(Me.EmployeeCodeTextBox)
        Me.GroupBox1.Controls.Add(EmployeePhoneLabel)
        Me.GroupBox1.Controls.Add(Me.EmployeePhoneTextBox)
        Me.GroupBox1.Controls.Add(EmployeeEmailLabel)
        Me.GroupBox1.Controls.Add(Me.EmployeeEmailTextBox)
        Me.GroupBox1.Controls.Add(EmployeeDepartmentLabel)
        Me.GroupBox1.Controls.Add(Me.EmployeeDepartmentTextBox)
        Me.GroupBox1.Controls.Add(DateReceiptLabel)
        Me.GroupBox1.Controls.Add(Me.DateReceiptTextBox)
        Me.GroupBox1.Controls.Add(FirestCheckDateLabel)
        Me.GroupBox1.Controls.Add(Me.FirestCheckDateTextBox)
        Me.GroupBox1.Controls.Add(LastCheckDateLabel)
        Me.GroupBox1.Controls.Add(Me.LastCheckDateTextBox)
        Me.GroupBox1.Controls.Add(LaptopBrandLabel)
        Me.GroupBox1.Controls.Add(Me.LaptopBrandTextBox)
        Me.GroupBox1.Controls.Add(LaptopNameLabel)
        Me.GroupBox1.Controls.Add(Me.LaptopNameTextBox)
        Me.GroupBox1.Controls.Add(LaptopUserLabel)
        Me.GroupBox1.Controls.Add(Me.LaptopUserTextBox)
        Me.GroupBox1.Controls.Add(LaptopSerialLabel)
        Me.GroupBox1.Controls.Add(Me.LaptopSerialTextBox)
        Me.GroupBox1.Controls.Add(CPULabel)
        Me.GroupBox1.Controls.Add(Me.CPUTextBox1)
        Me.GroupBox1.Controls.Add(RamLabel)
        Me.GroupBox1.Controls.Add(Me.RamTextBox1)
        Me.GroupBox1.Controls.Add(HardLabel)
        Me.GroupBox1.Controls.Add(Me.HardTextBox1)
        Me.GroupBox1.Controls.Add(CPUSerialLabel)
        Me.GroupBox1.Controls.Add(Me.CPUSerialTextBox)
        Me.GroupBox1.Controls.Add(RamSerialLabel)
        Me.GroupBox1.Controls.Add(Me.RamSerialTextBox)
        Me.GroupBox1.Controls.Add(HardSerialLabel)
        Me.GroupBox1.Controls.Add(Me.HardSerialTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(120, 39)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1047, 625)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'LaptopCheckBindingNavigator1
        '
        Me.LaptopCheckBindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem1
        Me.LaptopCheckBindingNavigator1.BindingSource = Me.LaptopCheckBindingSource1
        Me.LaptopCheckBindingNavigator1.CountItem = Me.ToolStripLabel1
        Me.LaptopCheckBindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem1
        Me.LaptopCheckBindingNavigator1.Dock = System.Windows.Forms.DockStyle.None
        Me.LaptopCheckBindingNavigator1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.LaptopCheckBindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton1, Me.ToolStripButton3, Me.ToolStripSeparator3, Me.BindingNavigatorAddNewItem1, Me.BindingNavigatorDeleteItem1, Me.LaptopCheckBindingNavigatorSaveItem1})
        Me.LaptopCheckBindingNavigator1.Location = New System.Drawing.Point(674, 17)
        Me.LaptopCheckBindingNavigator1.MoveFirstItem = Me.ToolStripButton4
        Me.LaptopCheckBindingNavigator1.MoveLastItem = Me.ToolStripButton3
        Me.LaptopCheckBindingNavigator1.MoveNextItem = Me.ToolStripButton1
        Me.LaptopCheckBindingNavigator1.MovePreviousItem = Me.ToolStripButton2
        Me.LaptopCheckBindingNavigator1.Name = "LaptopCheckBindingNavigator1"
        Me.LaptopCheckBindingNavigator1.PositionItem = Me.ToolStripTextBox1
        Me.LaptopCheckBindingNavigator1.Size = New System.Drawing.Size(331, 27)
        Me.LaptopCheckBindingNavigator1.TabIndex = 41
        Me.LaptopCheckBindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem1
        '
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem1.Image = CType(resources.GetObject("BindingNavigatorAddNewItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        Me.BindingNavigatorAddNewItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem1.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorAddNewItem1.Text = "Add new"
        '
        'LaptopCheckBindingSource1
        '
        Me.LaptopCheckBindingSource1.DataMember = "LaptopCheck"
        Me.LaptopCheckBindingSource1.DataSource = Me._IT_SaveDataSet1
        '
        '_IT_SaveDataSet1
        '
        Me._IT_SaveDataSet1.DataSetName = "_IT_SaveDataSet"
        Me._IT_SaveDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(45, 24)
        Me.ToolStripLabel1.Text = "of {0}"
        Me.ToolStripLabel1.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem1.Image = CType(resources.GetObject("BindingNavigatorDeleteItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem1.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorDeleteItem1.Text = "Delete"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(29, 24)
        Me.ToolStripButton4.Text = "Move first"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(29, 24)
        Me.ToolStripButton2.Text = "Move previous"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 27)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Current position"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(29, 24)
        Me.ToolStripButton1.Text = "Move next"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(29, 24)
        Me.ToolStripButton3.Text = "Move last"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 27)
        '
        'LaptopCheckBindingNavigatorSaveItem1
        '
        Me.LaptopCheckBindingNavigatorSaveItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LaptopCheckBindingNavigatorSaveItem1.Image = CType(resources.GetObject("LaptopCheckBindingNavigatorSaveItem1.Image"), System.Drawing.Image)
        Me.LaptopCheckBindingNavigatorSaveItem1.Name = "LaptopCheckBindingNavigatorSaveItem1"
        Me.LaptopCheckBindingNavigatorSaveItem1.Size = New System.Drawing.Size(29, 24)
        Me.LaptopCheckBindingNavigatorSaveItem1.Text = "Save Data"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(619, 520)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 23)
        Me.Button15.TabIndex = 78
        Me.Button15.Text = "Button15"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'vgaInfoTextBox
        '
        Me.vgaInfoTextBox.Location = New System.Drawing.Point(441, 405)
        Me.vgaInfoTextBox.Name = "vgaInfoTextBox"
        Me.vgaInfoTextBox.Size = New System.Drawing.Size(176, 22)
        Me.vgaInfoTextBox.TabIndex = 77
        '
        'WwanBox7
        '
        Me.WwanBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "WWan", True))
        Me.WwanBox7.Location = New System.Drawing.Point(892, 558)
        Me.WwanBox7.Name = "WwanBox7"
        Me.WwanBox7.Size = New System.Drawing.Size(100, 22)
        Me.WwanBox7.TabIndex = 77
        '
        'SendTextBox4
        '
        Me.SendTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "SendMail", True))
        Me.SendTextBox4.Location = New System.Drawing.Point(170, 586)
        Me.SendTextBox4.Name = "SendTextBox4"
        Me.SendTextBox4.Size = New System.Drawing.Size(100, 22)
        Me.SendTextBox4.TabIndex = 77
        '
        'LaptopsBindingSource
        '
        Me.LaptopsBindingSource.DataMember = "Laptops"
        Me.LaptopsBindingSource.DataSource = Me._IT_SaveDataSet
        '
        '_IT_SaveDataSet
        '
        Me._IT_SaveDataSet.DataSetName = "_IT_SaveDataSet"
        Me._IT_SaveDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VgaBox6
        '
        Me.VgaBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "VGA", True))
        Me.VgaBox6.Location = New System.Drawing.Point(892, 528)
        Me.VgaBox6.Name = "VgaBox6"
        Me.VgaBox6.Size = New System.Drawing.Size(100, 22)
        Me.VgaBox6.TabIndex = 77
        '
        'BackGroundTextBox3
        '
        Me.BackGroundTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "BackGround", True))
        Me.BackGroundTextBox3.Location = New System.Drawing.Point(170, 558)
        Me.BackGroundTextBox3.Name = "BackGroundTextBox3"
        Me.BackGroundTextBox3.Size = New System.Drawing.Size(100, 22)
        Me.BackGroundTextBox3.TabIndex = 77
        '
        'DoneBox5
        '
        Me.DoneBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "DoneCheck", True))
        Me.DoneBox5.Location = New System.Drawing.Point(892, 500)
        Me.DoneBox5.Name = "DoneBox5"
        Me.DoneBox5.Size = New System.Drawing.Size(100, 22)
        Me.DoneBox5.TabIndex = 77
        '
        'WwanTextBox2
        '
        Me.WwanTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "WWan", True))
        Me.WwanTextBox2.Location = New System.Drawing.Point(170, 528)
        Me.WwanTextBox2.Name = "WwanTextBox2"
        Me.WwanTextBox2.Size = New System.Drawing.Size(100, 22)
        Me.WwanTextBox2.TabIndex = 77
        '
        'VgaTaxt
        '
        Me.VgaTaxt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "VGA", True))
        Me.VgaTaxt.Location = New System.Drawing.Point(170, 500)
        Me.VgaTaxt.Name = "VgaTaxt"
        Me.VgaTaxt.Size = New System.Drawing.Size(100, 22)
        Me.VgaTaxt.TabIndex = 77
        '
        'WWantextbox1
        '
        Me.WWantextbox1.Location = New System.Drawing.Point(517, 377)
        Me.WWantextbox1.Name = "WWantextbox1"
        Me.WWantextbox1.Size = New System.Drawing.Size(100, 22)
        Me.WWantextbox1.TabIndex = 77
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(474, 498)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 76
        Me.Button14.Text = "Button14"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'EmployeeNameTextBox01
        '
        Me.EmployeeNameTextBox01.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "EmployeeName", True))
        Me.EmployeeNameTextBox01.Location = New System.Drawing.Point(892, 21)
        Me.EmployeeNameTextBox01.Name = "EmployeeNameTextBox01"
        Me.EmployeeNameTextBox01.Size = New System.Drawing.Size(100, 22)
        Me.EmployeeNameTextBox01.TabIndex = 43
        '
        'EmployeeCodeTextBox01
        '
        Me.EmployeeCodeTextBox01.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "EmployeeCode", True))
        Me.EmployeeCodeTextBox01.Location = New System.Drawing.Point(892, 49)
        Me.EmployeeCodeTextBox01.Name = "EmployeeCodeTextBox01"
        Me.EmployeeCodeTextBox01.Size = New System.Drawing.Size(100, 22)
        Me.EmployeeCodeTextBox01.TabIndex = 45
        '
        'EmployeePhoneTextBox01
        '
        Me.EmployeePhoneTextBox01.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "EmployeePhone", True))
        Me.EmployeePhoneTextBox01.Location = New System.Drawing.Point(892, 77)
        Me.EmployeePhoneTextBox01.Name = "EmployeePhoneTextBox01"
        Me.EmployeePhoneTextBox01.Size = New System.Drawing.Size(100, 22)
        Me.EmployeePhoneTextBox01.TabIndex = 47
        '
        'EmployeeEmailTextBox01
        '
        Me.EmployeeEmailTextBox01.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "EmployeeEmail", True))
        Me.EmployeeEmailTextBox01.Location = New System.Drawing.Point(892, 105)
        Me.EmployeeEmailTextBox01.Name = "EmployeeEmailTextBox01"
        Me.EmployeeEmailTextBox01.Size = New System.Drawing.Size(100, 22)
        Me.EmployeeEmailTextBox01.TabIndex = 49
        '
        'EmployeeDepartmentTextBox01
        '
        Me.EmployeeDepartmentTextBox01.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "EmployeeDepartment", True))
        Me.EmployeeDepartmentTextBox01.Location = New System.Drawing.Point(892, 133)
        Me.EmployeeDepartmentTextBox01.Name = "EmployeeDepartmentTextBox01"
        Me.EmployeeDepartmentTextBox01.Size = New System.Drawing.Size(100, 22)
        Me.EmployeeDepartmentTextBox01.TabIndex = 51
        '
        'DateReceiptTextBox01
        '
        Me.DateReceiptTextBox01.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "DateReceipt", True))
        Me.DateReceiptTextBox01.Location = New System.Drawing.Point(892, 161)
        Me.DateReceiptTextBox01.Name = "DateReceiptTextBox01"
        Me.DateReceiptTextBox01.Size = New System.Drawing.Size(100, 22)
        Me.DateReceiptTextBox01.TabIndex = 53
        '
        'LastCheckDateTextBox01
        '
        Me.LastCheckDateTextBox01.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "LastCheckDate", True))
        Me.LastCheckDateTextBox01.Location = New System.Drawing.Point(892, 189)
        Me.LastCheckDateTextBox01.Name = "LastCheckDateTextBox01"
        Me.LastCheckDateTextBox01.Size = New System.Drawing.Size(100, 22)
        Me.LastCheckDateTextBox01.TabIndex = 55
        '
        'LaptopBrandTextBox01
        '
        Me.LaptopBrandTextBox01.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "LaptopBrand", True))
        Me.LaptopBrandTextBox01.Location = New System.Drawing.Point(892, 217)
        Me.LaptopBrandTextBox01.Name = "LaptopBrandTextBox01"
        Me.LaptopBrandTextBox01.Size = New System.Drawing.Size(100, 22)
        Me.LaptopBrandTextBox01.TabIndex = 57
        '
        'LaptopNameTextBox01
        '
        Me.LaptopNameTextBox01.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "LaptopName", True))
        Me.LaptopNameTextBox01.Location = New System.Drawing.Point(892, 245)
        Me.LaptopNameTextBox01.Name = "LaptopNameTextBox01"
        Me.LaptopNameTextBox01.Size = New System.Drawing.Size(100, 22)
        Me.LaptopNameTextBox01.TabIndex = 59
        '
        'LaptopUserTextBox01
        '
        Me.LaptopUserTextBox01.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "LaptopUser", True))
        Me.LaptopUserTextBox01.Location = New System.Drawing.Point(892, 273)
        Me.LaptopUserTextBox01.Name = "LaptopUserTextBox01"
        Me.LaptopUserTextBox01.Size = New System.Drawing.Size(100, 22)
        Me.LaptopUserTextBox01.TabIndex = 61
        '
        'LaptopSerialTextBox01
        '
        Me.LaptopSerialTextBox01.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "LaptopSerial", True))
        Me.LaptopSerialTextBox01.Location = New System.Drawing.Point(892, 301)
        Me.LaptopSerialTextBox01.Name = "LaptopSerialTextBox01"
        Me.LaptopSerialTextBox01.Size = New System.Drawing.Size(100, 22)
        Me.LaptopSerialTextBox01.TabIndex = 63
        '
        'CPUTextBox01
        '
        Me.CPUTextBox01.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "CPU", True))
        Me.CPUTextBox01.Location = New System.Drawing.Point(892, 329)
        Me.CPUTextBox01.Name = "CPUTextBox01"
        Me.CPUTextBox01.Size = New System.Drawing.Size(100, 22)
        Me.CPUTextBox01.TabIndex = 65
        '
        'RamTextBox01
        '
        Me.RamTextBox01.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "Ram", True))
        Me.RamTextBox01.Location = New System.Drawing.Point(892, 357)
        Me.RamTextBox01.Name = "RamTextBox01"
        Me.RamTextBox01.Size = New System.Drawing.Size(100, 22)
        Me.RamTextBox01.TabIndex = 67
        '
        'HardTextBox01
        '
        Me.HardTextBox01.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "Hard", True))
        Me.HardTextBox01.Location = New System.Drawing.Point(892, 385)
        Me.HardTextBox01.Name = "HardTextBox01"
        Me.HardTextBox01.Size = New System.Drawing.Size(100, 22)
        Me.HardTextBox01.TabIndex = 69
        '
        'CPUSerialTextBox01
        '
        Me.CPUSerialTextBox01.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "CPUSerial", True))
        Me.CPUSerialTextBox01.Location = New System.Drawing.Point(892, 413)
        Me.CPUSerialTextBox01.Name = "CPUSerialTextBox01"
        Me.CPUSerialTextBox01.Size = New System.Drawing.Size(100, 22)
        Me.CPUSerialTextBox01.TabIndex = 71
        '
        'RamSerialTextBox01
        '
        Me.RamSerialTextBox01.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "RamSerial", True))
        Me.RamSerialTextBox01.Location = New System.Drawing.Point(892, 441)
        Me.RamSerialTextBox01.Name = "RamSerialTextBox01"
        Me.RamSerialTextBox01.Size = New System.Drawing.Size(100, 22)
        Me.RamSerialTextBox01.TabIndex = 73
        '
        'HardSerialTextBox01
        '
        Me.HardSerialTextBox01.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopCheckBindingSource1, "HardSerial", True))
        Me.HardSerialTextBox01.Location = New System.Drawing.Point(892, 469)
        Me.HardSerialTextBox01.Name = "HardSerialTextBox01"
        Me.HardSerialTextBox01.Size = New System.Drawing.Size(100, 22)
        Me.HardSerialTextBox01.TabIndex = 75
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(500, 452)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(14, 16)
        Me.Label28.TabIndex = 40
        Me.Label28.Text = "0"
        '
        'DateCount
        '
        Me.DateCount.AutoSize = True
        Me.DateCount.Location = New System.Drawing.Point(438, 312)
        Me.DateCount.Name = "DateCount"
        Me.DateCount.Size = New System.Drawing.Size(14, 16)
        Me.DateCount.TabIndex = 40
        Me.DateCount.Text = "0"
        '
        'CountDataGV
        '
        Me.CountDataGV.AutoSize = True
        Me.CountDataGV.Location = New System.Drawing.Point(438, 280)
        Me.CountDataGV.Name = "CountDataGV"
        Me.CountDataGV.Size = New System.Drawing.Size(14, 16)
        Me.CountDataGV.TabIndex = 40
        Me.CountDataGV.Text = "0"
        '
        'LaptopsDataGridView
        '
        Me.LaptopsDataGridView.AllowUserToAddRows = False
        Me.LaptopsDataGridView.AllowUserToDeleteRows = False
        Me.LaptopsDataGridView.AutoGenerateColumns = False
        Me.LaptopsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LaptopsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        Me.LaptopsDataGridView.DataSource = Me.LaptopsBindingSource
        Me.LaptopsDataGridView.Location = New System.Drawing.Point(291, 35)
        Me.LaptopsDataGridView.Name = "LaptopsDataGridView"
        Me.LaptopsDataGridView.ReadOnly = True
        Me.LaptopsDataGridView.RowHeadersWidth = 51
        Me.LaptopsDataGridView.RowTemplate.Height = 24
        Me.LaptopsDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.LaptopsDataGridView.TabIndex = 39
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Id"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 125
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "EmployeeName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "EmployeeName"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 125
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "EmployeeCode"
        Me.DataGridViewTextBoxColumn3.HeaderText = "EmployeeCode"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 125
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "EmployeePhone"
        Me.DataGridViewTextBoxColumn4.HeaderText = "EmployeePhone"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 125
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "EmployeeEmail"
        Me.DataGridViewTextBoxColumn5.HeaderText = "EmployeeEmail"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 125
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "EmployeeDepartment"
        Me.DataGridViewTextBoxColumn6.HeaderText = "EmployeeDepartment"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 125
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DateReceipt"
        Me.DataGridViewTextBoxColumn7.HeaderText = "DateReceipt"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 125
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "ReceiptReport"
        Me.DataGridViewImageColumn1.HeaderText = "ReceiptReport"
        Me.DataGridViewImageColumn1.MinimumWidth = 6
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Width = 125
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "FirestCheckDate"
        Me.DataGridViewTextBoxColumn8.HeaderText = "FirestCheckDate"
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 125
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "LastCheckDate"
        Me.DataGridViewTextBoxColumn9.HeaderText = "LastCheckDate"
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 125
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "LaptopBrand"
        Me.DataGridViewTextBoxColumn10.HeaderText = "LaptopBrand"
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 125
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "LaptopName"
        Me.DataGridViewTextBoxColumn11.HeaderText = "LaptopName"
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 125
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LaptopUser"
        Me.DataGridViewTextBoxColumn12.HeaderText = "LaptopUser"
        Me.DataGridViewTextBoxColumn12.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 125
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "LaptopSerial"
        Me.DataGridViewTextBoxColumn13.HeaderText = "LaptopSerial"
        Me.DataGridViewTextBoxColumn13.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 125
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "CPU"
        Me.DataGridViewTextBoxColumn14.HeaderText = "CPU"
        Me.DataGridViewTextBoxColumn14.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 125
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Ram"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Ram"
        Me.DataGridViewTextBoxColumn15.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 125
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Hard"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Hard"
        Me.DataGridViewTextBoxColumn16.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 125
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "CPUSerial"
        Me.DataGridViewTextBoxColumn17.HeaderText = "CPUSerial"
        Me.DataGridViewTextBoxColumn17.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 125
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "RamSerial"
        Me.DataGridViewTextBoxColumn18.HeaderText = "RamSerial"
        Me.DataGridViewTextBoxColumn18.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 125
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "HardSerial"
        Me.DataGridViewTextBoxColumn19.HeaderText = "HardSerial"
        Me.DataGridViewTextBoxColumn19.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 125
        '
        'LaptopsBindingNavigator
        '
        Me.LaptopsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LaptopsBindingNavigator.BindingSource = Me.LaptopsBindingSource
        Me.LaptopsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LaptopsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LaptopsBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.LaptopsBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.LaptopsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LaptopsBindingNavigatorSaveItem})
        Me.LaptopsBindingNavigator.Location = New System.Drawing.Point(22, 15)
        Me.LaptopsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LaptopsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LaptopsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LaptopsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LaptopsBindingNavigator.Name = "LaptopsBindingNavigator"
        Me.LaptopsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LaptopsBindingNavigator.Size = New System.Drawing.Size(331, 27)
        Me.LaptopsBindingNavigator.TabIndex = 12
        Me.LaptopsBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(45, 24)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'LaptopsBindingNavigatorSaveItem
        '
        Me.LaptopsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LaptopsBindingNavigatorSaveItem.Image = CType(resources.GetObject("LaptopsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LaptopsBindingNavigatorSaveItem.Name = "LaptopsBindingNavigatorSaveItem"
        Me.LaptopsBindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.LaptopsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'EmployeeNameTextBox
        '
        Me.EmployeeNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "EmployeeName", True))
        Me.EmployeeNameTextBox.Location = New System.Drawing.Point(170, 14)
        Me.EmployeeNameTextBox.Name = "EmployeeNameTextBox"
        Me.EmployeeNameTextBox.Size = New System.Drawing.Size(100, 22)
        Me.EmployeeNameTextBox.TabIndex = 3
        '
        'EmployeeCodeTextBox
        '
        Me.EmployeeCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "EmployeeCode", True))
        Me.EmployeeCodeTextBox.Location = New System.Drawing.Point(170, 42)
        Me.EmployeeCodeTextBox.Name = "EmployeeCodeTextBox"
        Me.EmployeeCodeTextBox.Size = New System.Drawing.Size(100, 22)
        Me.EmployeeCodeTextBox.TabIndex = 5
        '
        'EmployeePhoneTextBox
        '
        Me.EmployeePhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "EmployeePhone", True))
        Me.EmployeePhoneTextBox.Location = New System.Drawing.Point(170, 70)
        Me.EmployeePhoneTextBox.Name = "EmployeePhoneTextBox"
        Me.EmployeePhoneTextBox.Size = New System.Drawing.Size(100, 22)
        Me.EmployeePhoneTextBox.TabIndex = 7
        '
        'EmployeeEmailTextBox
        '
        Me.EmployeeEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "EmployeeEmail", True))
        Me.EmployeeEmailTextBox.Location = New System.Drawing.Point(170, 98)
        Me.EmployeeEmailTextBox.Name = "EmployeeEmailTextBox"
        Me.EmployeeEmailTextBox.Size = New System.Drawing.Size(100, 22)
        Me.EmployeeEmailTextBox.TabIndex = 9
        '
        'EmployeeDepartmentTextBox
        '
        Me.EmployeeDepartmentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "EmployeeDepartment", True))
        Me.EmployeeDepartmentTextBox.Location = New System.Drawing.Point(170, 126)
        Me.EmployeeDepartmentTextBox.Name = "EmployeeDepartmentTextBox"
        Me.EmployeeDepartmentTextBox.Size = New System.Drawing.Size(100, 22)
        Me.EmployeeDepartmentTextBox.TabIndex = 11
        '
        'DateReceiptTextBox
        '
        Me.DateReceiptTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "DateReceipt", True))
        Me.DateReceiptTextBox.Location = New System.Drawing.Point(170, 154)
        Me.DateReceiptTextBox.Name = "DateReceiptTextBox"
        Me.DateReceiptTextBox.Size = New System.Drawing.Size(100, 22)
        Me.DateReceiptTextBox.TabIndex = 13
        '
        'FirestCheckDateTextBox
        '
        Me.FirestCheckDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "FirestCheckDate", True))
        Me.FirestCheckDateTextBox.Location = New System.Drawing.Point(170, 182)
        Me.FirestCheckDateTextBox.Name = "FirestCheckDateTextBox"
        Me.FirestCheckDateTextBox.Size = New System.Drawing.Size(100, 22)
        Me.FirestCheckDateTextBox.TabIndex = 15
        '
        'LastCheckDateTextBox
        '
        Me.LastCheckDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "LastCheckDate", True))
        Me.LastCheckDateTextBox.Location = New System.Drawing.Point(170, 210)
        Me.LastCheckDateTextBox.Name = "LastCheckDateTextBox"
        Me.LastCheckDateTextBox.Size = New System.Drawing.Size(100, 22)
        Me.LastCheckDateTextBox.TabIndex = 17
        '
        'LaptopBrandTextBox
        '
        Me.LaptopBrandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "LaptopBrand", True))
        Me.LaptopBrandTextBox.Location = New System.Drawing.Point(170, 238)
        Me.LaptopBrandTextBox.Name = "LaptopBrandTextBox"
        Me.LaptopBrandTextBox.Size = New System.Drawing.Size(100, 22)
        Me.LaptopBrandTextBox.TabIndex = 19
        '
        'LaptopNameTextBox
        '
        Me.LaptopNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "LaptopName", True))
        Me.LaptopNameTextBox.Location = New System.Drawing.Point(170, 266)
        Me.LaptopNameTextBox.Name = "LaptopNameTextBox"
        Me.LaptopNameTextBox.Size = New System.Drawing.Size(100, 22)
        Me.LaptopNameTextBox.TabIndex = 21
        '
        'LaptopUserTextBox
        '
        Me.LaptopUserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "LaptopUser", True))
        Me.LaptopUserTextBox.Location = New System.Drawing.Point(170, 294)
        Me.LaptopUserTextBox.Name = "LaptopUserTextBox"
        Me.LaptopUserTextBox.Size = New System.Drawing.Size(100, 22)
        Me.LaptopUserTextBox.TabIndex = 23
        '
        'LaptopSerialTextBox
        '
        Me.LaptopSerialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "LaptopSerial", True))
        Me.LaptopSerialTextBox.Location = New System.Drawing.Point(170, 317)
        Me.LaptopSerialTextBox.Name = "LaptopSerialTextBox"
        Me.LaptopSerialTextBox.Size = New System.Drawing.Size(100, 22)
        Me.LaptopSerialTextBox.TabIndex = 25
        '
        'CPUTextBox1
        '
        Me.CPUTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "CPU", True))
        Me.CPUTextBox1.Location = New System.Drawing.Point(170, 340)
        Me.CPUTextBox1.Name = "CPUTextBox1"
        Me.CPUTextBox1.Size = New System.Drawing.Size(100, 22)
        Me.CPUTextBox1.TabIndex = 27
        '
        'RamTextBox1
        '
        Me.RamTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "Ram", True))
        Me.RamTextBox1.Location = New System.Drawing.Point(170, 364)
        Me.RamTextBox1.Name = "RamTextBox1"
        Me.RamTextBox1.Size = New System.Drawing.Size(100, 22)
        Me.RamTextBox1.TabIndex = 29
        '
        'HardTextBox1
        '
        Me.HardTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "Hard", True))
        Me.HardTextBox1.Location = New System.Drawing.Point(170, 388)
        Me.HardTextBox1.Name = "HardTextBox1"
        Me.HardTextBox1.Size = New System.Drawing.Size(100, 22)
        Me.HardTextBox1.TabIndex = 31
        '
        'CPUSerialTextBox
        '
        Me.CPUSerialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "CPUSerial", True))
        Me.CPUSerialTextBox.Location = New System.Drawing.Point(170, 416)
        Me.CPUSerialTextBox.Name = "CPUSerialTextBox"
        Me.CPUSerialTextBox.Size = New System.Drawing.Size(100, 22)
        Me.CPUSerialTextBox.TabIndex = 33
        '
        'RamSerialTextBox
        '
        Me.RamSerialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "RamSerial", True))
        Me.RamSerialTextBox.Location = New System.Drawing.Point(170, 444)
        Me.RamSerialTextBox.Name = "RamSerialTextBox"
        Me.RamSerialTextBox.Size = New System.Drawing.Size(100, 22)
        Me.RamSerialTextBox.TabIndex = 35
        '
        'HardSerialTextBox
        '
        Me.HardSerialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LaptopsBindingSource, "HardSerial", True))
        Me.HardSerialTextBox.Location = New System.Drawing.Point(170, 472)
        Me.HardSerialTextBox.Name = "HardSerialTextBox"
        Me.HardSerialTextBox.Size = New System.Drawing.Size(100, 22)
        Me.HardSerialTextBox.TabIndex = 37
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 6000
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.IT_Save.My.Resources.Resources.New_Logo_Mail2
        Me.PictureBox2.Location = New System.Drawing.Point(6, 387)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(256, 283)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = Global.IT_Save.My.Resources.Resources.telradex_desktop_logo_navy
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1196, 676)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'LaptopsTableAdapter
        '
        Me.LaptopsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.LaptopCheckTableAdapter = Nothing
        Me.TableAdapterManager.LaptopsTableAdapter = Me.LaptopsTableAdapter
        Me.TableAdapterManager.UpdateOrder = IT_Save._IT_SaveDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'LaptopCheckTableAdapter1
        '
        Me.LaptopCheckTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.LaptopCheckTableAdapter = Me.LaptopCheckTableAdapter1
        Me.TableAdapterManager1.LaptopsTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = IT_Save._IT_SaveDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.BalloonTipText = "MDorleno-1"
        Me.NotifyIcon1.BalloonTipTitle = "Mtalaat-2"
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "IT Team By MoDorleno"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CallITEngMDorlenoToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(181, 32)
        '
        'CallITEngMDorlenoToolStripMenuItem
        '
        Me.CallITEngMDorlenoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EngBravinorDorlenoToolStripMenuItem})
        Me.CallITEngMDorlenoToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CallITEngMDorlenoToolStripMenuItem.Image = Global.IT_Save.My.Resources.Resources.Logo_515
        Me.CallITEngMDorlenoToolStripMenuItem.Name = "CallITEngMDorlenoToolStripMenuItem"
        Me.CallITEngMDorlenoToolStripMenuItem.Size = New System.Drawing.Size(180, 28)
        Me.CallITEngMDorlenoToolStripMenuItem.Text = "Call IT Team"
        '
        'EngBravinorDorlenoToolStripMenuItem
        '
        Me.EngBravinorDorlenoToolStripMenuItem.Name = "EngBravinorDorlenoToolStripMenuItem"
        Me.EngBravinorDorlenoToolStripMenuItem.Size = New System.Drawing.Size(263, 28)
        Me.EngBravinorDorlenoToolStripMenuItem.Text = "Eng.Bravinor Dorleno"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.IT_Save.My.Resources.Resources.Logo_515
        Me.PictureBox3.Location = New System.Drawing.Point(933, 387)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(256, 283)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        '
        'RestToolStripMenuItem
        '
        Me.RestToolStripMenuItem.Name = "RestToolStripMenuItem"
        Me.RestToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
            Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.RestToolStripMenuItem.Size = New System.Drawing.Size(47, 24)
        Me.RestToolStripMenuItem.Text = "rest"
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
            Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(47, 24)
        Me.TestToolStripMenuItem.Text = "test"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RestToolStripMenuItem, Me.TestToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1196, 28)
        Me.MenuStrip1.TabIndex = 12
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Navy
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Red
        Me.Label29.Location = New System.Drawing.Point(13, 11)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(44, 34)
        Me.Label29.TabIndex = 13
        Me.Label29.Text = "V "
        '
        'Timer2
        '
        Me.Timer2.Interval = 300000
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 18000000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1196, 676)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.LastChecktextbox)
        Me.Controls.Add(Me.UserNameText)
        Me.Controls.Add(Me.LaptopNameText)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SerialCPU)
        Me.Controls.Add(Me.SerialHard)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.SerialRam)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SerialLaptop)
        Me.Controls.Add(Me.HardTextBox)
        Me.Controls.Add(Me.RamTextBox)
        Me.Controls.Add(Me.CPUTextBox)
        Me.Controls.Add(Me.LaptopBTextBox)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Telradex"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.LaptopCheckBindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LaptopCheckBindingNavigator1.ResumeLayout(False)
        Me.LaptopCheckBindingNavigator1.PerformLayout()
        CType(Me.LaptopCheckBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._IT_SaveDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LaptopsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._IT_SaveDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LaptopsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LaptopsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LaptopsBindingNavigator.ResumeLayout(False)
        Me.LaptopsBindingNavigator.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
