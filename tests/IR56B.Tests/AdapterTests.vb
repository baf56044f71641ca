Imports IR56B

' The employee adapter's queries under the login resequencing (J3) and the screens, prints and
' returns (J7 to J12), on a new database with its header rows as J1 makes it.
Public Class AdapterTests

    ''' <summary>
    ''' Each call makes its own database under a unique temp name and adds the header rows. Each
    ''' record fills columns 0 to 80 of an Employee row, with any column past the record's length
    ''' set to an empty string. The call returns the adapter pointed at that database.
    ''' </summary>
    Private Function NewDB(ByVal ParamArray recs As String()()) As ir56bDSTableAdapters.EmployeeTableAdapter
        Dim con As String = DBAccess.SetConString(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".mdb"), "pw")
        DBAccess.DBCreate(con)
        DBAccess.CR_Employer(con)
        DBAccess.CR_Employee(con)
        DBAccess.Add_HeaderRecord_Employer(con)
        DBAccess.Add_HeaderRecord_Employee(con)
        Dim ta As New ir56bDSTableAdapters.EmployeeTableAdapter
        ta.Connection.ConnectionString = con
        Dim dt As New ir56bDS.EmployeeDataTable
        For Each r As String() In recs
            Dim row As ir56bDS.EmployeeRow = dt.NewEmployeeRow
            For i As Integer = 0 To 80
                row(i) = If(i < r.Length, r(i), "")
            Next
            dt.Rows.Add(row)
        Next
        ta.Update(dt)
        Return ta
    End Function

    Private Function Rows(ByVal dt As ir56bDS.EmployeeDataTable) As String()
        Dim list As New List(Of String)
        For Each row As ir56bDS.EmployeeRow In dt.Rows
            ' EStatus and SheetNo are joined with no space, so status O with sheet 1 reads O1.
            list.Add(row.EMID & " " & row.EStatus & row.SheetNo & " " & row.Surname & " " & row.FirstName)
        Next
        Return list.ToArray
    End Function

    <Fact>
    Public Sub ReOrderSheetNoRenumbersInNameOrder()
        ' EMID, EStatus, SheetNo, Surname, FirstName
        Dim ta = NewDB({"7", "O", "9", "WONG", "Ann"}, {"3", "A", "4", "CHAN", "Tai"}, {"5", "O", "2", "CHAN", "Man"})
        ' The settings are shared by every test in the process, so the year is set here rather
        ' than left over from another test.
        IR56B.My.Settings.RYear = "2024"
        DBAccess.ReOrderSheetNo(ta)
        Dim dt As New ir56bDS.EmployeeDataTable
        ta.Fill(dt)
        ' Sorted by surname then first name, CHAN Man, CHAN Tai and WONG Ann get EMIDs 000000 to
        ' 000002. The two O records get sheets 1 and 2 in that order, while the A record keeps
        ' sheet 4.
        Assert.Equal({"000000 O1 CHAN Man", "000001 A4 CHAN Tai", "000002 O2 WONG Ann"}, Rows(dt))
    End Sub

    <Fact>
    Public Sub ReturnAndNameQueriesLeaveTheHeaderRowOut()
        Dim ta = NewDB({"1", "O", "1", "LEE", "Ka"})
        Dim dt As New ir56bDS.EmployeeDataTable
        ta.FillByEStatus(dt)
        Assert.Equal({"1 O1 LEE Ka"}, Rows(dt))
        ' The same table is filled again, and the single row in the assertion rests on the adapter
        ' clearing the table before each fill.
        ta.FillByName(dt)
        Assert.Equal({"1 O1 LEE Ka"}, Rows(dt))
    End Sub

End Class
