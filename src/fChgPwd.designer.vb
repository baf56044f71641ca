<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fChgPwd
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents OldPasswordLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents OldPassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fChgPwd))
        Me.OldPasswordLabel = New System.Windows.Forms.Label
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.OldPassTextBox = New System.Windows.Forms.TextBox
        Me.PasswordTextBox = New System.Windows.Forms.TextBox
        Me.OK = New System.Windows.Forms.Button
        Me.Cancel = New System.Windows.Forms.Button
        Me.RetypeNPassTextBox = New System.Windows.Forms.TextBox
        Me.RetypeNPassLabel = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'OldPasswordLabel
        '
        Me.OldPasswordLabel.Location = New System.Drawing.Point(29, 22)
        Me.OldPasswordLabel.Name = "OldPasswordLabel"
        Me.OldPasswordLabel.Size = New System.Drawing.Size(145, 29)
        Me.OldPasswordLabel.TabIndex = 0
        Me.OldPasswordLabel.Text = "Old Password"
        Me.OldPasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Location = New System.Drawing.Point(29, 74)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(145, 29)
        Me.PasswordLabel.TabIndex = 2
        Me.PasswordLabel.Text = "New Password"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OldPassTextBox
        '
        Me.OldPassTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.OldPassTextBox.Location = New System.Drawing.Point(180, 26)
        Me.OldPassTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OldPassTextBox.MaxLength = 20
        Me.OldPassTextBox.Name = "OldPassTextBox"
        Me.OldPassTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.OldPassTextBox.Size = New System.Drawing.Size(256, 22)
        Me.OldPassTextBox.TabIndex = 1
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PasswordTextBox.Location = New System.Drawing.Point(180, 78)
        Me.PasswordTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PasswordTextBox.MaxLength = 8
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.Size = New System.Drawing.Size(256, 22)
        Me.PasswordTextBox.TabIndex = 3
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(179, 181)
        Me.OK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(110, 29)
        Me.OK.TabIndex = 5
        Me.OK.Text = "&Yes"
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Location = New System.Drawing.Point(299, 181)
        Me.Cancel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(110, 29)
        Me.Cancel.TabIndex = 7
        Me.Cancel.Text = "&No"
        '
        'RetypeNPassTextBox
        '
        Me.RetypeNPassTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.RetypeNPassTextBox.Location = New System.Drawing.Point(180, 128)
        Me.RetypeNPassTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RetypeNPassTextBox.MaxLength = 8
        Me.RetypeNPassTextBox.Name = "RetypeNPassTextBox"
        Me.RetypeNPassTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.RetypeNPassTextBox.Size = New System.Drawing.Size(256, 22)
        Me.RetypeNPassTextBox.TabIndex = 4
        '
        'RetypeNPassLabel
        '
        Me.RetypeNPassLabel.Location = New System.Drawing.Point(29, 124)
        Me.RetypeNPassLabel.Name = "RetypeNPassLabel"
        Me.RetypeNPassLabel.Size = New System.Drawing.Size(145, 29)
        Me.RetypeNPassLabel.TabIndex = 6
        Me.RetypeNPassLabel.Text = "Retype New Password"
        Me.RetypeNPassLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(85, 188)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 15)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Confirm ?"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fChgPwd
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(468, 240)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RetypeNPassTextBox)
        Me.Controls.Add(Me.RetypeNPassLabel)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(Me.OldPassTextBox)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.OldPasswordLabel)
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fChgPwd"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Change of Password"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RetypeNPassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RetypeNPassLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
