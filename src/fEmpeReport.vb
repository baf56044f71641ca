' Builds a print preview by picking an embedded report layout, loading employer and employee rows
' into the shared dataset, and filling report parameters. My.Settings.PrintControl drives each
' branch: 0 previews one selected employee, any other value loads employees by status, and 2 also
' switches to the control layout and sets ten parameters. Closing the form releases the viewer
' data, dataset and adapter.
Imports IR56B.DBValidat
Imports IR56B.DBAccess
Imports Microsoft.Reporting.WinForms
Imports IR56B.ir56bDS
Public Class fEmpeReport
    Private Const rptIR56BName = "IR56B.IR56Bc.rdlc"
    Private Const rptControlName = "IR56B.Controlc.rdlc"
    Private Const PrintingTitle = "在1010年4月1日至1011年3月31日1年內"
    Private Sub fEmpeReport_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ReportViewer1.Clear()
        ir56bDS.Employee.Clear()
        ir56bDS.Employer.Clear()
        ir56bDS.Dispose()
        EmployeeTableAdapter.Dispose()
        Me.Dispose()
    End Sub

    Private Sub fEmpeReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim EmpDR As ir56bDS.EmployeeDataTable
        Dim EmpDataRec1 As ir56bDS.EmployeeRow
        Dim EmpDataRec2 As ir56bDS.EmployeeRow
        Dim I As Integer

        ' Ten slots, indexes 0 to 9; they are filled and passed to the viewer only when
        ' PrintControl is 2.
        Dim rptParmList(9) As ReportParameter
        If CheckedLargeFont Then
            ' The size is captured before the font change so that WinLocationX receives both the
            ' old and the new size along with the current position.
            Dim orgWidth As Integer = Me.Size.Width
            Dim orgHeight As Integer = Me.Size.Height
            Me.Font = New System.Drawing.Font(Me.Font.FontFamily, 12, System.Drawing.FontStyle.Bold)
            Dim intX As Integer = WinLocationX(orgWidth, Me.Size.Width, Me.Location.X)
            Dim intY As Integer = WinLocationX(orgHeight, Me.Size.Height, Me.Location.Y)
            Me.Location = New Drawing.Point(intX, intY)
        End If
        Me.Text = "預覽列印"
        Me.Font = New System.Drawing.Font(Me.Font, Drawing.FontStyle.Regular)
        ReportViewer1.LocalReport.ReportEmbeddedResource = rptIR56BName
        If My.Settings.PrintControl = 2 Then
            ReportViewer1.LocalReport.ReportEmbeddedResource = rptControlName
        End If

        EmployerTableAdapter.Fill(ir56bDS.Employer)
        EmpDR = New ir56bDS.EmployeeDataTable
        EmployeeTableAdapter.FillByName(EmpDR)
        ' With PrintControl 0, EMIDSelect must match a row that FillByName loaded. Its first 81
        ' columns are copied item by item into a new row of the shared Employee table, because
        ' EmpDR is a separate table that is disposed below.
        If My.Settings.PrintControl = 0 Then
            EmpDataRec2 = EmpDR.FindByEMID(My.Settings.EMIDSelect)
            EmpDataRec1 = ir56bDS.Employee.NewRow()
            For I = 0 To 80
                EmpDataRec1.Item(I) = EmpDataRec2.Item(I)
            Next
            ir56bDS.Employee.Rows.Add(EmpDataRec1)
        Else
            EmployeeTableAdapter.FillByEStatus(ir56bDS.Employee)
        End If
        EmpDR.Dispose()

        If My.Settings.PrintControl = 2 Then
            rptParmList.SetValue(New ReportParameter("RptCheckSum", strFCode), 0)
            rptParmList.SetValue(New ReportParameter("RptDBVersion", "4.0"), 1)
            If SaveMDB Then
                rptParmList.SetValue(New ReportParameter("RptDBName", My.Settings.strBRN & ".MDB"), 2)
            Else
                rptParmList.SetValue(New ReportParameter("RptDBName", My.Settings.strBRN & ".XML"), 2)
            End If
            rptParmList.SetValue(New ReportParameter("RptDBSize", DBFileSize), 3)
            Dim strBRN As String = "6" & strSession & "1 - " & My.Settings.strBRN
            rptParmList.SetValue(New ReportParameter("RptBRN", strBRN), 4)
            rptParmList.SetValue(New ReportParameter("RptBRNName", strBRNName), 5)
            Dim strTitle As String = PrintingTitle
            ' Val turns RYear into a number, so a setting of N puts N-1 in the first placeholder
            ' and N in the second.
            strTitle = Replace(strTitle, "1010", Val(My.Settings.RYear) - 1)
            strTitle = Replace(strTitle, "1011", My.Settings.RYear)
            rptParmList.SetValue(New ReportParameter("RptTitle", strTitle), 6)
            rptParmList.SetValue(New ReportParameter("RptIncome", Format(CS_TotalIncome, "###,###,###,##0")), 7)
            Dim intTotPg As Integer, intME As Integer
            ' Whole blocks of 37 records each count as one page, and the remainder adds up to two
            ' more. For example, 100 records give 2 blocks with a remainder of 26, which adds 1
            ' page and then 1 more because 26 exceeds 25, for 4 pages. By contrast, 80 records
            ' give 2 blocks plus 1 page, for 3.
            intTotPg = CS_TotalRec \ 37
            intME = CS_TotalRec Mod 37
            If intME > 0 Then
                intTotPg += 1
            End If
            If intME > 25 Then
                intTotPg += 1
            End If

            rptParmList.SetValue(New ReportParameter("RptTotalPage", Format(intTotPg, "###,###,##0")), 8)
            ' Sent as the text "True" or "False", the inverse of the SaveMDB flag that also picks
            ' the file extension above.
            rptParmList.SetValue(New ReportParameter("RptDisplay", (Not SaveMDB).ToString), 9)
            ReportViewer1.LocalReport.SetParameters(rptParmList)
        End If
        ReportViewer1.RefreshReport()
    End Sub
End Class
