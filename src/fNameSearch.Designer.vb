<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fNameSearch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fNameSearch))
        Me.TVNameList = New System.Windows.Forms.TreeView
        Me.BtnExit = New System.Windows.Forms.Button
        Me.Ir56bDS1 = New IR56B.ir56bDS
        Me.TVEMID = New System.Windows.Forms.TreeView
        CType(Me.Ir56bDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TVNameList
        '
        Me.TVNameList.Location = New System.Drawing.Point(2, 0)
        Me.TVNameList.Margin = New System.Windows.Forms.Padding(2)
        Me.TVNameList.Name = "TVNameList"
        Me.TVNameList.Size = New System.Drawing.Size(213, 365)
        Me.TVNameList.TabIndex = 0
        '
        'BtnExit
        '
        Me.BtnExit.Location = New System.Drawing.Point(47, 369)
        Me.BtnExit.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(126, 30)
        Me.BtnExit.TabIndex = 1
        Me.BtnExit.Text = "&Exit"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'Ir56bDS1
        '
        Me.Ir56bDS1.DataSetName = "ir56bDS"
        Me.Ir56bDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TVEMID
        '
        Me.TVEMID.Location = New System.Drawing.Point(219, 0)
        Me.TVEMID.Margin = New System.Windows.Forms.Padding(2)
        Me.TVEMID.Name = "TVEMID"
        Me.TVEMID.Size = New System.Drawing.Size(91, 365)
        Me.TVEMID.TabIndex = 2
        '
        'fNameSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(217, 404)
        Me.Controls.Add(Me.TVEMID)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.TVNameList)
        Me.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(909, 219)
        Me.MaximizeBox = False
        Me.Name = "fNameSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Name Search"
        CType(Me.Ir56bDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TVNameList As System.Windows.Forms.TreeView
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents Ir56bDS1 As IR56B.ir56bDS
    Friend WithEvents TVEMID As System.Windows.Forms.TreeView
End Class
