<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fConvert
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fConvert))
        Me.lblConvert = New System.Windows.Forms.Label
        Me.ConvBar = New System.Windows.Forms.ProgressBar
        Me.ShowTime = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lblConvert
        '
        Me.lblConvert.Location = New System.Drawing.Point(12, 9)
        Me.lblConvert.Name = "lblConvert"
        Me.lblConvert.Size = New System.Drawing.Size(330, 20)
        Me.lblConvert.TabIndex = 0
        Me.lblConvert.Text = "The program is now converting the database. Please Wait !"
        Me.lblConvert.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblConvert.UseWaitCursor = True
        '
        'ConvBar
        '
        Me.ConvBar.Location = New System.Drawing.Point(15, 41)
        Me.ConvBar.MarqueeAnimationSpeed = 1
        Me.ConvBar.Name = "ConvBar"
        Me.ConvBar.Size = New System.Drawing.Size(308, 25)
        Me.ConvBar.Step = 1
        Me.ConvBar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ConvBar.TabIndex = 1
        Me.ConvBar.UseWaitCursor = True
        '
        'ShowTime
        '
        Me.ShowTime.Interval = 1000
        '
        'fConvert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(354, 91)
        Me.ControlBox = False
        Me.Controls.Add(Me.ConvBar)
        Me.Controls.Add(Me.lblConvert)
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "fConvert"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Converting Database"
        Me.TopMost = True
        Me.UseWaitCursor = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblConvert As System.Windows.Forms.Label
    Friend WithEvents ConvBar As System.Windows.Forms.ProgressBar
    Friend WithEvents ShowTime As System.Windows.Forms.Timer
End Class
