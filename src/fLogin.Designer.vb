<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fLogin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents BtnQuit As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fLogin))
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.PasswordTextBox = New System.Windows.Forms.TextBox
        Me.BtnOK = New System.Windows.Forms.Button
        Me.BtnQuit = New System.Windows.Forms.Button
        Me.BtnChPass = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'PasswordLabel
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.Location = New System.Drawing.Point(14, 16)
        Me.PasswordLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(126, 12)
        Me.PasswordLabel.TabIndex = 2
        Me.PasswordLabel.Text = "Please enter password"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PasswordTextBox.Location = New System.Drawing.Point(161, 12)
        Me.PasswordTextBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.Size = New System.Drawing.Size(227, 21)
        Me.PasswordTextBox.TabIndex = 3
        '
        'BtnOK
        '
        Me.BtnOK.Location = New System.Drawing.Point(16, 56)
        Me.BtnOK.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(111, 23)
        Me.BtnOK.TabIndex = 4
        Me.BtnOK.Text = "&OK"
        '
        'BtnQuit
        '
        Me.BtnQuit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnQuit.Location = New System.Drawing.Point(276, 56)
        Me.BtnQuit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnQuit.Name = "BtnQuit"
        Me.BtnQuit.Size = New System.Drawing.Size(111, 23)
        Me.BtnQuit.TabIndex = 6
        Me.BtnQuit.Text = "&Quit"
        '
        'BtnChPass
        '
        Me.BtnChPass.Location = New System.Drawing.Point(143, 56)
        Me.BtnChPass.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnChPass.Name = "BtnChPass"
        Me.BtnChPass.Size = New System.Drawing.Size(111, 23)
        Me.BtnChPass.TabIndex = 5
        Me.BtnChPass.Text = "Change &Password"
        Me.BtnChPass.UseVisualStyleBackColor = True
        '
        'fLogin
        '
        Me.AcceptButton = Me.BtnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnQuit
        Me.ClientSize = New System.Drawing.Size(411, 96)
        Me.Controls.Add(Me.BtnChPass)
        Me.Controls.Add(Me.BtnQuit)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fLogin"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login Window"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnChPass As System.Windows.Forms.Button
End Class
