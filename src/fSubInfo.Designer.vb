<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSubInfo
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼编辑器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fSubInfo))
        Me.ReturnYearLabel = New System.Windows.Forms.Label()
        Me.BRNLabel = New System.Windows.Forms.Label()
        Me.SessionLabel = New System.Windows.Forms.Label()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.SubmissionDateLabel = New System.Windows.Forms.Label()
        Me.DesignationLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ReturnYearTextBox = New System.Windows.Forms.TextBox()
        Me.EmployerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ir56bDS = New IR56B.ir56bDS()
        Me.BRNTextBox = New System.Windows.Forms.TextBox()
        Me.SessionTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.SubmissionDateTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DesignationTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnContinue = New System.Windows.Forms.Button()
        Me.BtnQuit = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.EmployerTableAdapter = New IR56B.ir56bDSTableAdapters.EmployerTableAdapter()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        CType(Me.EmployerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ir56bDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReturnYearLabel
        '
        Me.ReturnYearLabel.AutoSize = True
        Me.ReturnYearLabel.Location = New System.Drawing.Point(14, 140)
        Me.ReturnYearLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.ReturnYearLabel.Name = "ReturnYearLabel"
        Me.ReturnYearLabel.Size = New System.Drawing.Size(255, 15)
        Me.ReturnYearLabel.TabIndex = 2
        Me.ReturnYearLabel.Text = "Employer's Return for the year ended 31 March"
        '
        'BRNLabel
        '
        Me.BRNLabel.AutoSize = True
        Me.BRNLabel.Location = New System.Drawing.Point(220, 166)
        Me.BRNLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.BRNLabel.Name = "BRNLabel"
        Me.BRNLabel.Size = New System.Drawing.Size(23, 15)
        Me.BRNLabel.TabIndex = 3
        Me.BRNLabel.Text = "1 - "
        '
        'SessionLabel
        '
        Me.SessionLabel.AutoSize = True
        Me.SessionLabel.Location = New System.Drawing.Point(184, 166)
        Me.SessionLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.SessionLabel.Name = "SessionLabel"
        Me.SessionLabel.Size = New System.Drawing.Size(13, 15)
        Me.SessionLabel.TabIndex = 5
        Me.SessionLabel.Text = "6"
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Location = New System.Drawing.Point(14, 215)
        Me.NameLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(104, 15)
        Me.NameLabel.TabIndex = 9
        Me.NameLabel.Text = "Name of Employer"
        '
        'SubmissionDateLabel
        '
        Me.SubmissionDateLabel.AutoSize = True
        Me.SubmissionDateLabel.Location = New System.Drawing.Point(14, 267)
        Me.SubmissionDateLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.SubmissionDateLabel.Name = "SubmissionDateLabel"
        Me.SubmissionDateLabel.Size = New System.Drawing.Size(158, 15)
        Me.SubmissionDateLabel.TabIndex = 11
        Me.SubmissionDateLabel.Text = "Date of Submission of IR56B"
        '
        'DesignationLabel
        '
        Me.DesignationLabel.Location = New System.Drawing.Point(14, 295)
        Me.DesignationLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.DesignationLabel.Name = "DesignationLabel"
        Me.DesignationLabel.Size = New System.Drawing.Size(327, 47)
        Me.DesignationLabel.TabIndex = 14
        Me.DesignationLabel.Text = "Designation (State: Proprietor / Precedent Partner / Company Secretary / Manager " &
    "/ Director / Liquidator / Principal Officer / Agent for a non-resident person)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 114)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(511, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Please enter the following information and click the 'Continue' button to procee" &
    "d to next screen."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReturnYearTextBox
        '
        Me.ReturnYearTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployerBindingSource, "EmprReturnYear", True))
        Me.ReturnYearTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ReturnYearTextBox.Location = New System.Drawing.Point(274, 137)
        Me.ReturnYearTextBox.Margin = New System.Windows.Forms.Padding(0)
        Me.ReturnYearTextBox.MaxLength = 4
        Me.ReturnYearTextBox.Name = "ReturnYearTextBox"
        Me.ReturnYearTextBox.Size = New System.Drawing.Size(44, 21)
        Me.ReturnYearTextBox.TabIndex = 3
        '
        'EmployerBindingSource
        '
        Me.EmployerBindingSource.AllowNew = False
        Me.EmployerBindingSource.DataMember = "Employer"
        Me.EmployerBindingSource.DataSource = Me.Ir56bDS
        '
        'Ir56bDS
        '
        Me.Ir56bDS.DataSetName = "ir56bDataSet"
        Me.Ir56bDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BRNTextBox
        '
        Me.BRNTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployerBindingSource, "EmprBRN", True))
        Me.BRNTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.BRNTextBox.Location = New System.Drawing.Point(244, 163)
        Me.BRNTextBox.Margin = New System.Windows.Forms.Padding(0)
        Me.BRNTextBox.MaxLength = 8
        Me.BRNTextBox.Name = "BRNTextBox"
        Me.BRNTextBox.Size = New System.Drawing.Size(73, 21)
        Me.BRNTextBox.TabIndex = 6
        '
        'SessionTextBox
        '
        Me.SessionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployerBindingSource, "EmprSession", True))
        Me.SessionTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.SessionTextBox.Location = New System.Drawing.Point(200, 163)
        Me.SessionTextBox.Margin = New System.Windows.Forms.Padding(0)
        Me.SessionTextBox.MaxLength = 1
        Me.SessionTextBox.Name = "SessionTextBox"
        Me.SessionTextBox.Size = New System.Drawing.Size(19, 21)
        Me.SessionTextBox.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 166)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Employer's File Number"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 187)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(387, 15)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "(as shown at the top left hand corner of the address box on Form BIR56A)"
        '
        'NameTextBox
        '
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployerBindingSource, "EmprName", True))
        Me.NameTextBox.Location = New System.Drawing.Point(17, 233)
        Me.NameTextBox.Margin = New System.Windows.Forms.Padding(0)
        Me.NameTextBox.MaxLength = 70
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(675, 21)
        Me.NameTextBox.TabIndex = 10
        '
        'SubmissionDateTextBox
        '
        Me.SubmissionDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployerBindingSource, "EmprSubmissionDate", True))
        Me.SubmissionDateTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.SubmissionDateTextBox.Location = New System.Drawing.Point(186, 264)
        Me.SubmissionDateTextBox.Margin = New System.Windows.Forms.Padding(0)
        Me.SubmissionDateTextBox.MaxLength = 8
        Me.SubmissionDateTextBox.Name = "SubmissionDateTextBox"
        Me.SubmissionDateTextBox.Size = New System.Drawing.Size(70, 21)
        Me.SubmissionDateTextBox.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(262, 267)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(174, 15)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "(Day Month Year e.g. 01052013)"
        '
        'DesignationTextBox
        '
        Me.DesignationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployerBindingSource, "EmprDesignation", True))
        Me.DesignationTextBox.Location = New System.Drawing.Point(341, 307)
        Me.DesignationTextBox.Margin = New System.Windows.Forms.Padding(0)
        Me.DesignationTextBox.MaxLength = 25
        Me.DesignationTextBox.Name = "DesignationTextBox"
        Me.DesignationTextBox.Size = New System.Drawing.Size(349, 21)
        Me.DesignationTextBox.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(15, 365)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(693, 30)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = resources.GetString("Label5.Text")
        '
        'btnContinue
        '
        Me.btnContinue.Location = New System.Drawing.Point(17, 443)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(102, 40)
        Me.btnContinue.TabIndex = 17
        Me.btnContinue.Text = "&Continue"
        Me.btnContinue.UseVisualStyleBackColor = True
        '
        'BtnQuit
        '
        Me.BtnQuit.Location = New System.Drawing.Point(590, 443)
        Me.BtnQuit.Name = "BtnQuit"
        Me.BtnQuit.Size = New System.Drawing.Size(102, 40)
        Me.BtnQuit.TabIndex = 18
        Me.BtnQuit.Text = "&Quit"
        Me.BtnQuit.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(713, 499)
        Me.ShapeContainer1.TabIndex = 19
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 3
        Me.LineShape1.X2 = 707
        Me.LineShape1.Y1 = 350
        Me.LineShape1.Y2 = 350
        '
        'EmployerTableAdapter
        '
        Me.EmployerTableAdapter.ClearBeforeFill = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(92, 140)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 15)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Label6"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 403)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(179, 15)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Note : Database will be stored at "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(689, 85)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select the Font Size for Screens Display"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(25, 54)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(350, 19)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Large Font (Screen resolution 1024 x 768 or above is required)"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(25, 25)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(346, 19)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Small Font (Screen resolution 800 x 600 or above is required)"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'fSubInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(713, 499)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.BtnQuit)
        Me.Controls.Add(Me.btnContinue)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DesignationTextBox)
        Me.Controls.Add(Me.SubmissionDateTextBox)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.SessionTextBox)
        Me.Controls.Add(Me.BRNTextBox)
        Me.Controls.Add(Me.ReturnYearTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.SubmissionDateLabel)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SessionLabel)
        Me.Controls.Add(Me.ReturnYearLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BRNLabel)
        Me.Controls.Add(Me.DesignationLabel)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "fSubInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Common data for IR56B records"
        CType(Me.EmployerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ir56bDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReturnYearTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BRNTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SessionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubmissionDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DesignationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents BtnQuit As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Public WithEvents Ir56bDS As IR56B.ir56bDS
    Public WithEvents EmployerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmployerTableAdapter As IR56B.ir56bDSTableAdapters.EmployerTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ReturnYearLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents SubmissionDateLabel As System.Windows.Forms.Label
    Friend WithEvents DesignationLabel As System.Windows.Forms.Label
    Friend WithEvents BRNLabel As System.Windows.Forms.Label
    Friend WithEvents SessionLabel As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
End Class
