<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fFileFormat
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fFileFormat))
        Me.btnContinue = New System.Windows.Forms.Button
        Me.rbtnFmt1 = New System.Windows.Forms.RadioButton
        Me.rbtnFmt2 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnContinue
        '
        Me.btnContinue.Location = New System.Drawing.Point(226, 130)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(131, 36)
        Me.btnContinue.TabIndex = 0
        Me.btnContinue.Text = "&Continue"
        Me.btnContinue.UseVisualStyleBackColor = True
        '
        'rbtnFmt1
        '
        Me.rbtnFmt1.AutoSize = True
        Me.rbtnFmt1.Location = New System.Drawing.Point(53, 81)
        Me.rbtnFmt1.Name = "rbtnFmt1"
        Me.rbtnFmt1.Size = New System.Drawing.Size(523, 28)
        Me.rbtnFmt1.TabIndex = 1
        Me.rbtnFmt1.Text = "Store the files in a removable storage device (e.g. diskette, CD-ROM or DVD-ROM) " & _
            "and " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "deliver it in person/by post to IRD Office"
        Me.rbtnFmt1.UseVisualStyleBackColor = True
        '
        'rbtnFmt2
        '
        Me.rbtnFmt2.AutoSize = True
        Me.rbtnFmt2.Checked = True
        Me.rbtnFmt2.Location = New System.Drawing.Point(53, 52)
        Me.rbtnFmt2.Name = "rbtnFmt2"
        Me.rbtnFmt2.Size = New System.Drawing.Size(523, 16)
        Me.rbtnFmt2.TabIndex = 2
        Me.rbtnFmt2.TabStop = True
        Me.rbtnFmt2.Text = "Upload the file through the Internet via e-filing Employer's Return service under" & _
            " GovHK"
        Me.rbtnFmt2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(38, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(340, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Select your mode of submission for the saved file(s) to IRD"
        '
        'fFileFormat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(593, 177)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rbtnFmt2)
        Me.Controls.Add(Me.rbtnFmt1)
        Me.Controls.Add(Me.btnContinue)
        Me.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fFileFormat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mode of Submission"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents rbtnFmt1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnFmt2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
