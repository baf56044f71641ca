Partial Class fIR56B
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim EMonth1Label As System.Windows.Forms.Label
        Dim EYear1Label As System.Windows.Forms.Label
        Dim EMonth2Label As System.Windows.Forms.Label
        Dim EYear2Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fIR56B))
        Me.SurnameLabel = New System.Windows.Forms.Label
        Me.FirstNameLabel = New System.Windows.Forms.Label
        Me.ChineseNameLabel = New System.Windows.Forms.Label
        Me.HKIDLabel = New System.Windows.Forms.Label
        Me.ChkDigitLabel = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PassportLabel = New System.Windows.Forms.Label
        Me.SexLabel = New System.Windows.Forms.Label
        Me.MStatusLabel = New System.Windows.Forms.Label
        Me.SpouseNameLabel = New System.Windows.Forms.Label
        Me.SpouseHKIDLabel = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.SpouseChkDigitLabel = New System.Windows.Forms.Label
        Me.SpousePassportLabel = New System.Windows.Forms.Label
        Me.RAreaCodeLabel = New System.Windows.Forms.Label
        Me.RAddress1Label = New System.Windows.Forms.Label
        Me.CAddressLabel = New System.Windows.Forms.Label
        Me.CapacityLabel = New System.Windows.Forms.Label
        Me.PEmployerLabel = New System.Windows.Forms.Label
        Me.SheetNoLabel = New System.Windows.Forms.Label
        Me.EDay2Label = New System.Windows.Forms.Label
        Me.APeriodLabel = New System.Windows.Forms.Label
        Me.BPeriodLabel = New System.Windows.Forms.Label
        Me.CPeriodLabel = New System.Windows.Forms.Label
        Me.DPeriodLabel = New System.Windows.Forms.Label
        Me.EPeriodLabel = New System.Windows.Forms.Label
        Me.FPeriodLabel = New System.Windows.Forms.Label
        Me.GPeriodLabel = New System.Windows.Forms.Label
        Me.HPeriodLabel = New System.Windows.Forms.Label
        Me.IPeriodLabel = New System.Windows.Forms.Label
        Me.JPeriodLabel = New System.Windows.Forms.Label
        Me.KNature1Label = New System.Windows.Forms.Label
        Me.KNature2Label = New System.Windows.Forms.Label
        Me.KNature3Label = New System.Windows.Forms.Label
        Me.LPeriodLabel = New System.Windows.Forms.Label
        Me.QFlagLabel = New System.Windows.Forms.Label
        Me.Q1Address1Label = New System.Windows.Forms.Label
        Me.Q1NatureLabel = New System.Windows.Forms.Label
        Me.Q1PeriodLabel = New System.Windows.Forms.Label
        Me.Q1Rent1Label = New System.Windows.Forms.Label
        Me.Q1Rent2Label = New System.Windows.Forms.Label
        Me.Q1Rent3Label = New System.Windows.Forms.Label
        Me.Q1Rent4Label = New System.Windows.Forms.Label
        Me.Q2Address1Label = New System.Windows.Forms.Label
        Me.Q2NatureLabel = New System.Windows.Forms.Label
        Me.Q2PeriodLabel = New System.Windows.Forms.Label
        Me.Q2Rent1Label = New System.Windows.Forms.Label
        Me.Q2Rent2Label = New System.Windows.Forms.Label
        Me.Q2Rent3Label = New System.Windows.Forms.Label
        Me.Q2Rent4Label = New System.Windows.Forms.Label
        Me.OSeaFlagLabel = New System.Windows.Forms.Label
        Me.OSeaAmountLabel = New System.Windows.Forms.Label
        Me.OSeaNameLabel = New System.Windows.Forms.Label
        Me.OSeaAddressLabel = New System.Windows.Forms.Label
        Me.FileNoLabel = New System.Windows.Forms.Label
        Me.RemarkLabel = New System.Windows.Forms.Label
        Me.EDay1Label = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.SheetNoTextBox = New System.Windows.Forms.TextBox
        Me.EmployeeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ir56bDS = New IR56B.ir56bDS
        Me.PEmployerTextBox = New System.Windows.Forms.TextBox
        Me.CapacityTextBox = New System.Windows.Forms.TextBox
        Me.CAddressTextBox = New System.Windows.Forms.TextBox
        Me.RAddress2TextBox = New System.Windows.Forms.TextBox
        Me.RAddress1TextBox = New System.Windows.Forms.TextBox
        Me.RAreaCodeTextBox = New System.Windows.Forms.TextBox
        Me.SpousePassportTextBox = New System.Windows.Forms.TextBox
        Me.SpouseChkDigitTextBox = New System.Windows.Forms.TextBox
        Me.SpouseHKIDTextBox = New System.Windows.Forms.TextBox
        Me.SpouseNameTextBox = New System.Windows.Forms.TextBox
        Me.MStatusTextBox = New System.Windows.Forms.TextBox
        Me.SexTextBox = New System.Windows.Forms.TextBox
        Me.PassportTextBox = New System.Windows.Forms.TextBox
        Me.ChkDigitTextBox = New System.Windows.Forms.TextBox
        Me.HKIDTextBox = New System.Windows.Forms.TextBox
        Me.ChineseNameTextBox = New System.Windows.Forms.TextBox
        Me.FirstNameTextBox = New System.Windows.Forms.TextBox
        Me.SurnameTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RBtnAStatus = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.RBtnSStatus = New System.Windows.Forms.RadioButton
        Me.RBtnRStatus = New System.Windows.Forms.RadioButton
        Me.RBtnOStatus = New System.Windows.Forms.RadioButton
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TotalTextBox = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.LIncomeTextBox = New System.Windows.Forms.TextBox
        Me.KIncome3TextBox = New System.Windows.Forms.TextBox
        Me.KIncome2TextBox = New System.Windows.Forms.TextBox
        Me.KIncome1TextBox = New System.Windows.Forms.TextBox
        Me.JIncomeTextBox = New System.Windows.Forms.TextBox
        Me.IIncomeTextBox = New System.Windows.Forms.TextBox
        Me.HIncomeTextBox = New System.Windows.Forms.TextBox
        Me.GIncomeTextBox = New System.Windows.Forms.TextBox
        Me.FIncomeTextBox = New System.Windows.Forms.TextBox
        Me.EIncomeTextBox = New System.Windows.Forms.TextBox
        Me.DIncomeTextBox = New System.Windows.Forms.TextBox
        Me.CIncomeTextBox = New System.Windows.Forms.TextBox
        Me.BIncomeTextBox = New System.Windows.Forms.TextBox
        Me.AIncomeTextBox = New System.Windows.Forms.TextBox
        Me.KPeriod3TextBox = New System.Windows.Forms.TextBox
        Me.KPeriod2TextBox = New System.Windows.Forms.TextBox
        Me.KPeriod1TextBox = New System.Windows.Forms.TextBox
        Me.LPeriodTextBox = New System.Windows.Forms.TextBox
        Me.KNature3TextBox = New System.Windows.Forms.TextBox
        Me.KNature2TextBox = New System.Windows.Forms.TextBox
        Me.KNature1TextBox = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.JPeriodTextBox = New System.Windows.Forms.TextBox
        Me.IPeriodTextBox = New System.Windows.Forms.TextBox
        Me.HPeriodTextBox = New System.Windows.Forms.TextBox
        Me.GPeriodTextBox = New System.Windows.Forms.TextBox
        Me.FPeriodTextBox = New System.Windows.Forms.TextBox
        Me.EPeriodTextBox = New System.Windows.Forms.TextBox
        Me.DPeriodTextBox = New System.Windows.Forms.TextBox
        Me.CPeriodTextBox = New System.Windows.Forms.TextBox
        Me.BPeriodTextBox = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.APeriodTextBox = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.EYear2TextBox = New System.Windows.Forms.TextBox
        Me.EMonth2TextBox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.EDay2TextBox = New System.Windows.Forms.TextBox
        Me.EYear1TextBox = New System.Windows.Forms.TextBox
        Me.EMonth1TextBox = New System.Windows.Forms.TextBox
        Me.EDay1TextBox = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Q2Rent4TextBox = New System.Windows.Forms.TextBox
        Me.Q2Rent3TextBox = New System.Windows.Forms.TextBox
        Me.Q2Rent2TextBox = New System.Windows.Forms.TextBox
        Me.Q2Rent1TextBox = New System.Windows.Forms.TextBox
        Me.Q2PeriodTextBox = New System.Windows.Forms.TextBox
        Me.Q2NatureTextBox = New System.Windows.Forms.TextBox
        Me.Q2Address2TextBox = New System.Windows.Forms.TextBox
        Me.Q2Address1TextBox = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Q1Rent4TextBox = New System.Windows.Forms.TextBox
        Me.Q1Rent3TextBox = New System.Windows.Forms.TextBox
        Me.Q1Rent2TextBox = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Q1Rent1TextBox = New System.Windows.Forms.TextBox
        Me.Q1PeriodTextBox = New System.Windows.Forms.TextBox
        Me.Q1NatureTextBox = New System.Windows.Forms.TextBox
        Me.Q1Address2TextBox = New System.Windows.Forms.TextBox
        Me.Q1Address1TextBox = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.QFlagTextBox = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label22 = New System.Windows.Forms.Label
        Me.RemarkTextBox = New System.Windows.Forms.TextBox
        Me.FileNoTextBox = New System.Windows.Forms.TextBox
        Me.OSeaAddressTextBox = New System.Windows.Forms.TextBox
        Me.OSeaNameTextBox = New System.Windows.Forms.TextBox
        Me.OSeaAmountTextBox = New System.Windows.Forms.TextBox
        Me.OSeaFlagTextBox = New System.Windows.Forms.TextBox
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ToolSEmpe = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BtnCreNew = New System.Windows.Forms.Button
        Me.BtnSearch = New System.Windows.Forms.Button
        Me.BtnUpdate = New System.Windows.Forms.Button
        Me.BtnDelete = New System.Windows.Forms.Button
        Me.BTNPrint = New System.Windows.Forms.Button
        Me.BtnSaveFloppy = New System.Windows.Forms.Button
        Me.BtnPrtAll = New System.Windows.Forms.Button
        Me.BtnQuit = New System.Windows.Forms.Button
        Me.TShow = New System.Windows.Forms.Timer(Me.components)
        Me.EmployeeTableAdapter = New IR56B.ir56bDSTableAdapters.EmployeeTableAdapter
        EMonth1Label = New System.Windows.Forms.Label
        EYear1Label = New System.Windows.Forms.Label
        EMonth2Label = New System.Windows.Forms.Label
        EYear2Label = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.EmployeeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ir56bDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'EMonth1Label
        '
        EMonth1Label.AutoSize = True
        EMonth1Label.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EMonth1Label.Location = New System.Drawing.Point(515, 14)
        EMonth1Label.Name = "EMonth1Label"
        EMonth1Label.Size = New System.Drawing.Size(13, 19)
        EMonth1Label.TabIndex = 2
        EMonth1Label.Text = "/"
        '
        'EYear1Label
        '
        EYear1Label.AutoSize = True
        EYear1Label.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EYear1Label.Location = New System.Drawing.Point(552, 13)
        EYear1Label.Name = "EYear1Label"
        EYear1Label.Size = New System.Drawing.Size(13, 19)
        EYear1Label.TabIndex = 4
        EYear1Label.Text = "/"
        '
        'EMonth2Label
        '
        EMonth2Label.AutoSize = True
        EMonth2Label.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EMonth2Label.Location = New System.Drawing.Point(665, 14)
        EMonth2Label.Name = "EMonth2Label"
        EMonth2Label.Size = New System.Drawing.Size(13, 19)
        EMonth2Label.TabIndex = 10
        EMonth2Label.Text = "/"
        '
        'EYear2Label
        '
        EYear2Label.AutoSize = True
        EYear2Label.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EYear2Label.Location = New System.Drawing.Point(704, 14)
        EYear2Label.Name = "EYear2Label"
        EYear2Label.Size = New System.Drawing.Size(13, 19)
        EYear2Label.TabIndex = 12
        EYear2Label.Text = "/"
        '
        'SurnameLabel
        '
        Me.SurnameLabel.AutoSize = True
        Me.SurnameLabel.Location = New System.Drawing.Point(8, 60)
        Me.SurnameLabel.Name = "SurnameLabel"
        Me.SurnameLabel.Size = New System.Drawing.Size(57, 15)
        Me.SurnameLabel.TabIndex = 1
        Me.SurnameLabel.Text = "Surname"
        '
        'FirstNameLabel
        '
        Me.FirstNameLabel.AutoSize = True
        Me.FirstNameLabel.Location = New System.Drawing.Point(8, 88)
        Me.FirstNameLabel.Name = "FirstNameLabel"
        Me.FirstNameLabel.Size = New System.Drawing.Size(72, 15)
        Me.FirstNameLabel.TabIndex = 3
        Me.FirstNameLabel.Text = "Given Name"
        '
        'ChineseNameLabel
        '
        Me.ChineseNameLabel.AutoSize = True
        Me.ChineseNameLabel.Location = New System.Drawing.Point(8, 116)
        Me.ChineseNameLabel.Name = "ChineseNameLabel"
        Me.ChineseNameLabel.Size = New System.Drawing.Size(125, 15)
        Me.ChineseNameLabel.TabIndex = 5
        Me.ChineseNameLabel.Text = "Full Name in Chinese"
        '
        'HKIDLabel
        '
        Me.HKIDLabel.AutoSize = True
        Me.HKIDLabel.Location = New System.Drawing.Point(8, 144)
        Me.HKIDLabel.Name = "HKIDLabel"
        Me.HKIDLabel.Size = New System.Drawing.Size(152, 15)
        Me.HKIDLabel.TabIndex = 7
        Me.HKIDLabel.Text = "H.K. Identity Card Number"
        '
        'ChkDigitLabel
        '
        Me.ChkDigitLabel.AutoSize = True
        Me.ChkDigitLabel.Location = New System.Drawing.Point(316, 141)
        Me.ChkDigitLabel.Name = "ChkDigitLabel"
        Me.ChkDigitLabel.Size = New System.Drawing.Size(11, 15)
        Me.ChkDigitLabel.TabIndex = 9
        Me.ChkDigitLabel.Text = "("
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(370, 141)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(11, 15)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = ")"
        '
        'PassportLabel
        '
        Me.PassportLabel.Location = New System.Drawing.Point(8, 165)
        Me.PassportLabel.Name = "PassportLabel"
        Me.PassportLabel.Size = New System.Drawing.Size(252, 38)
        Me.PassportLabel.TabIndex = 12
        Me.PassportLabel.Text = "Passport No. && Place of Issue" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(if Employee has no H.K. Identity Ca" & _
            "rd)"
        '
        'SexLabel
        '
        Me.SexLabel.AutoSize = True
        Me.SexLabel.Location = New System.Drawing.Point(8, 208)
        Me.SexLabel.Name = "SexLabel"
        Me.SexLabel.Size = New System.Drawing.Size(74, 15)
        Me.SexLabel.TabIndex = 14
        Me.SexLabel.Text = "Sex (M or F)"
        '
        'MStatusLabel
        '
        Me.MStatusLabel.Location = New System.Drawing.Point(141, 206)
        Me.MStatusLabel.Name = "MStatusLabel"
        Me.MStatusLabel.Size = New System.Drawing.Size(457, 18)
        Me.MStatusLabel.TabIndex = 16
        Me.MStatusLabel.Text = "Marital Status (1=Single/Widowed/Divorced/Living Apart, 2=Married)"
        Me.MStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SpouseNameLabel
        '
        Me.SpouseNameLabel.AutoSize = True
        Me.SpouseNameLabel.Location = New System.Drawing.Point(8, 237)
        Me.SpouseNameLabel.Name = "SpouseNameLabel"
        Me.SpouseNameLabel.Size = New System.Drawing.Size(172, 15)
        Me.SpouseNameLabel.TabIndex = 18
        Me.SpouseNameLabel.Text = "If married, full name of spouse"
        '
        'SpouseHKIDLabel
        '
        Me.SpouseHKIDLabel.AutoSize = True
        Me.SpouseHKIDLabel.Location = New System.Drawing.Point(8, 265)
        Me.SpouseHKIDLabel.Name = "SpouseHKIDLabel"
        Me.SpouseHKIDLabel.Size = New System.Drawing.Size(204, 15)
        Me.SpouseHKIDLabel.TabIndex = 20
        Me.SpouseHKIDLabel.Text = "Spouse's H.K. Identity Card Number"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(429, 265)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(11, 15)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = ")"
        '
        'SpouseChkDigitLabel
        '
        Me.SpouseChkDigitLabel.AutoSize = True
        Me.SpouseChkDigitLabel.Location = New System.Drawing.Point(380, 265)
        Me.SpouseChkDigitLabel.Name = "SpouseChkDigitLabel"
        Me.SpouseChkDigitLabel.Size = New System.Drawing.Size(11, 15)
        Me.SpouseChkDigitLabel.TabIndex = 24
        Me.SpouseChkDigitLabel.Text = "("
        '
        'SpousePassportLabel
        '
        Me.SpousePassportLabel.AutoSize = True
        Me.SpousePassportLabel.Location = New System.Drawing.Point(8, 293)
        Me.SpousePassportLabel.Name = "SpousePassportLabel"
        Me.SpousePassportLabel.Size = New System.Drawing.Size(194, 15)
        Me.SpousePassportLabel.TabIndex = 25
        Me.SpousePassportLabel.Text = "Passport Number && Place of Issue"
        '
        'RAreaCodeLabel
        '
        Me.RAreaCodeLabel.AutoSize = True
        Me.RAreaCodeLabel.Location = New System.Drawing.Point(630, 318)
        Me.RAreaCodeLabel.Name = "RAreaCodeLabel"
        Me.RAreaCodeLabel.Size = New System.Drawing.Size(108, 45)
        Me.RAreaCodeLabel.TabIndex = 27
        Me.RAreaCodeLabel.Text = "Area Code (H=HK," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "K=KLN, N=NT," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F=Others)"
        '
        'RAddress1Label
        '
        Me.RAddress1Label.Location = New System.Drawing.Point(8, 318)
        Me.RAddress1Label.Name = "RAddress1Label"
        Me.RAddress1Label.Size = New System.Drawing.Size(146, 57)
        Me.RAddress1Label.TabIndex = 29
        Me.RAddress1Label.Text = "Residential" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Address (Area Code " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "not required)"
        '
        'CAddressLabel
        '
        Me.CAddressLabel.Location = New System.Drawing.Point(9, 374)
        Me.CAddressLabel.Name = "CAddressLabel"
        Me.CAddressLabel.Size = New System.Drawing.Size(129, 21)
        Me.CAddressLabel.TabIndex = 32
        Me.CAddressLabel.Text = "Postal Address"
        Me.CAddressLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CapacityLabel
        '
        Me.CapacityLabel.AutoSize = True
        Me.CapacityLabel.Location = New System.Drawing.Point(8, 405)
        Me.CapacityLabel.Name = "CapacityLabel"
        Me.CapacityLabel.Size = New System.Drawing.Size(156, 15)
        Me.CapacityLabel.TabIndex = 34
        Me.CapacityLabel.Text = "Capacity in which employed"
        '
        'PEmployerLabel
        '
        Me.PEmployerLabel.AutoSize = True
        Me.PEmployerLabel.Location = New System.Drawing.Point(8, 433)
        Me.PEmployerLabel.Name = "PEmployerLabel"
        Me.PEmployerLabel.Size = New System.Drawing.Size(283, 15)
        Me.PEmployerLabel.TabIndex = 36
        Me.PEmployerLabel.Text = "If part time, the name of his/her principal employer"
        '
        'SheetNoLabel
        '
        Me.SheetNoLabel.Location = New System.Drawing.Point(558, 20)
        Me.SheetNoLabel.Name = "SheetNoLabel"
        Me.SheetNoLabel.Size = New System.Drawing.Size(109, 15)
        Me.SheetNoLabel.TabIndex = 38
        Me.SheetNoLabel.Text = "Sheet Number"
        Me.SheetNoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EDay2Label
        '
        Me.EDay2Label.AutoSize = True
        Me.EDay2Label.Location = New System.Drawing.Point(615, 13)
        Me.EDay2Label.Name = "EDay2Label"
        Me.EDay2Label.Size = New System.Drawing.Size(17, 15)
        Me.EDay2Label.TabIndex = 6
        Me.EDay2Label.Text = "to"
        '
        'APeriodLabel
        '
        Me.APeriodLabel.AutoSize = True
        Me.APeriodLabel.Location = New System.Drawing.Point(9, 87)
        Me.APeriodLabel.Name = "APeriodLabel"
        Me.APeriodLabel.Size = New System.Drawing.Size(501, 15)
        Me.APeriodLabel.TabIndex = 19
        Me.APeriodLabel.Text = "a. Salary/Wages-----------------------------------------------------------------------------------------------------"
        '
        'BPeriodLabel
        '
        Me.BPeriodLabel.AutoSize = True
        Me.BPeriodLabel.Location = New System.Drawing.Point(9, 110)
        Me.BPeriodLabel.Name = "BPeriodLabel"
        Me.BPeriodLabel.Size = New System.Drawing.Size(496, 15)
        Me.BPeriodLabel.TabIndex = 25
        Me.BPeriodLabel.Text = "b. Leave Pay ---------------------------------------------------------------------------------------------------------"
        '
        'CPeriodLabel
        '
        Me.CPeriodLabel.AutoSize = True
        Me.CPeriodLabel.Location = New System.Drawing.Point(9, 134)
        Me.CPeriodLabel.Name = "CPeriodLabel"
        Me.CPeriodLabel.Size = New System.Drawing.Size(501, 15)
        Me.CPeriodLabel.TabIndex = 27
        Me.CPeriodLabel.Text = "c. Director's Fee ----------------------------------------------------------------------------------------------------"
        '
        'DPeriodLabel
        '
        Me.DPeriodLabel.AutoSize = True
        Me.DPeriodLabel.Location = New System.Drawing.Point(9, 155)
        Me.DPeriodLabel.Name = "DPeriodLabel"
        Me.DPeriodLabel.Size = New System.Drawing.Size(499, 15)
        Me.DPeriodLabel.TabIndex = 29
        Me.DPeriodLabel.Text = "d. Commission/Fees -----------------------------------------------------------------------------------------------"
        '
        'EPeriodLabel
        '
        Me.EPeriodLabel.AutoSize = True
        Me.EPeriodLabel.Location = New System.Drawing.Point(9, 179)
        Me.EPeriodLabel.Name = "EPeriodLabel"
        Me.EPeriodLabel.Size = New System.Drawing.Size(501, 15)
        Me.EPeriodLabel.TabIndex = 31
        Me.EPeriodLabel.Text = "e. Bonus ---------------------------------------------------------------------------------------------------------------"
        '
        'FPeriodLabel
        '
        Me.FPeriodLabel.AutoSize = True
        Me.FPeriodLabel.Location = New System.Drawing.Point(9, 203)
        Me.FPeriodLabel.Name = "FPeriodLabel"
        Me.FPeriodLabel.Size = New System.Drawing.Size(489, 15)
        Me.FPeriodLabel.TabIndex = 33
        Me.FPeriodLabel.Text = "f. Back Pay, Payment in Lieu of Notice, Terminal Awards or Gratuities ------------------------"
        '
        'GPeriodLabel
        '
        Me.GPeriodLabel.AutoSize = True
        Me.GPeriodLabel.Location = New System.Drawing.Point(9, 227)
        Me.GPeriodLabel.Name = "GPeriodLabel"
        Me.GPeriodLabel.Size = New System.Drawing.Size(499, 15)
        Me.GPeriodLabel.TabIndex = 35
        Me.GPeriodLabel.Text = "g. Certain Payments from Retirement Schemes ----------------------------------------------------------"
        '
        'HPeriodLabel
        '
        Me.HPeriodLabel.AutoSize = True
        Me.HPeriodLabel.Location = New System.Drawing.Point(9, 251)
        Me.HPeriodLabel.Name = "HPeriodLabel"
        Me.HPeriodLabel.Size = New System.Drawing.Size(494, 15)
        Me.HPeriodLabel.TabIndex = 37
        Me.HPeriodLabel.Text = "h. Salaries Tax paid by Employer -----------------------------------------------------------------------------"
        '
        'IPeriodLabel
        '
        Me.IPeriodLabel.AutoSize = True
        Me.IPeriodLabel.Location = New System.Drawing.Point(9, 275)
        Me.IPeriodLabel.Name = "IPeriodLabel"
        Me.IPeriodLabel.Size = New System.Drawing.Size(498, 15)
        Me.IPeriodLabel.TabIndex = 39
        Me.IPeriodLabel.Text = "i. Education Benefits ----------------------------------------------------------------------------------------------"
        '
        'JPeriodLabel
        '
        Me.JPeriodLabel.AutoSize = True
        Me.JPeriodLabel.Location = New System.Drawing.Point(9, 299)
        Me.JPeriodLabel.Name = "JPeriodLabel"
        Me.JPeriodLabel.Size = New System.Drawing.Size(502, 15)
        Me.JPeriodLabel.TabIndex = 41
        Me.JPeriodLabel.Text = "j. Gain realized under Share Option Scheme ---------------------------------------------------------------"
        '
        'KNature1Label
        '
        Me.KNature1Label.AutoSize = True
        Me.KNature1Label.Location = New System.Drawing.Point(47, 344)
        Me.KNature1Label.Name = "KNature1Label"
        Me.KNature1Label.Size = New System.Drawing.Size(45, 15)
        Me.KNature1Label.TabIndex = 44
        Me.KNature1Label.Text = "Nature"
        '
        'KNature2Label
        '
        Me.KNature2Label.AutoSize = True
        Me.KNature2Label.Location = New System.Drawing.Point(47, 368)
        Me.KNature2Label.Name = "KNature2Label"
        Me.KNature2Label.Size = New System.Drawing.Size(45, 15)
        Me.KNature2Label.TabIndex = 46
        Me.KNature2Label.Text = "Nature"
        '
        'KNature3Label
        '
        Me.KNature3Label.AutoSize = True
        Me.KNature3Label.Location = New System.Drawing.Point(47, 393)
        Me.KNature3Label.Name = "KNature3Label"
        Me.KNature3Label.Size = New System.Drawing.Size(45, 15)
        Me.KNature3Label.TabIndex = 48
        Me.KNature3Label.Text = "Nature"
        '
        'LPeriodLabel
        '
        Me.LPeriodLabel.AutoSize = True
        Me.LPeriodLabel.Location = New System.Drawing.Point(9, 417)
        Me.LPeriodLabel.Name = "LPeriodLabel"
        Me.LPeriodLabel.Size = New System.Drawing.Size(502, 15)
        Me.LPeriodLabel.TabIndex = 50
        Me.LPeriodLabel.Text = "l. Pensions ------------------------------------------------------------------------------------------------------------"
        '
        'QFlagLabel
        '
        Me.QFlagLabel.AutoSize = True
        Me.QFlagLabel.BackColor = System.Drawing.Color.Transparent
        Me.QFlagLabel.Location = New System.Drawing.Point(21, 13)
        Me.QFlagLabel.Name = "QFlagLabel"
        Me.QFlagLabel.Size = New System.Drawing.Size(236, 15)
        Me.QFlagLabel.TabIndex = 0
        Me.QFlagLabel.Text = "Particulars of Place of Residence provided"
        '
        'Q1Address1Label
        '
        Me.Q1Address1Label.AutoSize = True
        Me.Q1Address1Label.Location = New System.Drawing.Point(21, 57)
        Me.Q1Address1Label.Name = "Q1Address1Label"
        Me.Q1Address1Label.Size = New System.Drawing.Size(62, 15)
        Me.Q1Address1Label.TabIndex = 3
        Me.Q1Address1Label.Text = "Address 1"
        '
        'Q1NatureLabel
        '
        Me.Q1NatureLabel.AutoSize = True
        Me.Q1NatureLabel.Location = New System.Drawing.Point(21, 113)
        Me.Q1NatureLabel.Name = "Q1NatureLabel"
        Me.Q1NatureLabel.Size = New System.Drawing.Size(45, 15)
        Me.Q1NatureLabel.TabIndex = 6
        Me.Q1NatureLabel.Text = "Nature"
        '
        'Q1PeriodLabel
        '
        Me.Q1PeriodLabel.AutoSize = True
        Me.Q1PeriodLabel.Location = New System.Drawing.Point(362, 113)
        Me.Q1PeriodLabel.Name = "Q1PeriodLabel"
        Me.Q1PeriodLabel.Size = New System.Drawing.Size(91, 15)
        Me.Q1PeriodLabel.TabIndex = 8
        Me.Q1PeriodLabel.Text = "Period provided"
        '
        'Q1Rent1Label
        '
        Me.Q1Rent1Label.AutoSize = True
        Me.Q1Rent1Label.Location = New System.Drawing.Point(20, 143)
        Me.Q1Rent1Label.Name = "Q1Rent1Label"
        Me.Q1Rent1Label.Size = New System.Drawing.Size(192, 15)
        Me.Q1Rent1Label.TabIndex = 10
        Me.Q1Rent1Label.Text = "Rent paid to Landlord by Employer"
        '
        'Q1Rent2Label
        '
        Me.Q1Rent2Label.AutoSize = True
        Me.Q1Rent2Label.Location = New System.Drawing.Point(20, 171)
        Me.Q1Rent2Label.Name = "Q1Rent2Label"
        Me.Q1Rent2Label.Size = New System.Drawing.Size(192, 15)
        Me.Q1Rent2Label.TabIndex = 13
        Me.Q1Rent2Label.Text = "Rent paid to Landlord by Employee"
        '
        'Q1Rent3Label
        '
        Me.Q1Rent3Label.AutoSize = True
        Me.Q1Rent3Label.Location = New System.Drawing.Point(20, 199)
        Me.Q1Rent3Label.Name = "Q1Rent3Label"
        Me.Q1Rent3Label.Size = New System.Drawing.Size(220, 15)
        Me.Q1Rent3Label.TabIndex = 15
        Me.Q1Rent3Label.Text = "Rent refunded to Employee by Employer"
        '
        'Q1Rent4Label
        '
        Me.Q1Rent4Label.AutoSize = True
        Me.Q1Rent4Label.Location = New System.Drawing.Point(20, 227)
        Me.Q1Rent4Label.Name = "Q1Rent4Label"
        Me.Q1Rent4Label.Size = New System.Drawing.Size(194, 15)
        Me.Q1Rent4Label.TabIndex = 17
        Me.Q1Rent4Label.Text = "Rent paid to Employer by Employee"
        '
        'Q2Address1Label
        '
        Me.Q2Address1Label.AutoSize = True
        Me.Q2Address1Label.Location = New System.Drawing.Point(20, 271)
        Me.Q2Address1Label.Name = "Q2Address1Label"
        Me.Q2Address1Label.Size = New System.Drawing.Size(62, 15)
        Me.Q2Address1Label.TabIndex = 22
        Me.Q2Address1Label.Text = "Address 2"
        '
        'Q2NatureLabel
        '
        Me.Q2NatureLabel.AutoSize = True
        Me.Q2NatureLabel.Location = New System.Drawing.Point(20, 328)
        Me.Q2NatureLabel.Name = "Q2NatureLabel"
        Me.Q2NatureLabel.Size = New System.Drawing.Size(45, 15)
        Me.Q2NatureLabel.TabIndex = 25
        Me.Q2NatureLabel.Text = "Nature"
        '
        'Q2PeriodLabel
        '
        Me.Q2PeriodLabel.AutoSize = True
        Me.Q2PeriodLabel.Location = New System.Drawing.Point(362, 328)
        Me.Q2PeriodLabel.Name = "Q2PeriodLabel"
        Me.Q2PeriodLabel.Size = New System.Drawing.Size(91, 15)
        Me.Q2PeriodLabel.TabIndex = 27
        Me.Q2PeriodLabel.Text = "Period provided"
        '
        'Q2Rent1Label
        '
        Me.Q2Rent1Label.AutoSize = True
        Me.Q2Rent1Label.Location = New System.Drawing.Point(21, 357)
        Me.Q2Rent1Label.Name = "Q2Rent1Label"
        Me.Q2Rent1Label.Size = New System.Drawing.Size(192, 15)
        Me.Q2Rent1Label.TabIndex = 29
        Me.Q2Rent1Label.Text = "Rent paid to Landlord by Employer"
        '
        'Q2Rent2Label
        '
        Me.Q2Rent2Label.AutoSize = True
        Me.Q2Rent2Label.Location = New System.Drawing.Point(21, 384)
        Me.Q2Rent2Label.Name = "Q2Rent2Label"
        Me.Q2Rent2Label.Size = New System.Drawing.Size(192, 15)
        Me.Q2Rent2Label.TabIndex = 31
        Me.Q2Rent2Label.Text = "Rent paid to Landlord by Employee"
        '
        'Q2Rent3Label
        '
        Me.Q2Rent3Label.AutoSize = True
        Me.Q2Rent3Label.Location = New System.Drawing.Point(21, 411)
        Me.Q2Rent3Label.Name = "Q2Rent3Label"
        Me.Q2Rent3Label.Size = New System.Drawing.Size(220, 15)
        Me.Q2Rent3Label.TabIndex = 33
        Me.Q2Rent3Label.Text = "Rent refunded to Employee by Employer"
        '
        'Q2Rent4Label
        '
        Me.Q2Rent4Label.AutoSize = True
        Me.Q2Rent4Label.Location = New System.Drawing.Point(21, 439)
        Me.Q2Rent4Label.Name = "Q2Rent4Label"
        Me.Q2Rent4Label.Size = New System.Drawing.Size(194, 15)
        Me.Q2Rent4Label.TabIndex = 35
        Me.Q2Rent4Label.Text = "Rent paid to Employer by Employee"
        '
        'OSeaFlagLabel
        '
        Me.OSeaFlagLabel.AutoSize = True
        Me.OSeaFlagLabel.Location = New System.Drawing.Point(16, 24)
        Me.OSeaFlagLabel.Name = "OSeaFlagLabel"
        Me.OSeaFlagLabel.Size = New System.Drawing.Size(383, 30)
        Me.OSeaFlagLabel.TabIndex = 0
        Me.OSeaFlagLabel.Text = "Whether the employee was wholly or partly paid either in " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hong Kong or else" & _
            "where by a non-Hong Kong company (0=No, 1=Yes)"
        '
        'OSeaAmountLabel
        '
        Me.OSeaAmountLabel.AutoSize = True
        Me.OSeaAmountLabel.Location = New System.Drawing.Point(16, 70)
        Me.OSeaAmountLabel.Name = "OSeaAmountLabel"
        Me.OSeaAmountLabel.Size = New System.Drawing.Size(360, 30)
        Me.OSeaAmountLabel.TabIndex = 2
        Me.OSeaAmountLabel.Text = "If yes, please state:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amount (if known) (This amount must also be included" & _
            " in Page 2)"
        '
        'OSeaNameLabel
        '
        Me.OSeaNameLabel.AutoSize = True
        Me.OSeaNameLabel.Location = New System.Drawing.Point(16, 117)
        Me.OSeaNameLabel.Name = "OSeaNameLabel"
        Me.OSeaNameLabel.Size = New System.Drawing.Size(209, 15)
        Me.OSeaNameLabel.TabIndex = 4
        Me.OSeaNameLabel.Text = "Name of the non-Hong Kong company"
        '
        'OSeaAddressLabel
        '
        Me.OSeaAddressLabel.AutoSize = True
        Me.OSeaAddressLabel.Location = New System.Drawing.Point(16, 182)
        Me.OSeaAddressLabel.Name = "OSeaAddressLabel"
        Me.OSeaAddressLabel.Size = New System.Drawing.Size(52, 15)
        Me.OSeaAddressLabel.TabIndex = 6
        Me.OSeaAddressLabel.Text = "Address"
        '
        'FileNoLabel
        '
        Me.FileNoLabel.AutoSize = True
        Me.FileNoLabel.Location = New System.Drawing.Point(16, 246)
        Me.FileNoLabel.Name = "FileNoLabel"
        Me.FileNoLabel.Size = New System.Drawing.Size(717, 60)
        Me.FileNoLabel.TabIndex = 8
        Me.FileNoLabel.Text = resources.GetString("FileNoLabel.Text")
        '
        'RemarkLabel
        '
        Me.RemarkLabel.AutoSize = True
        Me.RemarkLabel.Location = New System.Drawing.Point(17, 319)
        Me.RemarkLabel.Name = "RemarkLabel"
        Me.RemarkLabel.Size = New System.Drawing.Size(58, 15)
        Me.RemarkLabel.TabIndex = 10
        Me.RemarkLabel.Text = "Remarks"
        '
        'EDay1Label
        '
        Me.EDay1Label.AutoSize = True
        Me.EDay1Label.Location = New System.Drawing.Point(9, 13)
        Me.EDay1Label.Name = "EDay1Label"
        Me.EDay1Label.Size = New System.Drawing.Size(399, 15)
        Me.EDay1Label.TabIndex = 0
        Me.EDay1Label.Text = "Period of employment for the year from 01 April 1010 to 31 March 1011"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TabControl1.Location = New System.Drawing.Point(7, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(780, 497)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SheetNoLabel)
        Me.TabPage1.Controls.Add(Me.SheetNoTextBox)
        Me.TabPage1.Controls.Add(Me.PEmployerTextBox)
        Me.TabPage1.Controls.Add(Me.CapacityTextBox)
        Me.TabPage1.Controls.Add(Me.CAddressTextBox)
        Me.TabPage1.Controls.Add(Me.RAddress2TextBox)
        Me.TabPage1.Controls.Add(Me.RAddress1TextBox)
        Me.TabPage1.Controls.Add(Me.RAreaCodeTextBox)
        Me.TabPage1.Controls.Add(Me.RAreaCodeLabel)
        Me.TabPage1.Controls.Add(Me.SpousePassportTextBox)
        Me.TabPage1.Controls.Add(Me.SpouseChkDigitLabel)
        Me.TabPage1.Controls.Add(Me.SpouseChkDigitTextBox)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.SpouseHKIDTextBox)
        Me.TabPage1.Controls.Add(Me.SpouseNameTextBox)
        Me.TabPage1.Controls.Add(Me.MStatusTextBox)
        Me.TabPage1.Controls.Add(Me.SexTextBox)
        Me.TabPage1.Controls.Add(Me.PassportTextBox)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.ChkDigitLabel)
        Me.TabPage1.Controls.Add(Me.ChkDigitTextBox)
        Me.TabPage1.Controls.Add(Me.HKIDTextBox)
        Me.TabPage1.Controls.Add(Me.ChineseNameTextBox)
        Me.TabPage1.Controls.Add(Me.FirstNameTextBox)
        Me.TabPage1.Controls.Add(Me.SurnameTextBox)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.PEmployerLabel)
        Me.TabPage1.Controls.Add(Me.CapacityLabel)
        Me.TabPage1.Controls.Add(Me.CAddressLabel)
        Me.TabPage1.Controls.Add(Me.RAddress1Label)
        Me.TabPage1.Controls.Add(Me.SpousePassportLabel)
        Me.TabPage1.Controls.Add(Me.SpouseHKIDLabel)
        Me.TabPage1.Controls.Add(Me.SpouseNameLabel)
        Me.TabPage1.Controls.Add(Me.MStatusLabel)
        Me.TabPage1.Controls.Add(Me.SexLabel)
        Me.TabPage1.Controls.Add(Me.PassportLabel)
        Me.TabPage1.Controls.Add(Me.HKIDLabel)
        Me.TabPage1.Controls.Add(Me.ChineseNameLabel)
        Me.TabPage1.Controls.Add(Me.FirstNameLabel)
        Me.TabPage1.Controls.Add(Me.SurnameLabel)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(772, 469)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Page 1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SheetNoTextBox
        '
        Me.SheetNoTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.SheetNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "SheetNo", True))
        Me.SheetNoTextBox.Enabled = False
        Me.SheetNoTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.SheetNoTextBox.Location = New System.Drawing.Point(675, 16)
        Me.SheetNoTextBox.MaxLength = 6
        Me.SheetNoTextBox.Name = "SheetNoTextBox"
        Me.SheetNoTextBox.Size = New System.Drawing.Size(70, 22)
        Me.SheetNoTextBox.TabIndex = 39
        '
        'EmployeeBindingSource
        '
        Me.EmployeeBindingSource.DataMember = "Employee"
        Me.EmployeeBindingSource.DataSource = Me.Ir56bDS
        '
        'Ir56bDS
        '
        Me.Ir56bDS.DataSetName = "ir56bDataSet"
        Me.Ir56bDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PEmployerTextBox
        '
        Me.PEmployerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "PEmployer", True))
        Me.PEmployerTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.PEmployerTextBox.Location = New System.Drawing.Point(346, 430)
        Me.PEmployerTextBox.MaxLength = 30
        Me.PEmployerTextBox.Name = "PEmployerTextBox"
        Me.PEmployerTextBox.Size = New System.Drawing.Size(399, 22)
        Me.PEmployerTextBox.TabIndex = 20
        '
        'CapacityTextBox
        '
        Me.CapacityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Capacity", True))
        Me.CapacityTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.CapacityTextBox.Location = New System.Drawing.Point(202, 402)
        Me.CapacityTextBox.MaxLength = 40
        Me.CapacityTextBox.Name = "CapacityTextBox"
        Me.CapacityTextBox.Size = New System.Drawing.Size(543, 22)
        Me.CapacityTextBox.TabIndex = 19
        '
        'CAddressTextBox
        '
        Me.CAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "CAddress", True))
        Me.CAddressTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.CAddressTextBox.Location = New System.Drawing.Point(144, 374)
        Me.CAddressTextBox.MaxLength = 60
        Me.CAddressTextBox.Name = "CAddressTextBox"
        Me.CAddressTextBox.Size = New System.Drawing.Size(601, 22)
        Me.CAddressTextBox.TabIndex = 18
        '
        'RAddress2TextBox
        '
        Me.RAddress2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "RAddress2", True))
        Me.RAddress2TextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.RAddress2TextBox.Location = New System.Drawing.Point(144, 346)
        Me.RAddress2TextBox.MaxLength = 45
        Me.RAddress2TextBox.Name = "RAddress2TextBox"
        Me.RAddress2TextBox.Size = New System.Drawing.Size(482, 22)
        Me.RAddress2TextBox.TabIndex = 16
        '
        'RAddress1TextBox
        '
        Me.RAddress1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "RAddress1", True))
        Me.RAddress1TextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.RAddress1TextBox.Location = New System.Drawing.Point(144, 318)
        Me.RAddress1TextBox.MaxLength = 45
        Me.RAddress1TextBox.Name = "RAddress1TextBox"
        Me.RAddress1TextBox.Size = New System.Drawing.Size(482, 22)
        Me.RAddress1TextBox.TabIndex = 15
        '
        'RAreaCodeTextBox
        '
        Me.RAreaCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "RAreaCode", True))
        Me.RAreaCodeTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.RAreaCodeTextBox.Location = New System.Drawing.Point(720, 346)
        Me.RAreaCodeTextBox.MaxLength = 1
        Me.RAreaCodeTextBox.Name = "RAreaCodeTextBox"
        Me.RAreaCodeTextBox.Size = New System.Drawing.Size(25, 22)
        Me.RAreaCodeTextBox.TabIndex = 17
        Me.RAreaCodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RAreaCodeTextBox.WordWrap = False
        '
        'SpousePassportTextBox
        '
        Me.SpousePassportTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "SpousePassport", True))
        Me.SpousePassportTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.SpousePassportTextBox.Location = New System.Drawing.Point(253, 290)
        Me.SpousePassportTextBox.MaxLength = 40
        Me.SpousePassportTextBox.Name = "SpousePassportTextBox"
        Me.SpousePassportTextBox.Size = New System.Drawing.Size(491, 22)
        Me.SpousePassportTextBox.TabIndex = 14
        '
        'SpouseChkDigitTextBox
        '
        Me.SpouseChkDigitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "SpouseChkDigit", True))
        Me.SpouseChkDigitTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.SpouseChkDigitTextBox.Location = New System.Drawing.Point(397, 262)
        Me.SpouseChkDigitTextBox.MaxLength = 1
        Me.SpouseChkDigitTextBox.Name = "SpouseChkDigitTextBox"
        Me.SpouseChkDigitTextBox.Size = New System.Drawing.Size(26, 22)
        Me.SpouseChkDigitTextBox.TabIndex = 13
        '
        'SpouseHKIDTextBox
        '
        Me.SpouseHKIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "SpouseHKID", True))
        Me.SpouseHKIDTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.SpouseHKIDTextBox.Location = New System.Drawing.Point(253, 262)
        Me.SpouseHKIDTextBox.MaxLength = 8
        Me.SpouseHKIDTextBox.Name = "SpouseHKIDTextBox"
        Me.SpouseHKIDTextBox.Size = New System.Drawing.Size(116, 22)
        Me.SpouseHKIDTextBox.TabIndex = 12
        '
        'SpouseNameTextBox
        '
        Me.SpouseNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "SpouseName", True))
        Me.SpouseNameTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.SpouseNameTextBox.Location = New System.Drawing.Point(212, 234)
        Me.SpouseNameTextBox.MaxLength = 50
        Me.SpouseNameTextBox.Name = "SpouseNameTextBox"
        Me.SpouseNameTextBox.Size = New System.Drawing.Size(532, 22)
        Me.SpouseNameTextBox.TabIndex = 11
        '
        'MStatusTextBox
        '
        Me.MStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "MStatus", True))
        Me.MStatusTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.MStatusTextBox.Location = New System.Drawing.Point(604, 206)
        Me.MStatusTextBox.MaxLength = 1
        Me.MStatusTextBox.Name = "MStatusTextBox"
        Me.MStatusTextBox.Size = New System.Drawing.Size(26, 22)
        Me.MStatusTextBox.TabIndex = 10
        Me.MStatusTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexTextBox
        '
        Me.SexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Sex", True))
        Me.SexTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.SexTextBox.Location = New System.Drawing.Point(99, 206)
        Me.SexTextBox.MaxLength = 1
        Me.SexTextBox.Name = "SexTextBox"
        Me.SexTextBox.Size = New System.Drawing.Size(27, 22)
        Me.SexTextBox.TabIndex = 9
        Me.SexTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PassportTextBox
        '
        Me.PassportTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Passport", True))
        Me.PassportTextBox.Location = New System.Drawing.Point(246, 169)
        Me.PassportTextBox.MaxLength = 40
        Me.PassportTextBox.Name = "PassportTextBox"
        Me.PassportTextBox.Size = New System.Drawing.Size(479, 22)
        Me.PassportTextBox.TabIndex = 8
        '
        'ChkDigitTextBox
        '
        Me.ChkDigitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "ChkDigit", True))
        Me.ChkDigitTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ChkDigitTextBox.Location = New System.Drawing.Point(336, 141)
        Me.ChkDigitTextBox.MaxLength = 1
        Me.ChkDigitTextBox.Name = "ChkDigitTextBox"
        Me.ChkDigitTextBox.Size = New System.Drawing.Size(26, 22)
        Me.ChkDigitTextBox.TabIndex = 7
        '
        'HKIDTextBox
        '
        Me.HKIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "HKID", True))
        Me.HKIDTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.HKIDTextBox.Location = New System.Drawing.Point(192, 141)
        Me.HKIDTextBox.MaxLength = 8
        Me.HKIDTextBox.Name = "HKIDTextBox"
        Me.HKIDTextBox.Size = New System.Drawing.Size(116, 22)
        Me.HKIDTextBox.TabIndex = 6
        '
        'ChineseNameTextBox
        '
        Me.ChineseNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "ChineseName", True))
        Me.ChineseNameTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ChineseNameTextBox.Location = New System.Drawing.Point(160, 113)
        Me.ChineseNameTextBox.MaxLength = 25
        Me.ChineseNameTextBox.Name = "ChineseNameTextBox"
        Me.ChineseNameTextBox.Size = New System.Drawing.Size(584, 22)
        Me.ChineseNameTextBox.TabIndex = 5
        '
        'FirstNameTextBox
        '
        Me.FirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "FirstName", True))
        Me.FirstNameTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.FirstNameTextBox.Location = New System.Drawing.Point(161, 85)
        Me.FirstNameTextBox.MaxLength = 55
        Me.FirstNameTextBox.Name = "FirstNameTextBox"
        Me.FirstNameTextBox.Size = New System.Drawing.Size(584, 22)
        Me.FirstNameTextBox.TabIndex = 4
        '
        'SurnameTextBox
        '
        Me.SurnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Surname", True))
        Me.SurnameTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.SurnameTextBox.Location = New System.Drawing.Point(161, 57)
        Me.SurnameTextBox.MaxLength = 20
        Me.SurnameTextBox.Name = "SurnameTextBox"
        Me.SurnameTextBox.Size = New System.Drawing.Size(401, 22)
        Me.SurnameTextBox.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RBtnAStatus)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.RBtnSStatus)
        Me.GroupBox1.Controls.Add(Me.RBtnRStatus)
        Me.GroupBox1.Controls.Add(Me.RBtnOStatus)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(509, 49)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'RBtnAStatus
        '
        Me.RBtnAStatus.AutoSize = True
        Me.RBtnAStatus.Location = New System.Drawing.Point(189, 16)
        Me.RBtnAStatus.Name = "RBtnAStatus"
        Me.RBtnAStatus.Size = New System.Drawing.Size(81, 19)
        Me.RBtnAStatus.TabIndex = 4
        Me.RBtnAStatus.TabStop = True
        Me.RBtnAStatus.Text = "Additional"
        Me.RBtnAStatus.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Record Type"
        '
        'RBtnSStatus
        '
        Me.RBtnSStatus.AutoSize = True
        Me.RBtnSStatus.Location = New System.Drawing.Point(396, 16)
        Me.RBtnSStatus.Name = "RBtnSStatus"
        Me.RBtnSStatus.Size = New System.Drawing.Size(107, 19)
        Me.RBtnSStatus.TabIndex = 2
        Me.RBtnSStatus.Text = "Supplementary"
        Me.RBtnSStatus.UseVisualStyleBackColor = True
        '
        'RBtnRStatus
        '
        Me.RBtnRStatus.AutoSize = True
        Me.RBtnRStatus.Location = New System.Drawing.Point(288, 16)
        Me.RBtnRStatus.Name = "RBtnRStatus"
        Me.RBtnRStatus.Size = New System.Drawing.Size(95, 19)
        Me.RBtnRStatus.TabIndex = 1
        Me.RBtnRStatus.Text = "Replacement"
        Me.RBtnRStatus.UseVisualStyleBackColor = True
        '
        'RBtnOStatus
        '
        Me.RBtnOStatus.AutoSize = True
        Me.RBtnOStatus.Checked = True
        Me.RBtnOStatus.Location = New System.Drawing.Point(98, 16)
        Me.RBtnOStatus.Name = "RBtnOStatus"
        Me.RBtnOStatus.Size = New System.Drawing.Size(73, 19)
        Me.RBtnOStatus.TabIndex = 0
        Me.RBtnOStatus.TabStop = True
        Me.RBtnOStatus.Text = "Original"
        Me.RBtnOStatus.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.TotalTextBox)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.LIncomeTextBox)
        Me.TabPage2.Controls.Add(Me.KIncome3TextBox)
        Me.TabPage2.Controls.Add(Me.KIncome2TextBox)
        Me.TabPage2.Controls.Add(Me.KIncome1TextBox)
        Me.TabPage2.Controls.Add(Me.JIncomeTextBox)
        Me.TabPage2.Controls.Add(Me.IIncomeTextBox)
        Me.TabPage2.Controls.Add(Me.HIncomeTextBox)
        Me.TabPage2.Controls.Add(Me.GIncomeTextBox)
        Me.TabPage2.Controls.Add(Me.FIncomeTextBox)
        Me.TabPage2.Controls.Add(Me.EIncomeTextBox)
        Me.TabPage2.Controls.Add(Me.DIncomeTextBox)
        Me.TabPage2.Controls.Add(Me.CIncomeTextBox)
        Me.TabPage2.Controls.Add(Me.BIncomeTextBox)
        Me.TabPage2.Controls.Add(Me.AIncomeTextBox)
        Me.TabPage2.Controls.Add(Me.KPeriod3TextBox)
        Me.TabPage2.Controls.Add(Me.KPeriod2TextBox)
        Me.TabPage2.Controls.Add(Me.KPeriod1TextBox)
        Me.TabPage2.Controls.Add(Me.LPeriodTextBox)
        Me.TabPage2.Controls.Add(Me.KNature3Label)
        Me.TabPage2.Controls.Add(Me.KNature3TextBox)
        Me.TabPage2.Controls.Add(Me.KNature2Label)
        Me.TabPage2.Controls.Add(Me.KNature2TextBox)
        Me.TabPage2.Controls.Add(Me.KNature1Label)
        Me.TabPage2.Controls.Add(Me.KNature1TextBox)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.JPeriodTextBox)
        Me.TabPage2.Controls.Add(Me.IPeriodTextBox)
        Me.TabPage2.Controls.Add(Me.HPeriodTextBox)
        Me.TabPage2.Controls.Add(Me.GPeriodTextBox)
        Me.TabPage2.Controls.Add(Me.FPeriodTextBox)
        Me.TabPage2.Controls.Add(Me.EPeriodTextBox)
        Me.TabPage2.Controls.Add(Me.DPeriodTextBox)
        Me.TabPage2.Controls.Add(Me.CPeriodTextBox)
        Me.TabPage2.Controls.Add(Me.BPeriodTextBox)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.APeriodTextBox)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.EYear2TextBox)
        Me.TabPage2.Controls.Add(Me.EMonth2TextBox)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.EDay2Label)
        Me.TabPage2.Controls.Add(Me.EDay2TextBox)
        Me.TabPage2.Controls.Add(Me.EYear1TextBox)
        Me.TabPage2.Controls.Add(Me.EMonth1TextBox)
        Me.TabPage2.Controls.Add(Me.EDay1Label)
        Me.TabPage2.Controls.Add(Me.EDay1TextBox)
        Me.TabPage2.Controls.Add(EMonth1Label)
        Me.TabPage2.Controls.Add(EYear1Label)
        Me.TabPage2.Controls.Add(EMonth2Label)
        Me.TabPage2.Controls.Add(EYear2Label)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.LPeriodLabel)
        Me.TabPage2.Controls.Add(Me.JPeriodLabel)
        Me.TabPage2.Controls.Add(Me.IPeriodLabel)
        Me.TabPage2.Controls.Add(Me.HPeriodLabel)
        Me.TabPage2.Controls.Add(Me.GPeriodLabel)
        Me.TabPage2.Controls.Add(Me.FPeriodLabel)
        Me.TabPage2.Controls.Add(Me.EPeriodLabel)
        Me.TabPage2.Controls.Add(Me.DPeriodLabel)
        Me.TabPage2.Controls.Add(Me.CPeriodLabel)
        Me.TabPage2.Controls.Add(Me.BPeriodLabel)
        Me.TabPage2.Controls.Add(Me.APeriodLabel)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(772, 469)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Page 2"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(647, 65)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(122, 19)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "EXCLUDE CENTS"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(7, 443)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(0, 15)
        Me.Label25.TabIndex = 73
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(652, 48)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(109, 17)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Amount (HK$)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalTextBox
        '
        Me.TotalTextBox.Enabled = False
        Me.TotalTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TotalTextBox.Location = New System.Drawing.Point(647, 441)
        Me.TotalTextBox.Name = "TotalTextBox"
        Me.TotalTextBox.Size = New System.Drawing.Size(114, 22)
        Me.TotalTextBox.TabIndex = 71
        Me.TotalTextBox.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(598, 441)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 15)
        Me.Label12.TabIndex = 70
        Me.Label12.Text = "Total"
        '
        'LIncomeTextBox
        '
        Me.LIncomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "lIncome", True))
        Me.LIncomeTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.LIncomeTextBox.Location = New System.Drawing.Point(647, 417)
        Me.LIncomeTextBox.MaxLength = 11
        Me.LIncomeTextBox.Name = "LIncomeTextBox"
        Me.LIncomeTextBox.Size = New System.Drawing.Size(114, 22)
        Me.LIncomeTextBox.TabIndex = 44
        '
        'KIncome3TextBox
        '
        Me.KIncome3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "kIncome3", True))
        Me.KIncome3TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.KIncome3TextBox.Location = New System.Drawing.Point(647, 393)
        Me.KIncome3TextBox.MaxLength = 11
        Me.KIncome3TextBox.Name = "KIncome3TextBox"
        Me.KIncome3TextBox.Size = New System.Drawing.Size(114, 22)
        Me.KIncome3TextBox.TabIndex = 42
        '
        'KIncome2TextBox
        '
        Me.KIncome2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "kIncome2", True))
        Me.KIncome2TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.KIncome2TextBox.Location = New System.Drawing.Point(647, 368)
        Me.KIncome2TextBox.MaxLength = 11
        Me.KIncome2TextBox.Name = "KIncome2TextBox"
        Me.KIncome2TextBox.Size = New System.Drawing.Size(114, 22)
        Me.KIncome2TextBox.TabIndex = 39
        '
        'KIncome1TextBox
        '
        Me.KIncome1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "kIncome1", True))
        Me.KIncome1TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.KIncome1TextBox.Location = New System.Drawing.Point(647, 344)
        Me.KIncome1TextBox.MaxLength = 11
        Me.KIncome1TextBox.Name = "KIncome1TextBox"
        Me.KIncome1TextBox.Size = New System.Drawing.Size(114, 22)
        Me.KIncome1TextBox.TabIndex = 36
        '
        'JIncomeTextBox
        '
        Me.JIncomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "jIncome", True))
        Me.JIncomeTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.JIncomeTextBox.Location = New System.Drawing.Point(647, 299)
        Me.JIncomeTextBox.MaxLength = 11
        Me.JIncomeTextBox.Name = "JIncomeTextBox"
        Me.JIncomeTextBox.Size = New System.Drawing.Size(114, 22)
        Me.JIncomeTextBox.TabIndex = 33
        '
        'IIncomeTextBox
        '
        Me.IIncomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "iIncome", True))
        Me.IIncomeTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IIncomeTextBox.Location = New System.Drawing.Point(647, 275)
        Me.IIncomeTextBox.MaxLength = 11
        Me.IIncomeTextBox.Name = "IIncomeTextBox"
        Me.IIncomeTextBox.Size = New System.Drawing.Size(114, 22)
        Me.IIncomeTextBox.TabIndex = 31
        '
        'HIncomeTextBox
        '
        Me.HIncomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "hIncome", True))
        Me.HIncomeTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.HIncomeTextBox.Location = New System.Drawing.Point(647, 251)
        Me.HIncomeTextBox.MaxLength = 11
        Me.HIncomeTextBox.Name = "HIncomeTextBox"
        Me.HIncomeTextBox.Size = New System.Drawing.Size(114, 22)
        Me.HIncomeTextBox.TabIndex = 29
        '
        'GIncomeTextBox
        '
        Me.GIncomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "gIncome", True))
        Me.GIncomeTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.GIncomeTextBox.Location = New System.Drawing.Point(647, 227)
        Me.GIncomeTextBox.MaxLength = 11
        Me.GIncomeTextBox.Name = "GIncomeTextBox"
        Me.GIncomeTextBox.Size = New System.Drawing.Size(114, 22)
        Me.GIncomeTextBox.TabIndex = 27
        '
        'FIncomeTextBox
        '
        Me.FIncomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "fIncome", True))
        Me.FIncomeTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.FIncomeTextBox.Location = New System.Drawing.Point(647, 203)
        Me.FIncomeTextBox.MaxLength = 11
        Me.FIncomeTextBox.Name = "FIncomeTextBox"
        Me.FIncomeTextBox.Size = New System.Drawing.Size(114, 22)
        Me.FIncomeTextBox.TabIndex = 25
        '
        'EIncomeTextBox
        '
        Me.EIncomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "eIncome", True))
        Me.EIncomeTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.EIncomeTextBox.Location = New System.Drawing.Point(647, 179)
        Me.EIncomeTextBox.MaxLength = 11
        Me.EIncomeTextBox.Name = "EIncomeTextBox"
        Me.EIncomeTextBox.Size = New System.Drawing.Size(114, 22)
        Me.EIncomeTextBox.TabIndex = 23
        '
        'DIncomeTextBox
        '
        Me.DIncomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "dIncome", True))
        Me.DIncomeTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.DIncomeTextBox.Location = New System.Drawing.Point(647, 155)
        Me.DIncomeTextBox.MaxLength = 11
        Me.DIncomeTextBox.Name = "DIncomeTextBox"
        Me.DIncomeTextBox.Size = New System.Drawing.Size(114, 22)
        Me.DIncomeTextBox.TabIndex = 21
        '
        'CIncomeTextBox
        '
        Me.CIncomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "cIncome", True))
        Me.CIncomeTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CIncomeTextBox.Location = New System.Drawing.Point(647, 131)
        Me.CIncomeTextBox.MaxLength = 11
        Me.CIncomeTextBox.Name = "CIncomeTextBox"
        Me.CIncomeTextBox.Size = New System.Drawing.Size(114, 22)
        Me.CIncomeTextBox.TabIndex = 19
        '
        'BIncomeTextBox
        '
        Me.BIncomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "bIncome", True))
        Me.BIncomeTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.BIncomeTextBox.Location = New System.Drawing.Point(647, 107)
        Me.BIncomeTextBox.MaxLength = 11
        Me.BIncomeTextBox.Name = "BIncomeTextBox"
        Me.BIncomeTextBox.Size = New System.Drawing.Size(114, 22)
        Me.BIncomeTextBox.TabIndex = 17
        '
        'AIncomeTextBox
        '
        Me.AIncomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "aIncome", True))
        Me.AIncomeTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.AIncomeTextBox.Location = New System.Drawing.Point(647, 84)
        Me.AIncomeTextBox.MaxLength = 11
        Me.AIncomeTextBox.Name = "AIncomeTextBox"
        Me.AIncomeTextBox.Size = New System.Drawing.Size(114, 22)
        Me.AIncomeTextBox.TabIndex = 15
        '
        'KPeriod3TextBox
        '
        Me.KPeriod3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "kPeriod3", True))
        Me.KPeriod3TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.KPeriod3TextBox.Location = New System.Drawing.Point(490, 393)
        Me.KPeriod3TextBox.MaxLength = 19
        Me.KPeriod3TextBox.Name = "KPeriod3TextBox"
        Me.KPeriod3TextBox.Size = New System.Drawing.Size(154, 22)
        Me.KPeriod3TextBox.TabIndex = 41
        '
        'KPeriod2TextBox
        '
        Me.KPeriod2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "kPeriod2", True))
        Me.KPeriod2TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.KPeriod2TextBox.Location = New System.Drawing.Point(490, 368)
        Me.KPeriod2TextBox.MaxLength = 19
        Me.KPeriod2TextBox.Name = "KPeriod2TextBox"
        Me.KPeriod2TextBox.Size = New System.Drawing.Size(154, 22)
        Me.KPeriod2TextBox.TabIndex = 38
        '
        'KPeriod1TextBox
        '
        Me.KPeriod1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "kPeriod1", True))
        Me.KPeriod1TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.KPeriod1TextBox.Location = New System.Drawing.Point(490, 344)
        Me.KPeriod1TextBox.MaxLength = 19
        Me.KPeriod1TextBox.Name = "KPeriod1TextBox"
        Me.KPeriod1TextBox.Size = New System.Drawing.Size(154, 22)
        Me.KPeriod1TextBox.TabIndex = 35
        '
        'LPeriodTextBox
        '
        Me.LPeriodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "lPeriod", True))
        Me.LPeriodTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.LPeriodTextBox.Location = New System.Drawing.Point(490, 417)
        Me.LPeriodTextBox.MaxLength = 19
        Me.LPeriodTextBox.Name = "LPeriodTextBox"
        Me.LPeriodTextBox.Size = New System.Drawing.Size(154, 22)
        Me.LPeriodTextBox.TabIndex = 43
        '
        'KNature3TextBox
        '
        Me.KNature3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "kNature3", True))
        Me.KNature3TextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.KNature3TextBox.Location = New System.Drawing.Point(99, 393)
        Me.KNature3TextBox.MaxLength = 35
        Me.KNature3TextBox.Name = "KNature3TextBox"
        Me.KNature3TextBox.Size = New System.Drawing.Size(385, 22)
        Me.KNature3TextBox.TabIndex = 40
        '
        'KNature2TextBox
        '
        Me.KNature2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "kNature2", True))
        Me.KNature2TextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.KNature2TextBox.Location = New System.Drawing.Point(99, 368)
        Me.KNature2TextBox.MaxLength = 35
        Me.KNature2TextBox.Name = "KNature2TextBox"
        Me.KNature2TextBox.Size = New System.Drawing.Size(385, 22)
        Me.KNature2TextBox.TabIndex = 37
        '
        'KNature1TextBox
        '
        Me.KNature1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "kNature1", True))
        Me.KNature1TextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.KNature1TextBox.Location = New System.Drawing.Point(99, 344)
        Me.KNature1TextBox.MaxLength = 35
        Me.KNature1TextBox.Name = "KNature1TextBox"
        Me.KNature1TextBox.Size = New System.Drawing.Size(385, 22)
        Me.KNature1TextBox.TabIndex = 34
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 323)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(274, 15)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "k. Any other Rewards, Allowances or Perquisites"
        '
        'JPeriodTextBox
        '
        Me.JPeriodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "jPeriod", True))
        Me.JPeriodTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.JPeriodTextBox.Location = New System.Drawing.Point(490, 299)
        Me.JPeriodTextBox.MaxLength = 19
        Me.JPeriodTextBox.Name = "JPeriodTextBox"
        Me.JPeriodTextBox.Size = New System.Drawing.Size(154, 22)
        Me.JPeriodTextBox.TabIndex = 32
        '
        'IPeriodTextBox
        '
        Me.IPeriodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "iPeriod", True))
        Me.IPeriodTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IPeriodTextBox.Location = New System.Drawing.Point(490, 275)
        Me.IPeriodTextBox.MaxLength = 19
        Me.IPeriodTextBox.Name = "IPeriodTextBox"
        Me.IPeriodTextBox.Size = New System.Drawing.Size(154, 22)
        Me.IPeriodTextBox.TabIndex = 30
        '
        'HPeriodTextBox
        '
        Me.HPeriodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "hPeriod", True))
        Me.HPeriodTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.HPeriodTextBox.Location = New System.Drawing.Point(490, 251)
        Me.HPeriodTextBox.MaxLength = 19
        Me.HPeriodTextBox.Name = "HPeriodTextBox"
        Me.HPeriodTextBox.Size = New System.Drawing.Size(154, 22)
        Me.HPeriodTextBox.TabIndex = 28
        '
        'GPeriodTextBox
        '
        Me.GPeriodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "gPeriod", True))
        Me.GPeriodTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.GPeriodTextBox.Location = New System.Drawing.Point(490, 227)
        Me.GPeriodTextBox.MaxLength = 19
        Me.GPeriodTextBox.Name = "GPeriodTextBox"
        Me.GPeriodTextBox.Size = New System.Drawing.Size(154, 22)
        Me.GPeriodTextBox.TabIndex = 26
        '
        'FPeriodTextBox
        '
        Me.FPeriodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "fPeriod", True))
        Me.FPeriodTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.FPeriodTextBox.Location = New System.Drawing.Point(490, 203)
        Me.FPeriodTextBox.MaxLength = 19
        Me.FPeriodTextBox.Name = "FPeriodTextBox"
        Me.FPeriodTextBox.Size = New System.Drawing.Size(154, 22)
        Me.FPeriodTextBox.TabIndex = 24
        '
        'EPeriodTextBox
        '
        Me.EPeriodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "ePeriod", True))
        Me.EPeriodTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.EPeriodTextBox.Location = New System.Drawing.Point(490, 179)
        Me.EPeriodTextBox.MaxLength = 19
        Me.EPeriodTextBox.Name = "EPeriodTextBox"
        Me.EPeriodTextBox.Size = New System.Drawing.Size(154, 22)
        Me.EPeriodTextBox.TabIndex = 22
        '
        'DPeriodTextBox
        '
        Me.DPeriodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "dPeriod", True))
        Me.DPeriodTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.DPeriodTextBox.Location = New System.Drawing.Point(490, 155)
        Me.DPeriodTextBox.MaxLength = 19
        Me.DPeriodTextBox.Name = "DPeriodTextBox"
        Me.DPeriodTextBox.Size = New System.Drawing.Size(154, 22)
        Me.DPeriodTextBox.TabIndex = 20
        '
        'CPeriodTextBox
        '
        Me.CPeriodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "cPeriod", True))
        Me.CPeriodTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CPeriodTextBox.Location = New System.Drawing.Point(490, 131)
        Me.CPeriodTextBox.MaxLength = 19
        Me.CPeriodTextBox.Name = "CPeriodTextBox"
        Me.CPeriodTextBox.Size = New System.Drawing.Size(154, 22)
        Me.CPeriodTextBox.TabIndex = 18
        '
        'BPeriodTextBox
        '
        Me.BPeriodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "bPeriod", True))
        Me.BPeriodTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.BPeriodTextBox.Location = New System.Drawing.Point(490, 107)
        Me.BPeriodTextBox.MaxLength = 19
        Me.BPeriodTextBox.Name = "BPeriodTextBox"
        Me.BPeriodTextBox.Size = New System.Drawing.Size(154, 22)
        Me.BPeriodTextBox.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(209, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 15)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Particulars"
        '
        'APeriodTextBox
        '
        Me.APeriodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "aPeriod", True))
        Me.APeriodTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.APeriodTextBox.Location = New System.Drawing.Point(490, 84)
        Me.APeriodTextBox.MaxLength = 19
        Me.APeriodTextBox.Name = "APeriodTextBox"
        Me.APeriodTextBox.Size = New System.Drawing.Size(154, 22)
        Me.APeriodTextBox.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(452, 15)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Particulars of Income accruing for the year from 01 April 1010 to 31 March 1011"
        '
        'EYear2TextBox
        '
        Me.EYear2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "EYear2", True))
        Me.EYear2TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.EYear2TextBox.Location = New System.Drawing.Point(719, 9)
        Me.EYear2TextBox.MaxLength = 4
        Me.EYear2TextBox.Name = "EYear2TextBox"
        Me.EYear2TextBox.Size = New System.Drawing.Size(40, 22)
        Me.EYear2TextBox.TabIndex = 13
        '
        'EMonth2TextBox
        '
        Me.EMonth2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "EMonth2", True))
        Me.EMonth2TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.EMonth2TextBox.Location = New System.Drawing.Point(678, 9)
        Me.EMonth2TextBox.MaxLength = 2
        Me.EMonth2TextBox.Name = "EMonth2TextBox"
        Me.EMonth2TextBox.Size = New System.Drawing.Size(25, 22)
        Me.EMonth2TextBox.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(637, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "(Day/Month/Year)"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(487, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 15)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "(Day/Month/Year)"
        '
        'EDay2TextBox
        '
        Me.EDay2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "EDay2", True))
        Me.EDay2TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.EDay2TextBox.Location = New System.Drawing.Point(642, 9)
        Me.EDay2TextBox.MaxLength = 2
        Me.EDay2TextBox.Name = "EDay2TextBox"
        Me.EDay2TextBox.Size = New System.Drawing.Size(25, 22)
        Me.EDay2TextBox.TabIndex = 7
        '
        'EYear1TextBox
        '
        Me.EYear1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "EYear1", True))
        Me.EYear1TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.EYear1TextBox.Location = New System.Drawing.Point(565, 9)
        Me.EYear1TextBox.MaxLength = 4
        Me.EYear1TextBox.Name = "EYear1TextBox"
        Me.EYear1TextBox.Size = New System.Drawing.Size(40, 22)
        Me.EYear1TextBox.TabIndex = 5
        '
        'EMonth1TextBox
        '
        Me.EMonth1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "EMonth1", True))
        Me.EMonth1TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.EMonth1TextBox.Location = New System.Drawing.Point(527, 10)
        Me.EMonth1TextBox.MaxLength = 2
        Me.EMonth1TextBox.Name = "EMonth1TextBox"
        Me.EMonth1TextBox.Size = New System.Drawing.Size(25, 22)
        Me.EMonth1TextBox.TabIndex = 3
        '
        'EDay1TextBox
        '
        Me.EDay1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "EDay1", True))
        Me.EDay1TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.EDay1TextBox.Location = New System.Drawing.Point(491, 10)
        Me.EDay1TextBox.MaxLength = 2
        Me.EDay1TextBox.Name = "EDay1TextBox"
        Me.EDay1TextBox.Size = New System.Drawing.Size(25, 22)
        Me.EDay1TextBox.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(491, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(154, 18)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Period"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(457, 67)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(213, 16)
        Me.Label24.TabIndex = 72
        Me.Label24.Text = "(DDMMYYYY-DDMMYYYY)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.Q2Rent4Label)
        Me.TabPage3.Controls.Add(Me.Q2Rent4TextBox)
        Me.TabPage3.Controls.Add(Me.Q2Rent3Label)
        Me.TabPage3.Controls.Add(Me.Q2Rent3TextBox)
        Me.TabPage3.Controls.Add(Me.Q2Rent2Label)
        Me.TabPage3.Controls.Add(Me.Q2Rent2TextBox)
        Me.TabPage3.Controls.Add(Me.Q2Rent1Label)
        Me.TabPage3.Controls.Add(Me.Q2Rent1TextBox)
        Me.TabPage3.Controls.Add(Me.Q2PeriodLabel)
        Me.TabPage3.Controls.Add(Me.Q2PeriodTextBox)
        Me.TabPage3.Controls.Add(Me.Q2NatureLabel)
        Me.TabPage3.Controls.Add(Me.Q2NatureTextBox)
        Me.TabPage3.Controls.Add(Me.Q2Address2TextBox)
        Me.TabPage3.Controls.Add(Me.Q2Address1Label)
        Me.TabPage3.Controls.Add(Me.Q2Address1TextBox)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.Q1Rent4Label)
        Me.TabPage3.Controls.Add(Me.Q1Rent4TextBox)
        Me.TabPage3.Controls.Add(Me.Q1Rent3Label)
        Me.TabPage3.Controls.Add(Me.Q1Rent3TextBox)
        Me.TabPage3.Controls.Add(Me.Q1Rent2Label)
        Me.TabPage3.Controls.Add(Me.Q1Rent2TextBox)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.Q1Rent1Label)
        Me.TabPage3.Controls.Add(Me.Q1Rent1TextBox)
        Me.TabPage3.Controls.Add(Me.Q1PeriodLabel)
        Me.TabPage3.Controls.Add(Me.Q1PeriodTextBox)
        Me.TabPage3.Controls.Add(Me.Q1NatureLabel)
        Me.TabPage3.Controls.Add(Me.Q1NatureTextBox)
        Me.TabPage3.Controls.Add(Me.Q1Address2TextBox)
        Me.TabPage3.Controls.Add(Me.Q1Address1Label)
        Me.TabPage3.Controls.Add(Me.Q1Address1TextBox)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.QFlagLabel)
        Me.TabPage3.Controls.Add(Me.QFlagTextBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(772, 469)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Page 3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(21, 17)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(51, 15)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "Label23"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(294, 439)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 15)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "HK$"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(294, 411)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(32, 15)
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "HK$"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(294, 384)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 15)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = "HK$"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(294, 355)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 15)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "HK$"
        '
        'Q2Rent4TextBox
        '
        Me.Q2Rent4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Q2Rent4", True))
        Me.Q2Rent4TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Q2Rent4TextBox.Location = New System.Drawing.Point(337, 436)
        Me.Q2Rent4TextBox.MaxLength = 9
        Me.Q2Rent4TextBox.Name = "Q2Rent4TextBox"
        Me.Q2Rent4TextBox.Size = New System.Drawing.Size(116, 22)
        Me.Q2Rent4TextBox.TabIndex = 36
        '
        'Q2Rent3TextBox
        '
        Me.Q2Rent3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Q2Rent3", True))
        Me.Q2Rent3TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Q2Rent3TextBox.Location = New System.Drawing.Point(337, 408)
        Me.Q2Rent3TextBox.MaxLength = 9
        Me.Q2Rent3TextBox.Name = "Q2Rent3TextBox"
        Me.Q2Rent3TextBox.Size = New System.Drawing.Size(116, 22)
        Me.Q2Rent3TextBox.TabIndex = 34
        '
        'Q2Rent2TextBox
        '
        Me.Q2Rent2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Q2Rent2", True))
        Me.Q2Rent2TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Q2Rent2TextBox.Location = New System.Drawing.Point(337, 380)
        Me.Q2Rent2TextBox.MaxLength = 9
        Me.Q2Rent2TextBox.Name = "Q2Rent2TextBox"
        Me.Q2Rent2TextBox.Size = New System.Drawing.Size(116, 22)
        Me.Q2Rent2TextBox.TabIndex = 32
        '
        'Q2Rent1TextBox
        '
        Me.Q2Rent1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Q2Rent1", True))
        Me.Q2Rent1TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Q2Rent1TextBox.Location = New System.Drawing.Point(337, 352)
        Me.Q2Rent1TextBox.MaxLength = 9
        Me.Q2Rent1TextBox.Name = "Q2Rent1TextBox"
        Me.Q2Rent1TextBox.Size = New System.Drawing.Size(116, 22)
        Me.Q2Rent1TextBox.TabIndex = 30
        '
        'Q2PeriodTextBox
        '
        Me.Q2PeriodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Q2Period", True))
        Me.Q2PeriodTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Q2PeriodTextBox.Location = New System.Drawing.Point(481, 325)
        Me.Q2PeriodTextBox.MaxLength = 26
        Me.Q2PeriodTextBox.Name = "Q2PeriodTextBox"
        Me.Q2PeriodTextBox.Size = New System.Drawing.Size(276, 22)
        Me.Q2PeriodTextBox.TabIndex = 28
        '
        'Q2NatureTextBox
        '
        Me.Q2NatureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Q2Nature", True))
        Me.Q2NatureTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Q2NatureTextBox.Location = New System.Drawing.Point(120, 324)
        Me.Q2NatureTextBox.MaxLength = 19
        Me.Q2NatureTextBox.Name = "Q2NatureTextBox"
        Me.Q2NatureTextBox.Size = New System.Drawing.Size(206, 22)
        Me.Q2NatureTextBox.TabIndex = 26
        '
        'Q2Address2TextBox
        '
        Me.Q2Address2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Q2Address2", True))
        Me.Q2Address2TextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Q2Address2TextBox.Location = New System.Drawing.Point(120, 296)
        Me.Q2Address2TextBox.MaxLength = 55
        Me.Q2Address2TextBox.Name = "Q2Address2TextBox"
        Me.Q2Address2TextBox.Size = New System.Drawing.Size(637, 22)
        Me.Q2Address2TextBox.TabIndex = 25
        '
        'Q2Address1TextBox
        '
        Me.Q2Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Q2Address1", True))
        Me.Q2Address1TextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Q2Address1TextBox.Location = New System.Drawing.Point(120, 268)
        Me.Q2Address1TextBox.MaxLength = 55
        Me.Q2Address1TextBox.Name = "Q2Address1TextBox"
        Me.Q2Address1TextBox.Size = New System.Drawing.Size(637, 22)
        Me.Q2Address1TextBox.TabIndex = 23
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(294, 227)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 15)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "HK$"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(294, 199)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(32, 15)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "HK$"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(294, 171)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 15)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "HK$"
        '
        'Q1Rent4TextBox
        '
        Me.Q1Rent4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Q1Rent4", True))
        Me.Q1Rent4TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Q1Rent4TextBox.Location = New System.Drawing.Point(337, 224)
        Me.Q1Rent4TextBox.MaxLength = 9
        Me.Q1Rent4TextBox.Name = "Q1Rent4TextBox"
        Me.Q1Rent4TextBox.Size = New System.Drawing.Size(116, 22)
        Me.Q1Rent4TextBox.TabIndex = 18
        '
        'Q1Rent3TextBox
        '
        Me.Q1Rent3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Q1Rent3", True))
        Me.Q1Rent3TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Q1Rent3TextBox.Location = New System.Drawing.Point(337, 196)
        Me.Q1Rent3TextBox.MaxLength = 9
        Me.Q1Rent3TextBox.Name = "Q1Rent3TextBox"
        Me.Q1Rent3TextBox.Size = New System.Drawing.Size(116, 22)
        Me.Q1Rent3TextBox.TabIndex = 16
        '
        'Q1Rent2TextBox
        '
        Me.Q1Rent2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Q1Rent2", True))
        Me.Q1Rent2TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Q1Rent2TextBox.Location = New System.Drawing.Point(337, 168)
        Me.Q1Rent2TextBox.MaxLength = 9
        Me.Q1Rent2TextBox.Name = "Q1Rent2TextBox"
        Me.Q1Rent2TextBox.Size = New System.Drawing.Size(116, 22)
        Me.Q1Rent2TextBox.TabIndex = 14
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(294, 143)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 15)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "HK$"
        '
        'Q1Rent1TextBox
        '
        Me.Q1Rent1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Q1Rent1", True))
        Me.Q1Rent1TextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Q1Rent1TextBox.Location = New System.Drawing.Point(337, 140)
        Me.Q1Rent1TextBox.MaxLength = 9
        Me.Q1Rent1TextBox.Name = "Q1Rent1TextBox"
        Me.Q1Rent1TextBox.Size = New System.Drawing.Size(116, 22)
        Me.Q1Rent1TextBox.TabIndex = 11
        '
        'Q1PeriodTextBox
        '
        Me.Q1PeriodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Q1Period", True))
        Me.Q1PeriodTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Q1PeriodTextBox.Location = New System.Drawing.Point(481, 110)
        Me.Q1PeriodTextBox.MaxLength = 26
        Me.Q1PeriodTextBox.Name = "Q1PeriodTextBox"
        Me.Q1PeriodTextBox.Size = New System.Drawing.Size(276, 22)
        Me.Q1PeriodTextBox.TabIndex = 9
        '
        'Q1NatureTextBox
        '
        Me.Q1NatureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Q1Nature", True))
        Me.Q1NatureTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Q1NatureTextBox.Location = New System.Drawing.Point(120, 110)
        Me.Q1NatureTextBox.MaxLength = 19
        Me.Q1NatureTextBox.Name = "Q1NatureTextBox"
        Me.Q1NatureTextBox.Size = New System.Drawing.Size(206, 22)
        Me.Q1NatureTextBox.TabIndex = 7
        '
        'Q1Address2TextBox
        '
        Me.Q1Address2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Q1Address2", True))
        Me.Q1Address2TextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Q1Address2TextBox.Location = New System.Drawing.Point(120, 82)
        Me.Q1Address2TextBox.MaxLength = 55
        Me.Q1Address2TextBox.Name = "Q1Address2TextBox"
        Me.Q1Address2TextBox.Size = New System.Drawing.Size(637, 22)
        Me.Q1Address2TextBox.TabIndex = 6
        '
        'Q1Address1TextBox
        '
        Me.Q1Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Q1Address1", True))
        Me.Q1Address1TextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Q1Address1TextBox.Location = New System.Drawing.Point(120, 54)
        Me.Q1Address1TextBox.MaxLength = 55
        Me.Q1Address1TextBox.Name = "Q1Address1TextBox"
        Me.Q1Address1TextBox.Size = New System.Drawing.Size(637, 22)
        Me.Q1Address1TextBox.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(257, 13)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(247, 30)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "(0=No Place of Residence provided," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 1=Place of Residence provided by" & _
            " Employer)"
        '
        'QFlagTextBox
        '
        Me.QFlagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "QFlag", True))
        Me.QFlagTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.QFlagTextBox.Location = New System.Drawing.Point(527, 17)
        Me.QFlagTextBox.MaxLength = 1
        Me.QFlagTextBox.Name = "QFlagTextBox"
        Me.QFlagTextBox.Size = New System.Drawing.Size(23, 22)
        Me.QFlagTextBox.TabIndex = 1
        Me.QFlagTextBox.Text = "0"
        Me.QFlagTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.RemarkLabel)
        Me.TabPage4.Controls.Add(Me.RemarkTextBox)
        Me.TabPage4.Controls.Add(Me.FileNoLabel)
        Me.TabPage4.Controls.Add(Me.FileNoTextBox)
        Me.TabPage4.Controls.Add(Me.OSeaAddressLabel)
        Me.TabPage4.Controls.Add(Me.OSeaAddressTextBox)
        Me.TabPage4.Controls.Add(Me.OSeaNameLabel)
        Me.TabPage4.Controls.Add(Me.OSeaNameTextBox)
        Me.TabPage4.Controls.Add(Me.OSeaAmountLabel)
        Me.TabPage4.Controls.Add(Me.OSeaAmountTextBox)
        Me.TabPage4.Controls.Add(Me.OSeaFlagTextBox)
        Me.TabPage4.Controls.Add(Me.OSeaFlagLabel)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(772, 469)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Page 4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(18, 374)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(702, 60)
        Me.Label22.TabIndex = 12
        Me.Label22.Text = resources.GetString("Label22.Text")
        '
        'RemarkTextBox
        '
        Me.RemarkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "Remark", True))
        Me.RemarkTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.RemarkTextBox.Location = New System.Drawing.Point(21, 342)
        Me.RemarkTextBox.MaxLength = 60
        Me.RemarkTextBox.Name = "RemarkTextBox"
        Me.RemarkTextBox.Size = New System.Drawing.Size(736, 22)
        Me.RemarkTextBox.TabIndex = 11
        '
        'FileNoTextBox
        '
        Me.FileNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "FileNo", True))
        Me.FileNoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileNoTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.FileNoTextBox.Location = New System.Drawing.Point(732, 32)
        Me.FileNoTextBox.MaxLength = 13
        Me.FileNoTextBox.Name = "FileNoTextBox"
        Me.FileNoTextBox.Size = New System.Drawing.Size(24, 22)
        Me.FileNoTextBox.TabIndex = 9
        Me.FileNoTextBox.Visible = False
        '
        'OSeaAddressTextBox
        '
        Me.OSeaAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "OSeaAddress", True))
        Me.OSeaAddressTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.OSeaAddressTextBox.Location = New System.Drawing.Point(20, 205)
        Me.OSeaAddressTextBox.MaxLength = 60
        Me.OSeaAddressTextBox.Name = "OSeaAddressTextBox"
        Me.OSeaAddressTextBox.Size = New System.Drawing.Size(736, 22)
        Me.OSeaAddressTextBox.TabIndex = 7
        '
        'OSeaNameTextBox
        '
        Me.OSeaNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "OSeaName", True))
        Me.OSeaNameTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.OSeaNameTextBox.Location = New System.Drawing.Point(20, 142)
        Me.OSeaNameTextBox.MaxLength = 60
        Me.OSeaNameTextBox.Name = "OSeaNameTextBox"
        Me.OSeaNameTextBox.Size = New System.Drawing.Size(736, 22)
        Me.OSeaNameTextBox.TabIndex = 5
        '
        'OSeaAmountTextBox
        '
        Me.OSeaAmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "OSeaAmount", True))
        Me.OSeaAmountTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.OSeaAmountTextBox.Location = New System.Drawing.Point(400, 78)
        Me.OSeaAmountTextBox.MaxLength = 20
        Me.OSeaAmountTextBox.Name = "OSeaAmountTextBox"
        Me.OSeaAmountTextBox.Size = New System.Drawing.Size(216, 22)
        Me.OSeaAmountTextBox.TabIndex = 3
        '
        'OSeaFlagTextBox
        '
        Me.OSeaFlagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "OSeaFlag", True))
        Me.OSeaFlagTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.OSeaFlagTextBox.Location = New System.Drawing.Point(400, 32)
        Me.OSeaFlagTextBox.MaxLength = 1
        Me.OSeaFlagTextBox.Name = "OSeaFlagTextBox"
        Me.OSeaFlagTextBox.Size = New System.Drawing.Size(25, 22)
        Me.OSeaFlagTextBox.TabIndex = 1
        Me.OSeaFlagTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.AllowMerge = False
        Me.BindingNavigator1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BindingNavigator1.AutoSize = False
        Me.BindingNavigator1.BindingSource = Me.EmployeeBindingSource
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.CountItemFormat = "Name"
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.ToolSEmpe, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.BindingNavigator1.Location = New System.Drawing.Point(8, 499)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.ShowItemToolTips = False
        Me.BindingNavigator1.Size = New System.Drawing.Size(775, 29)
        Me.BindingNavigator1.Stretch = True
        Me.BindingNavigator1.TabIndex = 21
        Me.BindingNavigator1.Tag = ""
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 26)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 26)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 29)
        '
        'ToolSEmpe
        '
        Me.ToolSEmpe.AutoSize = False
        Me.ToolSEmpe.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolSEmpe.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolSEmpe.Margin = New System.Windows.Forms.Padding(0)
        Me.ToolSEmpe.Name = "ToolSEmpe"
        Me.ToolSEmpe.Size = New System.Drawing.Size(646, 23)
        Me.ToolSEmpe.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 29)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 26)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 26)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 29)
        '
        'BtnCreNew
        '
        Me.BtnCreNew.Location = New System.Drawing.Point(8, 530)
        Me.BtnCreNew.Name = "BtnCreNew"
        Me.BtnCreNew.Size = New System.Drawing.Size(97, 41)
        Me.BtnCreNew.TabIndex = 22
        Me.BtnCreNew.Text = "&Create New Record"
        Me.BtnCreNew.UseVisualStyleBackColor = True
        '
        'BtnSearch
        '
        Me.BtnSearch.Location = New System.Drawing.Point(106, 530)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(97, 41)
        Me.BtnSearch.TabIndex = 23
        Me.BtnSearch.Text = "&Name Search"
        Me.BtnSearch.UseVisualStyleBackColor = True
        '
        'BtnUpdate
        '
        Me.BtnUpdate.Enabled = False
        Me.BtnUpdate.Location = New System.Drawing.Point(203, 530)
        Me.BtnUpdate.Name = "BtnUpdate"
        Me.BtnUpdate.Size = New System.Drawing.Size(97, 41)
        Me.BtnUpdate.TabIndex = 24
        Me.BtnUpdate.Text = "&Save"
        Me.BtnUpdate.UseVisualStyleBackColor = True
        '
        'BtnDelete
        '
        Me.BtnDelete.Location = New System.Drawing.Point(300, 530)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(97, 41)
        Me.BtnDelete.TabIndex = 25
        Me.BtnDelete.Text = "&Delete"
        Me.BtnDelete.UseVisualStyleBackColor = True
        '
        'BTNPrint
        '
        Me.BTNPrint.Location = New System.Drawing.Point(398, 530)
        Me.BTNPrint.Name = "BTNPrint"
        Me.BTNPrint.Size = New System.Drawing.Size(97, 41)
        Me.BTNPrint.TabIndex = 26
        Me.BTNPrint.Text = "&Print"
        Me.BTNPrint.UseVisualStyleBackColor = True
        '
        'BtnSaveFloppy
        '
        Me.BtnSaveFloppy.Location = New System.Drawing.Point(496, 530)
        Me.BtnSaveFloppy.Name = "BtnSaveFloppy"
        Me.BtnSaveFloppy.Size = New System.Drawing.Size(97, 41)
        Me.BtnSaveFloppy.TabIndex = 27
        Me.BtnSaveFloppy.Text = "&Export Data"
        Me.BtnSaveFloppy.UseVisualStyleBackColor = True
        '
        'BtnPrtAll
        '
        Me.BtnPrtAll.Location = New System.Drawing.Point(594, 530)
        Me.BtnPrtAll.Name = "BtnPrtAll"
        Me.BtnPrtAll.Size = New System.Drawing.Size(97, 41)
        Me.BtnPrtAll.TabIndex = 28
        Me.BtnPrtAll.Text = "Print &All"
        Me.BtnPrtAll.UseVisualStyleBackColor = True
        '
        'BtnQuit
        '
        Me.BtnQuit.Location = New System.Drawing.Point(692, 530)
        Me.BtnQuit.Name = "BtnQuit"
        Me.BtnQuit.Size = New System.Drawing.Size(97, 41)
        Me.BtnQuit.TabIndex = 29
        Me.BtnQuit.Text = "&Quit"
        Me.BtnQuit.UseVisualStyleBackColor = True
        '
        'TShow
        '
        Me.TShow.Interval = 1
        '
        'EmployeeTableAdapter
        '
        Me.EmployeeTableAdapter.ClearBeforeFill = True
        '
        'fIR56B
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 575)
        Me.Controls.Add(Me.BtnQuit)
        Me.Controls.Add(Me.BtnPrtAll)
        Me.Controls.Add(Me.BtnSaveFloppy)
        Me.Controls.Add(Me.BTNPrint)
        Me.Controls.Add(Me.BtnDelete)
        Me.Controls.Add(Me.BtnUpdate)
        Me.Controls.Add(Me.BtnSearch)
        Me.Controls.Add(Me.BtnCreNew)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.MaximizeBox = False
        Me.Name = "fIR56B"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IR56B 4.2"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.EmployeeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ir56bDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
