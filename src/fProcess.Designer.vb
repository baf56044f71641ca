<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fProcess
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fProcess))
        Me.ProTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ProBar = New System.Windows.Forms.ProgressBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ProTimer
        '
        Me.ProTimer.Interval = 500
        '
        'ProBar
        '
        Me.ProBar.Location = New System.Drawing.Point(17, 51)
        Me.ProBar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProBar.MarqueeAnimationSpeed = 1
        Me.ProBar.Name = "ProBar"
        Me.ProBar.Size = New System.Drawing.Size(359, 31)
        Me.ProBar.Step = 1
        Me.ProBar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProBar.TabIndex = 0
        Me.ProBar.UseWaitCursor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(14, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(362, 19)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Preparing Database......"
        Me.Label1.UseWaitCursor = True
        '
        'fProcess
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(401, 109)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ProBar)
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "fProcess"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IR56B Database"
        Me.TopMost = True
        Me.UseWaitCursor = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProTimer As System.Windows.Forms.Timer
    Friend WithEvents ProBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
