' Stand-in for Microsoft.Reporting.WinForms (ReportViewer, LocalReport, ReportDataSource,
' ReportParameter, ZoomMode), the Windows report renderer, which can't be had here: only the members
' that fEmpeReport and its designer use. It renders nothing: RefreshReport loads the embedded report
' definition, refuses a parameter the report doesn't declare, and shows as plain text the parameters
' and, for each data set of the report, the rows of its data source with the fields it declares.
Namespace Global.Microsoft.Reporting.WinForms

    ''' <summary>
    ''' Only PageWidth exists here; the real enum also has FullPage and Percent.
    ''' </summary>
    Public Enum ZoomMode
        PageWidth
    End Enum

    Public Class ReportParameter
        Friend ReadOnly Name, Value As String

        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public Property ReportEmbeddedResource As String
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Friend ReadOnly Parameters As New List(Of ReportParameter)

        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            Me.Parameters.AddRange(parameters)
        End Sub
    End Class

    ''' <summary>A read-only text box that shows the report as plain text.</summary>
    Public Class ReportViewer
        Inherits TextBox

        Public ReadOnly Property LocalReport As New LocalReport
        ''' <summary>
        ''' These settings are only stored and change nothing here, while the real viewer shows or
        ''' hides its toolbar parts by them.
        ''' </summary>
        Public Property IsDocumentMapWidthFixed As Boolean
        Public Property ShowBackButton As Boolean
        Public Property ShowDocumentMapButton As Boolean
        Public Property ShowExportButton As Boolean
        Public Property ShowFindControls As Boolean
        Public Property ShowRefreshButton As Boolean
        Public Property ShowStopButton As Boolean
        Public Property ZoomMode As ZoomMode

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            ScrollBars = ScrollBars.Both
            WordWrap = False
        End Sub

        Public Sub RefreshReport()
            Dim report As String = LocalReport.ReportEmbeddedResource
            Dim stream As IO.Stream = GetType(ReportViewer).Assembly.GetManifestResourceStream(report)
            If stream Is Nothing Then
                Throw New InvalidOperationException("The report definition for report '" & report & "' has not been specified.")
            End If
            Dim rdl As New Xml.XmlDocument
            rdl.Load(stream)
            stream.Close()
            Dim ns As New Xml.XmlNamespaceManager(rdl.NameTable)
            ns.AddNamespace("r", rdl.DocumentElement.NamespaceURI)

            Dim sb As New System.Text.StringBuilder
            sb.AppendLine(report)
            sb.AppendLine()
            For Each p As ReportParameter In LocalReport.Parameters
                If rdl.SelectSingleNode("/r:Report/r:ReportParameters/r:ReportParameter[@Name='" & p.Name & "']", ns) Is Nothing Then
                    Throw New ArgumentException("An attempt was made to set a report parameter '" & p.Name & "' that is not defined in this report.")
                End If
                sb.AppendLine(p.Name & ": " & p.Value)
            Next
            For Each dataSet As Xml.XmlNode In rdl.SelectNodes("/r:Report/r:DataSets/r:DataSet", ns)
                Dim setName As String = dataSet.Attributes("Name").Value
                Dim source As ReportDataSource = LocalReport.DataSources.Find(Function(s) s.Name = setName)
                If source Is Nothing Then
                    Throw New InvalidOperationException("A data source instance has not been supplied for the data source '" & setName & "'.")
                End If
                Dim rows As IEnumerable = TryCast(source.Value, IEnumerable)
                If rows Is Nothing Then rows = CType(source.Value, ComponentModel.IListSource).GetList()
                Dim fields As Xml.XmlNodeList = dataSet.SelectNodes("r:Fields/r:Field", ns)
                Dim count As Integer = 0
                sb.AppendLine()
                sb.AppendLine("[" & setName & "]")
                ' Each row must be a DataRowView, so a data source of plain objects fails this
                ' cast, whereas the real viewer reads the public properties of such objects.
                For Each row As DataRowView In rows
                    count += 1
                    sb.AppendLine(count & ".")
                    For Each field As Xml.XmlNode In fields
                        sb.AppendLine("  " & field.Attributes("Name").Value & ": " & row(field.SelectSingleNode("r:DataField", ns).InnerText).ToString)
                    Next
                Next
                sb.AppendLine("Rows: " & count)
            Next
            Me.Text = sb.ToString
            [Select](0, 0)
        End Sub
    End Class

End Namespace
