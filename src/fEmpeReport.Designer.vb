<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fEmpeReport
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fEmpeReport))
        Me.EmployeeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ir56bDS = New IR56B.ir56bDS
        Me.EmployerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.EmployeeTableAdapter = New IR56B.ir56bDSTableAdapters.EmployeeTableAdapter
        Me.EmployerTableAdapter = New IR56B.ir56bDSTableAdapters.EmployerTableAdapter
        CType(Me.EmployeeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ir56bDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EmployeeBindingSource
        '
        Me.EmployeeBindingSource.DataMember = "Employee"
        Me.EmployeeBindingSource.DataSource = Me.ir56bDS
        '
        'ir56bDS
        '
        Me.ir56bDS.DataSetName = "ir56bDS"
        Me.ir56bDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmployerBindingSource
        '
        Me.EmployerBindingSource.DataMember = "Employer"
        Me.EmployerBindingSource.DataSource = Me.ir56bDS
        '
        'ReportViewer1
        '
        Me.ReportViewer1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ReportViewer1.IsDocumentMapWidthFixed = True
        ReportDataSource1.Name = "ir56bDS_Employee"
        ReportDataSource1.Value = Me.EmployeeBindingSource
        ReportDataSource2.Name = "ir56bDS_Employer"
        ReportDataSource2.Value = Me.EmployerBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IR56B.IR56Be.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(1, 2)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowBackButton = False
        Me.ReportViewer1.ShowDocumentMapButton = False
        Me.ReportViewer1.ShowExportButton = False
        Me.ReportViewer1.ShowFindControls = False
        Me.ReportViewer1.ShowRefreshButton = False
        Me.ReportViewer1.ShowStopButton = False
        Me.ReportViewer1.Size = New System.Drawing.Size(790, 570)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'EmployeeTableAdapter
        '
        Me.EmployeeTableAdapter.ClearBeforeFill = True
        '
        'EmployerTableAdapter
        '
        Me.EmployerTableAdapter.ClearBeforeFill = True
        '
        'fEmpeReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 575)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "fEmpeReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Preview"
        CType(Me.EmployeeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ir56bDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents EmployeeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ir56bDS As IR56B.ir56bDS
    Friend WithEvents EmployerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmployeeTableAdapter As IR56B.ir56bDSTableAdapters.EmployeeTableAdapter
    Friend WithEvents EmployerTableAdapter As IR56B.ir56bDSTableAdapters.EmployerTableAdapter

End Class
