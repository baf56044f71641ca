' Builds and maintains the Jet databases of an IR56B return. ADOX creates the database file and
' its Employer, Employee and CheckSum tables, and typed table adapters read and write the rows. A
' return is exported either as a copy database with a text stream and a checksum table, or as a
' single XML file. Module-level fields carry state between calls: the text writer csTXTfile, the
' temporary adapters EmprTA_Tmp and EmpeTA_Tmp, and the totals CS_TotalRec and CS_TotalIncome,
' which the export steps fill and CR_CheckSum later reads. CrRetunMDB must run after OpenTextFile
' and with both temporary adapters created, because its steps write to them.
Imports System.Data.OleDb
Imports ADODB
Imports ADOX
Imports System.IO
Imports System.Xml


Module DBAccess

    Public cnIR56B As New OleDbConnection
    Public daEmployer As OleDbDataAdapter
    Public daEmployee As OleDbDataAdapter
    Public cbEmployer As OleDbCommandBuilder
    Public cbEmployee As OleDbCommandBuilder
    Public dtEmployer As New DataTable
    Public dtEmployee As New DataTable
    Public blnNewRecord As Boolean = False
    Public blnUpdateRecord As Boolean = False
    Public EmprintRowPosition As Integer
    Public EmpeintRowPosition As Integer
    ''' <summary>
    ''' Shared writer for the return text stream. OpenTextFile creates it, CrRtnEmployer and
    ''' CrRtnEmployee write to it, and CloseTextFile closes it, so it must be open before either
    ''' copy step runs.
    ''' </summary>
    Public csTXTfile As StreamWriter
    ''' <summary>
    ''' Connection to the checksum database. The three-argument CR_CheckSum opens it right after
    ''' creating that database, so it must already exist with the matching connection string and
    ''' must not be open yet.
    ''' </summary>
    Public ChkSumCon As OleDbConnection
    ''' <summary>
    ''' These adapters are bound to the return database rather than the working one. They are
    ''' declared without New, so each must be created before CrRtnEmployer or CrRtnEmployee runs;
    ''' CrRtnEmployee disposes EmpeTA_Tmp when it finishes.
    ''' </summary>
    Public EmprTA_Tmp As ir56bDSTableAdapters.EmployerTableAdapter
    Public EmpeTA_Tmp As ir56bDSTableAdapters.EmployeeTableAdapter
    ''' <summary>
    ''' CrRtnEmployee sets this when a required employee field is empty, and in that case it saves
    ''' none of the employee rows to the return database.
    ''' </summary>
    Public SaveErr As Boolean 'record error when saving files into database
    ''' <summary>
    ''' ReOrderSheetNo resets this to False and raises it for any 'O' record whose employment dates
    ''' fall outside the assessment year. OldRecName then holds the name of the last such record.
    ''' </summary>
    Public OldRecExist As Boolean 'template record is for old assessment
    Public NotUpdateRec As Boolean 'template record is not to update
    ''' <summary>
    ''' Set by CheckDBVersion: True after it tries the database without a password, False when it
    ''' opens it with a password.
    ''' </summary>
    Public DBNoPass As Boolean ' True for No Password and False for Need Password
    Public OldRecName As String 'Record Name
    Public UptName As String ' Name of Employee when SaveMDB is false
    'Start for 2018.2 Calculate the Total Records and Total Income to put into Employer's table
    Public strFCode As String
    Public strDBVersion As String
    ''' <summary>
    ''' Receives the size in bytes of the return database in CR_CheckSum, or of the saved XML file
    ''' in CrRtnXML.
    ''' </summary>
    Public DBFileSize As Integer
    ''' <summary>
    ''' CrRtnEmployee or CrRtnXML fills CS_TotalRec and CS_TotalIncome, and the three-argument
    ''' CR_CheckSum reads them, so the export must run before the checksum row is written.
    ''' </summary>
    Public CS_TotalRec As Integer
    Public CS_TotalIncome As Double

    'End for 2018.2 Calculate the Total Records and Total Income to put into Employer's table

    Private Const SaveErrMsg As String = "程式發現有原本的檔案沒有更新，這些檔案將不會儲存到磁碟！"
    Private Const DBErrMsg As String = "找不到'Employer'資料表！"

    'Start 2019.2 Ir56v dist: for Return Batch Header Employer table data
    Public xmlERCol() As String = {"Section", "ERN", "YrErReturn", "SubDate", "ErName", _
    "Designation", "NoRecordBatch", "TotIncomeBatch"}
    ''' <summary>
    ''' xmlERCol, ERDBColName and xmlERDef are parallel by index. Each header element named in
    ''' xmlERCol takes its text from the Employer column named at the same index. Where that name is
    ''' empty, the text comes from xmlERDef or is computed in CrRtnXML: NoRecordBatch from the
    ''' record count, TotIncomeBatch from the employee income total.
    ''' </summary>
    Public ERDBColName() As String = {"EmprSession", "EmprBRN", "EmprReturnYear", _
                                      "EmprSubmissionDate", "EmprName", "EmprDesignation", _
                                      "", ""}

    ''' <summary>
    ''' Every default here is empty, so both unnamed header elements are computed in CrRtnXML.
    ''' </summary>
    Public xmlERDef() As String = {"", "", "", "", "", "", "", ""}
    'End 2019.2 Ir56v dist: for Return Batch Header Employer table 

    'Start 2021.2 Ir56b AWS: Ir56bSW calculation
    Public strSession, strBRNName, strBRNNo, strRTN As String

    'End   2021.2 Ir56b AWS: Ir56bSW calculation

    'Start 2022.2 Ir56b IBC: for Checksum function
    Public SaveMDB As Boolean
    'End 2022.2 Ir56b IBC: for Checksum function

    'Start Ir56b Single XML

    Public xmlEECol() As String = {"SheetNo", "HKID", "TypeOfForm", "Surname", "GivenName", _
            "NameInChinese", "Sex", "MaritalStatus", "PpNum", _
            "SpouseName", "SpouseHKID", "SpousePpNum", "ResAddr", _
             "AreaCodeResAddr", "PosAddr", "Capacity", "PtPrinEmp", _
            "StartDateOfEmp", "EndDateOfEmp", "PerOfSalary", "AmtOfSalary", _
            "PerOfLeavePay", "AmtOfLeavePay", "PerOfDirectorFee", "AmtOfDirectorFee", _
            "PerOfCommFee", "AmtOfCommFee", "PerOfBonus", "AmtOfBonus", _
            "PerOfBpEtc", "AmtOfBpEtc", "PerOfPayRetire", "AmtOfPayRetire", _
            "PerOfSalTaxPaid", "AmtOfSalTaxPaid", "PerOfEduBen", "AmtOfEduBen", _
            "PerOfGainShareOption", "AmtOfGainShareOption", "NatureOtherRAP1", _
                     "PerOfOtherRAP1", "AmtOfOtherRAP1", "NatureOtherRAP2", "PerOfOtherRAP2", _
            "AmtOfOtherRAP2", "NatureOtherRAP3", "PerOfOtherRAP3", "AmtOfOtherRAP3", _
            "PerOfPension", "AmtOfPension", "TotalIncome", "PlaceOfResInd", _
            "AddrOfPlace1", "NatureOfPlace1", "PerOfPlace1", "RentPaidEr1", _
            "RentPaidEe1", "RentRefund1", "RentPaidErByEe1", "AddrOfPlace2", _
            "NatureOfPlace2", "PerOfPlace2", "RentPaidEr2", "RentPaidEe2", _
            "RentRefund2", "RentPaidErByEe2", "OverseaIncInd", "AmtPaidOverseaCo", _
            "NameOfOverseaCo", "AddrOfOverseaCo", "Remarks"}

    ''' <summary>
    ''' Runs parallel to xmlEECol, with 71 entries each, and CrRtnXML fills each employee element
    ''' from the Employee column at the same index. The empty entry sits at the index of
    ''' TotalIncome, which is computed. It comes after every income column, so the running sum is
    ''' complete when the loop reaches it.
    ''' </summary>
    Public EEDBColName() As String = {"SheetNo", "HKID", "EStatus", "Surname", "FirstName", _
                   "ChineseName", "Sex", "MStatus", "Passport", "SpouseName", _
                  "SpouseHKID", "SpousePassport", "RAddress1", "RAreaCode", "CAddress", _
                  "Capacity", "PEmployer", "EYear1", "EYear2", "aPeriod", _
                  "aIncome", "bPeriod", "bIncome", "cPeriod", "cIncome", _
                  "dPeriod", "dIncome", "ePeriod", "eIncome", "fPeriod", _
                  "fIncome", "gPeriod", "gIncome", "hPeriod", "hIncome", _
                  "iPeriod", "iIncome", "jPeriod", "jIncome", "kNature1", _
                  "kPeriod1", "kIncome1", "kNature2", "kPeriod2", "kIncome2", _
                  "kNature3", "kPeriod3", "kIncome3", "lPeriod", "lIncome", _
                  "", "QFlag", "Q1Address1", "Q1Nature", "Q1Period", _
                  "Q1Rent1", "Q1Rent2", "Q1Rent3", "Q1Rent4", "Q2Address1", _
                  "Q2Nature", "Q2Period", "Q2Rent1", "Q2Rent2", "Q2Rent3", _
                  "Q2Rent4", "OSeaFlag", "OSeaAmount", "OSeaName", "OSeaAddress", _
                  "Remark"}

    ''' <summary>
    ''' Gives the width of each Employee column in the order of EEDB_FieldName, with 81 entries
    ''' each. The widths match those CR_Employee uses.
    ''' </summary>
    Public EEDBFieldLength() As Integer = {6, 1, 6, 20, 55, _
                                    50, 8, 1, 1, 1, _
                                    40, 50, 8, 1, 40, _
                                    1, 45, 45, 60, 40, _
                                    30, 2, 2, 4, 2, _
                                        2, 4, 35, 35, 35, _
                                    19, 19, 19, 19, 19, _
                                    19, 19, 19, 19, 19, _
                                    19, 19, 19, 19, 11, _
                                    11, 11, 11, 11, 11, _
                                11, 11, 11, 11, 11, _
                                11, 11, 11, 1, 55, _
                                55, 19, 26, 9, 9, _
                                9, 9, 55, 55, 19, _
                                26, 9, 9, 9, 9, _
                                1, 20, 60, 60, 13, _
                                60}

    ''' <summary>
    ''' Lists the Employee columns in the order CR_Employee creates them. The position-based loops
    ''' depend on this order: 21 to 26 are the employment date parts, 44 to 57 the income amounts,
    ''' 58 QFlag and 75 OSeaFlag.
    ''' </summary>
    Public EEDB_FieldName() As String = {"EMID", "EStatus", "SheetNo", "Surname", "FirstName", _
                   "ChineseName", "HKID", "ChkDigit", "Sex", "MStatus", _
                  "Passport", "SpouseName", "SpouseHKID", "SpouseChkDigit", "SpousePassport", _
                  "RAreaCode", "RAddress1", "RAddress2", "CAddress", "Capacity", _
                  "PEmployer", "EDay1", "EMonth1", "EYear1", "EDay2", _
                  "EMonth2", "EYear2", "kNature1", "kNature2", "kNature3", _
                  "aPeriod", "bPeriod", "cPeriod", "dPeriod", "ePeriod", _
                  "fPeriod", "gPeriod", "hPeriod", "iPeriod", "jPeriod", _
                  "kPeriod1", "kPeriod2", "kPeriod3", "lPeriod", "aIncome", _
                  "bIncome", "cIncome", "dIncome", "eIncome", "fIncome", _
                  "gIncome", "hIncome", "iIncome", "jIncome", "kIncome1", _
                  "kIncome2", "kIncome3", "lIncome", "QFlag", "Q1Address1", _
                  "Q1Address2", "Q1Nature", "Q1Period", "Q1Rent1", "Q1Rent2", _
                  "Q1Rent3", "Q1Rent4", "Q2Address1", "Q2Address2", "Q2Nature", _
                  "Q2Period", "Q2Rent1", "Q2Rent2", "Q2Rent3", "Q2Rent4", _
                  "OSeaFlag", "OSeaAmount", "OSeaName", "OSeaAddress", "FileNo", _
                  "Remark"}

    ''' <summary>
    ''' ERDBFieldLength and ERDB_FieldName describe the seven Employer columns in the order and
    ''' widths CR_Employer creates.
    ''' </summary>
    Public ERDBFieldLength() As Integer = {10, 4, 1, 8, 70, _
                                           25, 8}
    Public ERDB_FieldName() As String = {"EmprVersion", "EmprReturnYear", "EmprSession", _
                                         "EmprBRN", "EmprName", "EmprDesignation", "EmprSubmissionDate"}
    'Start 2024 (P9): Change 2024 XSD
    Public ProgramNoStr As String = "421"
    'End 2024 (P9): Change 2024 XSD
    'End Ir56B Single XML

    Public Sub DBCreate(ByVal strConStr As String)
        ' Creates a new, empty database file from the connection string through an ADOX Catalog.
        ' Any failure shows the error and ends the whole application with End, so a caller never
        ' sees a failed return.
        Dim objCat As New Catalog
        On Error GoTo ERR_DBCREATE
        objCat.Create(strConStr)
        ' The catalog reference is dropped and a collection forced, so the COM object is finalized
        ' now rather than at some later point.
        objCat = Nothing
        System.GC.Collect()
        Exit Sub
ERR_DBCREATE:
        MsgBox(Err.Description, vbExclamation, "Error")
        End
    End Sub

    ''' <summary>
    ''' Adds the Employer table to the database the connection string names, with seven text columns
    ''' whose order and widths match ERDB_FieldName and ERDBFieldLength. EmprBRN is the primary key,
    ''' so the table holds at most one row per BRN value. Errors show a message and end the
    ''' application.
    ''' </summary>
    Public Sub CR_Employer(ByVal strConStr As String)
        Dim objCon As New Connection
        Dim objCat As New Catalog
        Dim NewTable As New Table
        On Error GoTo ERR_CreateTable
        objCon.ConnectionString = strConStr
        objCon.Open()

        objCat.ActiveConnection = objCon

        NewTable.Name = "Employer"
        With NewTable
            .Columns.Append("EmprVersion", ADOX.DataTypeEnum.adVarWChar, 10)
            .Columns.Append("EmprReturnYear", ADOX.DataTypeEnum.adVarWChar, 4)
            .Columns.Append("EmprSession", ADOX.DataTypeEnum.adVarWChar, 1)
            .Columns.Append("EmprBRN", ADOX.DataTypeEnum.adVarWChar, 8)
            .Columns.Append("EmprName", ADOX.DataTypeEnum.adVarWChar, 70)
            .Columns.Append("EmprDesignation", ADOX.DataTypeEnum.adVarWChar, 25)
            .Columns.Append("EmprSubmissionDate", ADOX.DataTypeEnum.adVarWChar, 8)
            .Keys.Append("PrimaryKey", ADOX.KeyTypeEnum.adKeyPrimary, "EmprBRN")
        End With

        ' Appending the table to the catalog is what creates it in the database; until then the
        ' column and key definitions above exist only in memory.
        objCat.Tables.Append(NewTable)
        NewTable = Nothing
        objCat = Nothing
        System.GC.Collect()
        objCon.Close()
        Exit Sub

ERR_CreateTable:
        MsgBox(Err.Description, vbExclamation Or vbOKOnly, "Error")
        End
    End Sub

    ''' <summary>
    ''' Adds the Employee table: 81 text columns in the order of EEDB_FieldName, keyed on EMID. The
    ''' order matters because CrRtnEmployee, ResetPage2To4 and ReOrderSheetNo address columns by
    ''' position. Errors show a message and end the application.
    ''' </summary>
    Public Sub CR_Employee(ByVal strConStr As String)
        Dim objCon As New Connection
        Dim objCat As New Catalog
        Dim NewTable As New ADOX.Table
        Dim lngLoop As Integer

        On Error GoTo ERR_CreateTable
        objCon.ConnectionString = strConStr
        objCon.Open()

        objCat.ActiveConnection = objCon

        NewTable.Name = "Employee"
        With NewTable

            .Columns.Append("EMID", ADOX.DataTypeEnum.adVarWChar, 6)
            .Columns.Append("EStatus", ADOX.DataTypeEnum.adVarWChar, 1)
            .Columns.Append("SheetNo", ADOX.DataTypeEnum.adVarWChar, 6)
            .Columns.Append("Surname", ADOX.DataTypeEnum.adVarWChar, 20)
            .Columns.Append("FirstName", ADOX.DataTypeEnum.adVarWChar, 55)
            .Columns.Append("ChineseName", ADOX.DataTypeEnum.adVarWChar, 50)
            .Columns.Append("HKID", ADOX.DataTypeEnum.adVarWChar, 8)
            .Columns.Append("ChkDigit", ADOX.DataTypeEnum.adVarWChar, 1)
            .Columns.Append("Sex", ADOX.DataTypeEnum.adVarWChar, 1)
            .Columns.Append("MStatus", ADOX.DataTypeEnum.adVarWChar, 1)
            .Columns.Append("Passport", ADOX.DataTypeEnum.adVarWChar, 40)
            .Columns.Append("SpouseName", ADOX.DataTypeEnum.adVarWChar, 50)
            .Columns.Append("SpouseHKID", ADOX.DataTypeEnum.adVarWChar, 8)
            .Columns.Append("SpouseChkDigit", ADOX.DataTypeEnum.adVarWChar, 1)
            .Columns.Append("SpousePassport", ADOX.DataTypeEnum.adVarWChar, 40)
            .Columns.Append("RAreaCode", ADOX.DataTypeEnum.adVarWChar, 1)
            .Columns.Append("RAddress1", ADOX.DataTypeEnum.adVarWChar, 45)
            .Columns.Append("RAddress2", ADOX.DataTypeEnum.adVarWChar, 45)
            .Columns.Append("CAddress", ADOX.DataTypeEnum.adVarWChar, 60)
            .Columns.Append("Capacity", ADOX.DataTypeEnum.adVarWChar, 40)
            .Columns.Append("PEmployer", ADOX.DataTypeEnum.adVarWChar, 30)
            .Columns.Append("EDay1", ADOX.DataTypeEnum.adVarWChar, 2)
            .Columns.Append("EMonth1", ADOX.DataTypeEnum.adVarWChar, 2)
            .Columns.Append("EYear1", ADOX.DataTypeEnum.adVarWChar, 4)
            .Columns.Append("EDay2", ADOX.DataTypeEnum.adVarWChar, 2)
            .Columns.Append("EMonth2", ADOX.DataTypeEnum.adVarWChar, 2)
            .Columns.Append("EYear2", ADOX.DataTypeEnum.adVarWChar, 4)
            .Columns.Append("kNature1", ADOX.DataTypeEnum.adVarWChar, 35)
            .Columns.Append("kNature2", ADOX.DataTypeEnum.adVarWChar, 35)
            .Columns.Append("kNature3", ADOX.DataTypeEnum.adVarWChar, 35)
            .Columns.Append("aPeriod", ADOX.DataTypeEnum.adVarWChar, 19)
            .Columns.Append("bPeriod", ADOX.DataTypeEnum.adVarWChar, 19)
            .Columns.Append("cPeriod", ADOX.DataTypeEnum.adVarWChar, 19)
            .Columns.Append("dPeriod", ADOX.DataTypeEnum.adVarWChar, 19)
            .Columns.Append("ePeriod", ADOX.DataTypeEnum.adVarWChar, 19)
            .Columns.Append("fPeriod", ADOX.DataTypeEnum.adVarWChar, 19)
            .Columns.Append("gPeriod", ADOX.DataTypeEnum.adVarWChar, 19)
            .Columns.Append("hPeriod", ADOX.DataTypeEnum.adVarWChar, 19)
            .Columns.Append("iPeriod", ADOX.DataTypeEnum.adVarWChar, 19)
            .Columns.Append("jPeriod", ADOX.DataTypeEnum.adVarWChar, 19)
            .Columns.Append("kPeriod1", ADOX.DataTypeEnum.adVarWChar, 19)
            .Columns.Append("kPeriod2", ADOX.DataTypeEnum.adVarWChar, 19)
            .Columns.Append("kPeriod3", ADOX.DataTypeEnum.adVarWChar, 19)
            .Columns.Append("lPeriod", ADOX.DataTypeEnum.adVarWChar, 19)
            .Columns.Append("aIncome", ADOX.DataTypeEnum.adVarWChar, 11)
            .Columns.Append("bIncome", ADOX.DataTypeEnum.adVarWChar, 11)
            .Columns.Append("cIncome", ADOX.DataTypeEnum.adVarWChar, 11)
            .Columns.Append("dIncome", ADOX.DataTypeEnum.adVarWChar, 11)
            .Columns.Append("eIncome", ADOX.DataTypeEnum.adVarWChar, 11)
            .Columns.Append("fIncome", ADOX.DataTypeEnum.adVarWChar, 11)
            .Columns.Append("gIncome", ADOX.DataTypeEnum.adVarWChar, 11)
            .Columns.Append("hIncome", ADOX.DataTypeEnum.adVarWChar, 11)
            .Columns.Append("iIncome", ADOX.DataTypeEnum.adVarWChar, 11)
            .Columns.Append("jIncome", ADOX.DataTypeEnum.adVarWChar, 11)
            .Columns.Append("kIncome1", ADOX.DataTypeEnum.adVarWChar, 11)
            .Columns.Append("kIncome2", ADOX.DataTypeEnum.adVarWChar, 11)
            .Columns.Append("kIncome3", ADOX.DataTypeEnum.adVarWChar, 11)
            .Columns.Append("lIncome", ADOX.DataTypeEnum.adVarWChar, 11)
            .Columns.Append("QFlag", ADOX.DataTypeEnum.adVarWChar, 1)
            .Columns.Append("Q1Address1", ADOX.DataTypeEnum.adVarWChar, 55)
            .Columns.Append("Q1Address2", ADOX.DataTypeEnum.adVarWChar, 55)
            .Columns.Append("Q1Nature", ADOX.DataTypeEnum.adVarWChar, 19)
            .Columns.Append("Q1Period", ADOX.DataTypeEnum.adVarWChar, 26)
            .Columns.Append("Q1Rent1", ADOX.DataTypeEnum.adVarWChar, 9)
            .Columns.Append("Q1Rent2", ADOX.DataTypeEnum.adVarWChar, 9)
            .Columns.Append("Q1Rent3", ADOX.DataTypeEnum.adVarWChar, 9)
            .Columns.Append("Q1Rent4", ADOX.DataTypeEnum.adVarWChar, 9)
            .Columns.Append("Q2Address1", ADOX.DataTypeEnum.adVarWChar, 55)
            .Columns.Append("Q2Address2", ADOX.DataTypeEnum.adVarWChar, 55)
            .Columns.Append("Q2Nature", ADOX.DataTypeEnum.adVarWChar, 19)
            .Columns.Append("Q2Period", ADOX.DataTypeEnum.adVarWChar, 26)
            .Columns.Append("Q2Rent1", ADOX.DataTypeEnum.adVarWChar, 9)
            .Columns.Append("Q2Rent2", ADOX.DataTypeEnum.adVarWChar, 9)
            .Columns.Append("Q2Rent3", ADOX.DataTypeEnum.adVarWChar, 9)
            .Columns.Append("Q2Rent4", ADOX.DataTypeEnum.adVarWChar, 9)
            .Columns.Append("OSeaFlag", ADOX.DataTypeEnum.adVarWChar, 1)
            .Columns.Append("OSeaAmount", ADOX.DataTypeEnum.adVarWChar, 20)
            .Columns.Append("OSeaName", ADOX.DataTypeEnum.adVarWChar, 60)
            .Columns.Append("OSeaAddress", ADOX.DataTypeEnum.adVarWChar, 60)
            .Columns.Append("FileNo", ADOX.DataTypeEnum.adVarWChar, 13)
            .Columns.Append("Remark", ADOX.DataTypeEnum.adVarWChar, 60)

            .Keys.Append("PrimaryKey", ADOX.KeyTypeEnum.adKeyPrimary, "EMID")
        End With

        objCat.Tables.Append(NewTable)
        ' Once the table exists, every column except the ten listed is switched to accept
        ' zero-length strings, which CrRtnEmployee stores for blank fields. The ten listed keep
        ' the column's default setting.
        For lngLoop = 0 To objCat.Tables("Employee").Columns.Count - 1
            If objCat.Tables("Employee").Columns(lngLoop).Name = "EMID" Or _
                    objCat.Tables("Employee").Columns(lngLoop).Name = "EStatus" Or _
                    objCat.Tables("Employee").Columns(lngLoop).Name = "Surname" Or _
                    objCat.Tables("Employee").Columns(lngLoop).Name = "FirstName" Or _
                    objCat.Tables("Employee").Columns(lngLoop).Name = "Sex" Or _
                    objCat.Tables("Employee").Columns(lngLoop).Name = "MStatus" Or _
                    objCat.Tables("Employee").Columns(lngLoop).Name = "RAreaCode" Or _
                    objCat.Tables("Employee").Columns(lngLoop).Name = "Capacity" Or _
                    objCat.Tables("Employee").Columns(lngLoop).Name = "QFlag" Or _
                    objCat.Tables("Employee").Columns(lngLoop).Name = "OSeaFlag" Then
                'do nothing
            Else
                objCat.Tables("Employee").Columns(lngLoop).Properties("Jet OLEDB:Allow Zero Length").Value = True
            End If
        Next
        NewTable = Nothing
        objCat = Nothing
        System.GC.Collect()
        objCon.Close()
        Exit Sub

ERR_CreateTable:
        MsgBox(Err.Description, vbExclamation Or vbOKOnly, "Error")
        End

    End Sub

    ''' <summary>
    ''' Adds the CheckSum table to its own database: file name, size, date, time, formatted MD5
    ''' code, program version, record count and income total, all as text and with no key. The
    ''' widths fit what the three-argument CR_CheckSum writes. For example, FName is an 8-character
    ''' BRN plus '.MDB' (12 characters), and FCode is 32 hex digits plus two spaces (34 characters).
    ''' </summary>
    Public Sub CR_CheckSum(ByVal strConStr As String)
        Dim objCon As New Connection
        Dim objCat As New Catalog
        Dim NewTable As New Table

        On Error GoTo ERR_CreateTable
        objCon.ConnectionString = strConStr
        objCon.Open()

        objCat.ActiveConnection = objCon

        NewTable.Name = "CheckSum"
        With NewTable
            .Columns.Append("FName", ADOX.DataTypeEnum.adVarWChar, 12)
            .Columns.Append("FSize", ADOX.DataTypeEnum.adVarWChar, 11)
            .Columns.Append("FDate", ADOX.DataTypeEnum.adVarWChar, 10)
            .Columns.Append("FTime", ADOX.DataTypeEnum.adVarWChar, 7)
            .Columns.Append("FCode", ADOX.DataTypeEnum.adVarWChar, 34)
            .Columns.Append("DBVersion", ADOX.DataTypeEnum.adVarWChar, 4)
            .Columns.Append("TotalRec", ADOX.DataTypeEnum.adVarWChar, 6)
            .Columns.Append("TotalIncome", ADOX.DataTypeEnum.adVarWChar, 12)
        End With

        objCat.Tables.Append(NewTable)
        NewTable = Nothing
        objCat = Nothing
        objCon.Close()
        Exit Sub
ERR_CreateTable:
        MsgBox(Err.Description, vbExclamation Or vbOKOnly, "Error")
        End
    End Sub

    ''' <summary>
    ''' Inserts one Employer row whose fields are all empty strings, except EmprVersion, which gets
    ''' DBValidat.ProgramVersion. CrRtnEmployer later overwrites fields 1 to 6 of this row. Existing
    ''' rows are loaded first, but Update sends only the added row, as an insert.
    ''' </summary>
    Public Sub Add_HeaderRecord_Employer(ByVal strConStr As String)

        Dim Empr_DataTable As New ir56bDS.EmployerDataTable
        Dim Empr_Row As ir56bDS.EmployerRow
        Dim Empr_TableAdapter As New ir56bDSTableAdapters.EmployerTableAdapter
        Dim intCount As Integer
        Empr_Row = Empr_DataTable.NewRow
        Empr_TableAdapter.Connection.ConnectionString = strConStr
        Empr_TableAdapter.Connection.Open()
        Empr_TableAdapter.Fill(Empr_DataTable)

        ' Indexes 0 to 6 cover every Employer column, so no field is left as DBNull.
        For intCount = 0 To 6
            Empr_Row.Item(intCount) = ""
        Next

        Empr_Row.Item("EmprVersion") = DBValidat.ProgramVersion


        Empr_DataTable.Rows.Add(Empr_Row)
        'update the record into database tabla
        Empr_TableAdapter.Update(Empr_DataTable)

        'clean up all data table and connection to release memory and avoid crash
        Empr_DataTable.Dispose()

        ' The connection was opened explicitly above, so it is closed here; Fill and Update leave
        ' an already open connection open.
        Empr_TableAdapter.Connection.Close()
        Empr_TableAdapter.Connection.Dispose()
        Empr_TableAdapter.Dispose()


    End Sub

    ''' <summary>
    ''' Inserts a blank Employee row marked with EStatus 'H'. All 81 columns are first set to empty
    ''' strings, and then the status is overwritten.
    ''' </summary>
    Public Sub Add_HeaderRecord_Employee(ByVal strConStr As String)

        Dim Empe_DataTable As New ir56bDS.EmployeeDataTable
        Dim Empe_Row As ir56bDS.EmployeeRow
        Dim Empe_TableAdapter As New ir56bDSTableAdapters.EmployeeTableAdapter
        Dim intCount As Integer
        Empe_Row = Empe_DataTable.NewRow
        Empe_TableAdapter.Connection.ConnectionString = strConStr
        Empe_TableAdapter.Connection.Open()
        Empe_TableAdapter.Fill(Empe_DataTable)

        For intCount = 0 To 80
            Empe_Row.Item(intCount) = ""
        Next

        Empe_Row.Item("EStatus") = "H"

        Empe_DataTable.Rows.Add(Empe_Row)
        'update the record into database tabla
        Empe_TableAdapter.Update(Empe_DataTable)

        'clean up all data table and connection to release memory and avoid crash
        Empe_DataTable.Dispose()

        Empe_TableAdapter.Connection.Close()
        Empe_TableAdapter.Connection.Dispose()
        Empe_TableAdapter.Dispose()


    End Sub

    ''' <summary>
    ''' Changes the database password with Jet's ALTER DATABASE PASSWORD statement, new password
    ''' first and then old, over a connection opened with the old password. It returns True on
    ''' success. On any error, including a wrong old password, it reports the message through Errbox
    ''' and returns False. Finally closes the connection on both paths.
    ''' </summary>
    Public Function ChangePassword(ByVal strDBPath As String, ByVal OldPass As String, ByVal NewPass As String) As Boolean
        Dim Con As OleDbConnection
        Dim ds As New DataSet
        Dim dtable As New DataTable
        Dim sql As String
        sql = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
            strDBPath & _
            ";Mode=12;Jet OLEDB:Database Password=" & OldPass
        Con = New OleDbConnection(sql)
        Try
            'START ER010700676
            Dim ccmd0 As OleDbCommand
            Dim csql As String
            Con.Open()

            ' For example, new password abc and old password xyz give the statement ALTER DATABASE
            ' PASSWORD abc xyz.
            csql = "ALTER DATABASE PASSWORD " & NewPass & " " & OldPass

            ccmd0 = Con.CreateCommand
            ccmd0.CommandText = csql
            ccmd0.ExecuteNonQuery()
            ChangePassword = True
            'END ER010700676
        Catch ex As Exception
            Errbox(ex.Message)
            ChangePassword = False
        Finally
            Con.Close()
        End Try

    End Function

    ''' <summary>
    ''' Checks the table layout and reports which Employer layout the database has through Chk_DB:
    ''' False when the second table's first column is BRN, True when it is EMPRBRN. The check relies
    ''' on the catalog listing the Employee table as table 0 and the Employer table as table 1. Any
    ''' other layout shows DBErrMsg and ends the application. Error -2147217843 returns quietly and
    ''' leaves Chk_DB unchanged; any other error shows its description and ends the application.
    ''' </summary>
    Public Sub Chk_Employee(ByVal strConStr As String, ByRef Chk_DB As Boolean)
        Dim objCon As New Connection
        Dim objCat As New Catalog
        Dim NewTable As New Table
        Dim intCount As Integer
        On Error GoTo ERR_CheckTable
        objCon.ConnectionString = strConStr
        objCon.Open()

        objCat.ActiveConnection = objCon

        If objCat.Tables.Count > 1 Then
            ' Table names are compared in lower case and column names in upper case, so the case
            ' used in the database does not matter.
            If (objCat.Tables(0).Name.ToLower = "employee") Then
                If objCat.Tables(1).Columns(0).Name.ToUpper = "BRN" Then
                    Chk_DB = False
                ElseIf objCat.Tables(1).Columns(0).Name.ToUpper = "EMPRBRN" Then
                    Chk_DB = True
                Else
                    GoTo No_DB_Table
                End If
                NewTable = Nothing
                objCat = Nothing
                System.GC.Collect()
                objCon.Close()
                Exit Sub
            End If
        End If
' Both labels share one handler. Reaching it by GoTo or by falling through leaves Err.Number at 0,
' which selects the missing-table message; a real error carries its own number.
No_DB_Table:
ERR_CheckTable:

        If Err.Number = 0 Then
            Errbox(DBErrMsg)
            NewTable = Nothing
            objCat = Nothing
            objCon.Close()
        ElseIf Err.Number = -2147217843 Then
            Exit Sub
        Else
            MsgBox(Err.Description, vbExclamation Or vbOKOnly, "Error")
        End If
        End

    End Sub

    ''' <summary>
    ''' Builds a Jet 4.0 OLE DB connection string, always including the Database Password key.
    ''' </summary>
    Public Function SetConString(ByVal strDBPath As String, ByVal strPass As String) As String
        Dim strConString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strDBPath & _
            ";Jet OLEDB:Database Password=" & strPass
        Return strConString
    End Function

    ''' <summary>
    ''' Opens the database, first without a password. If that fails with error -2147217843 or 5, it
    ''' tries once more with a fixed password, which is written back through strPassword. It returns
    ''' True for the older Employer layout, an unlisted version or an unexpected error. After a
    ''' successful open of a listed version it returns True when no password was used and False when
    ''' one was. For the upper-case 4.2 versions it also turns on DBValidat.CheckedLargeFont.
    ''' </summary>
    Public Function CheckDBVersion(ByVal strDBPath As String, ByRef strPassword As String) As Boolean
        Dim blnChkDB As Boolean
        Dim Empr_DataTable As New ir56bDS.EmployerDataTable
        Dim Empr_TableAdapter As New ir56bDSTableAdapters.EmployerTableAdapter
        ' Starts True because Chk_Employee leaves the flag unchanged when it exits on error
        ' -2147217843; the code then goes on to open the database itself.
        blnChkDB = True
        On Error GoTo ERR_CheckDBVersion
        If strPassword = "" Then
            Empr_TableAdapter.Connection.ConnectionString = SetConString(strDBPath, "")
            DBNoPass = True
        Else
            Empr_TableAdapter.Connection.ConnectionString = SetConString(strDBPath, strPassword)
            DBNoPass = False
        End If
        Chk_Employee(Empr_TableAdapter.Connection.ConnectionString, blnChkDB)
        If Not blnChkDB Then
            Empr_TableAdapter.Connection.Close()
            Empr_TableAdapter.Connection.Dispose()
            Empr_TableAdapter.Dispose()
            CheckDBVersion = True
            Exit Function
        End If
        Empr_TableAdapter.Connection.Open()
        Empr_TableAdapter.Fill(Empr_DataTable)
        ' The first row's first column is EmprVersion. The 4.0 values must match in lower case
        ' exactly, while 4.1 and 4.2 match in either case. Any other version returns True at once
        ' and leaves CheckedLargeFont as it was.
        If Not CStr(Empr_DataTable.Rows(0)(0)) = "4.0e" And _
                Not CStr(Empr_DataTable.Rows(0)(0)) = "4.0c" And _
                Not Empr_DataTable.Rows(0)(0).ToString.ToLower = "4.1e" And _
                Not Empr_DataTable.Rows(0)(0).ToString.ToLower = "4.1c" And _
                Not Empr_DataTable.Rows(0)(0).ToString.ToLower = "4.2e" And _
                Not Empr_DataTable.Rows(0)(0).ToString.ToLower = "4.2c" Then
            Empr_DataTable.Dispose()
            Empr_TableAdapter.Connection.Close()
            Empr_TableAdapter.Connection.Dispose()
            Empr_TableAdapter.Dispose()
            CheckDBVersion = True
            Exit Function
        End If
        ' Only '4.2C' and '4.2E' turn on CheckedLargeFont and upper-case ProgramVersion. A
        ' lower-case '4.2c' passes the check above but sets CheckedLargeFont to False here.
        If Empr_DataTable.Rows(0)(0).ToString = "4.2C" Or Empr_DataTable.Rows(0)(0).ToString = "4.2E" Then
            DBValidat.CheckedLargeFont = True
            DBValidat.ProgramVersion = DBValidat.ProgramVersion.ToUpper
        Else
            DBValidat.CheckedLargeFont = False
        End If
        Empr_DataTable.Dispose()
        Empr_TableAdapter.Connection.Close()
        Empr_TableAdapter.Connection.Dispose()
        Empr_TableAdapter.Dispose()
        ' After a successful open, the result tells whether a password was used: True when none
        ' was needed, False when the retry below supplied one.
        If strPassword = "" Then
            CheckDBVersion = True
        Else
            CheckDBVersion = False
        End If
        Exit Function

ERR_CheckDBVersion:
        ' On the first attempt these two errors make the function call itself with the fixed
        ' password. If the retry fails the same way, the password is no longer empty, so it
        ' returns False and the recursion stops after one level.
        If Err.Number = -2147217843 Or Err.Number = 5 Then
            Empr_TableAdapter.Connection.Close()
            Empr_TableAdapter.Connection.Dispose()
            Empr_TableAdapter.Dispose()
            If strPassword = "" Then
                strPassword = "<DB_PASSWORD>"
                CheckDBVersion = CheckDBVersion(strDBPath, strPassword)
                Exit Function
            End If
            CheckDBVersion = False
            Exit Function
        End If
        ' Any other error is shown with its number, and the function returns True.
        MsgBox(Err.Number.ToString & ":" & Err.Description)
        Empr_TableAdapter.Connection.Close()
        Empr_TableAdapter.Connection.Dispose()
        Empr_TableAdapter.Dispose()
        CheckDBVersion = True
    End Function

    ''' <summary>
    ''' In the working database from My.Settings.strDBCon, clears columns 21 to 80 (EDay1 through
    ''' Remark in CR_Employee order) of every row with EStatus 'O'. Columns 0 to 20, EMID through
    ''' PEmployer, are kept. Changes are saved only when the table has rows.
    ''' </summary>
    Public Sub ResetPage2To4()
        Dim intRow, intCol As Integer
        Dim Empe_DataTable As New ir56bDS.EmployeeDataTable
        Dim Empe_TableAdapter As New ir56bDSTableAdapters.EmployeeTableAdapter
        Empe_TableAdapter.Connection.ConnectionString = My.Settings.strDBCon
        Empe_TableAdapter.Connection.Open()
        Empe_TableAdapter.Fill(Empe_DataTable)
        If Empe_DataTable.Rows.Count > 0 Then
            For intRow = 0 To Empe_DataTable.Rows.Count - 1
                If CStr(Empe_DataTable.Rows(intRow)("EStatus")) = "O" Then
                    For intCol = 21 To 80
                        Empe_DataTable.Rows(intRow)(intCol) = ""
                    Next
                End If
            Next
            Empe_TableAdapter.Update(Empe_DataTable)
        End If
        Empe_DataTable.Dispose()
        Empe_TableAdapter.Connection.Close()
        Empe_TableAdapter.Connection.Dispose()
        Empe_TableAdapter.Dispose()
    End Sub

    ''' <summary>
    ''' Renumbers every Employee row in the order FillByName returns them. EMID becomes the row
    ''' position as six digits, and rows with EStatus 'O' get sheet numbers 1, 2, 3 and so on; other
    ''' rows keep their SheetNo. It flags 'O' rows whose employment dates lie outside the assessment
    ''' year in OldRecExist and OldRecName, and it drives the fProcess progress bar to 100.
    ''' </summary>
    Public Sub ReOrderSheetNo(ByVal EmpeTA As ir56bDSTableAdapters.EmployeeTableAdapter)
        Dim intSheet As Integer
        Dim strNewEMID, strNewSheetNo As String
        Dim blnChanged As Boolean
        Dim Empe_DataTable As New ir56bDS.EmployeeDataTable
        Dim Empe_NewTable As New ir56bDS.EmployeeDataTable
        EmpeTA.FillByName(Empe_DataTable)
        Dim intRow, intCol As Integer
        Dim strUpperDate, strLowerDate, strEndDate, strOldEMID, strStartDate, strOldSheetNo As String
        Dim intTotal As Integer = Empe_DataTable.Rows.Count
        intSheet = 0
        ' An empty table only sets the bar to 100, and OldRecExist keeps its previous value in
        ' that case.
        If intTotal = 0 Then
            My.Forms.fProcess.ProBar.Value = 100
            Empe_DataTable.Dispose()
            Empe_NewTable.Dispose()
            Exit Sub
        End If
        ' Dates are compared as yyyymmdd strings. With RYear 2024 the bounds are '20230331' and
        ' '20240401', so a start of '20230401' and an end of '20240331' count as inside the year.
        strLowerDate = CStr(CInt(My.Settings.RYear) - 1) & "0331"
        strUpperDate = My.Settings.RYear & "0401"
        OldRecExist = False
        If Empe_DataTable.Rows.Count > 0 Then
            blnChanged = False
            Dim Empe_Row As ir56bDS.EmployeeRow
            For intRow = 0 To intTotal - 1
                Empe_Row = Empe_NewTable.NewRow
                strOldEMID = Empe_DataTable.Rows(intRow)("EMID").ToString
                strOldSheetNo = Empe_DataTable.Rows(intRow)("SheetNo").ToString
                ' The '#000000' pattern pads to six digits: row 0 gives '000000' and row 12 gives
                ' '000012'.
                strNewEMID = Format(intRow, "#000000")
                If CStr(Empe_DataTable.Rows(intRow)("EStatus")) = "O" Then
                    strStartDate = Empe_DataTable.Rows(intRow)("EYear1").ToString & _
                        Empe_DataTable.Rows(intRow)("EMonth1").ToString & _
                        Empe_DataTable.Rows(intRow)("EDay1").ToString
                    strEndDate = Empe_DataTable.Rows(intRow)("EYear2").ToString & _
                        Empe_DataTable.Rows(intRow)("EMonth2").ToString & _
                        Empe_DataTable.Rows(intRow)("EDay2").ToString
                    ' A record is outside the year unless its start is after the lower bound and
                    ' its end is before the upper bound. Only the last such name stays in
                    ' OldRecName.
                    If Not (strStartDate > strLowerDate And strEndDate < strUpperDate) Then
                        OldRecName = Empe_DataTable.Rows(intRow)("Surname").ToString & ", " & _
                            Empe_DataTable.Rows(intRow)("FirstName").ToString
                        OldRecExist = True
                    End If
                    intSheet += 1
                    strNewSheetNo = intSheet.ToString
                Else
                    strNewSheetNo = Empe_DataTable.Rows(intRow)("SheetNo").ToString
                End If
                ' A changed row is copied into Empe_NewTable with its new EMID and SheetNo, and
                ' the original is marked deleted, rather than EMID being edited in place.
                If Not strOldEMID = strNewEMID Or Not strOldSheetNo = strNewSheetNo Then
                    For intCol = 0 To 80
                        Empe_Row(intCol) = Empe_DataTable.Rows(intRow)(intCol)
                    Next
                    Empe_Row.EMID = strNewEMID
                    Empe_Row.SheetNo = strNewSheetNo
                    Empe_DataTable.Rows(intRow).Delete()
                    Empe_NewTable.Rows.Add(Empe_Row)
                    blnChanged = True
                End If
                ' The loop moves the bar up to 70 percent: row 5 of 10 gives Int(0.5 * 70) = 35.
                ' The two updates then set 85 and 99.
                My.Forms.fProcess.ProBar.Value = CInt(Int(intRow / intTotal * 70))
            Next
            ' The deletions are sent first and the inserts second, so a new row can take an EMID
            ' that another old row held without colliding on the EMID primary key.
            If blnChanged Then
                EmpeTA.Update(Empe_DataTable)
                My.Forms.fProcess.ProBar.Value = 85
                EmpeTA.Update(Empe_NewTable)
                My.Forms.fProcess.ProBar.Value = 99
            End If
        End If
        My.Forms.fProcess.ProBar.Value = 100
        Empe_DataTable.Dispose()
        Empe_NewTable.Dispose()
    End Sub

    ''' <summary>
    ''' Opens csTXTfile in append mode with UTF-8 encoding, so an existing file is extended rather
    ''' than replaced.
    ''' </summary>
    Public Sub OpenTextFile(ByVal strFilePath As String)
        csTXTfile = New StreamWriter(strFilePath, True, System.Text.Encoding.UTF8)
    End Sub

    Public Sub CloseTextFile()
        csTXTfile.Close()
    End Sub

    ''' <summary>
    ''' Returns the MD5 hash of the file as 32 upper-case hex digits, or an empty string when
    ''' hashing throws. Each byte becomes two digits: 10 becomes '0A' through the explicit leading
    ''' zero, and 171 becomes 'AB'.
    ''' </summary>
    Private Function RunChkSum(ByVal strFilePath As String) As String
        Dim strHash As String
        Dim fsFile As FileStream = Nothing
        fsFile = File.Open(strFilePath, FileMode.Open, FileAccess.Read)
        strHash = ""
        If File.Exists(strFilePath) Then
            Dim bytHash() As Byte
            Dim objMD5 As System.Security.Cryptography.MD5CryptoServiceProvider
            Try
                objMD5 = New System.Security.Cryptography.MD5CryptoServiceProvider
                bytHash = objMD5.ComputeHash(fsFile)
                For Each bytValue As Byte In bytHash
                    If bytValue < 16 Then
                        strHash = strHash & "0" & bytValue.ToString("X")
                    Else
                        strHash &= bytValue.ToString("X")
                    End If
                Next
                fsFile.Close()
                Return strHash
            Catch ex As Exception
            End Try
        End If
        If fsFile IsNot Nothing Then
            fsFile.Close()
        End If
        strHash = ""
        Return strHash
    End Function

    ''' <summary>
    ''' Creates the checksum database file and its CheckSum table at the given connection string.
    ''' </summary>
    Public Sub CrSumMDB(ByVal strConnectionString As String)
        DBCreate(strConnectionString)
        CR_CheckSum(strConnectionString)
    End Sub

    ''' <summary>
    ''' Builds the checksum database and adds one row describing the return. strFilePath is hashed
    ''' for FCode, while the size comes from strRtnMDB. The totals must already be in CS_TotalRec
    ''' and CS_TotalIncome from the export step, and ChkSumCon must point at the database that
    ''' strConnectionString names.
    ''' </summary>
    Public Sub CR_CheckSum(ByVal strConnectionString As String, ByVal strFilePath As String, ByVal strRtnMDB As String)
        CrSumMDB(strConnectionString)
        ChkSumCon.Open()
        Dim cbCheckSum As OleDbCommandBuilder
        Dim daCheckSum As New OleDbDataAdapter("SELECT CheckSum.* FROM CheckSum", ChkSumCon)
        cbCheckSum = New OleDbCommandBuilder(daCheckSum)
        Dim drCheckSum As DataRow
        Dim dtCheckSum As New DataTable
        daCheckSum.Fill(dtCheckSum)
        drCheckSum = dtCheckSum.NewRow
        Dim strChkSum As String
        Dim dtNow As DateTime = DateTime.Now
        strChkSum = RunChkSum(strFilePath)
        ' The 32-digit hash is split into 8, 20 and 4 digits with a space between each part, 34
        ' characters in all, which is the width of FCode. The result also stays in the shared
        ' strFCode.
        strFCode = Mid(strChkSum, 1, 8)
        strFCode &= " "
        strFCode &= Mid(strChkSum, 9, 20)
        strFCode &= " "
        strFCode &= Mid(strChkSum, 29, 4)
        DBFileSize = CInt(FileLen(strRtnMDB))
        ' FName is the BRN from settings plus '.MDB'. FDate uses day/month/year, and FTime uses a
        ' 24-hour hour:minute.
        drCheckSum("FName") = My.Settings.strBRN.ToString & ".MDB"
        drCheckSum("FSize") = DBFileSize.ToString
        drCheckSum("FDate") = dtNow.ToString("dd/MM/yyyy")
        drCheckSum("FTime") = dtNow.ToString("HH:mm")
        drCheckSum("FCode") = strFCode
        drCheckSum("DBVersion") = DBValidat.ProgramVersion
        drCheckSum("TotalRec") = CS_TotalRec.ToString
        drCheckSum("TotalIncome") = CS_TotalIncome.ToString
        dtCheckSum.Rows.Add(drCheckSum)
        daCheckSum.Update(dtCheckSum)
        dtCheckSum.Dispose()
        cbCheckSum.Dispose()
        daCheckSum.Dispose()
    End Sub

    ''' <summary>
    ''' Builds a return database in a fixed order: the file, the Employer and Employee tables, a
    ''' blank Employer header row, then the copied Employer header and Employee rows. The order
    ''' matters because CrRtnEmployer overwrites row 0 of the Employer table, which only the header
    ''' step creates.
    ''' </summary>
    Public Sub CrRetunMDB(ByVal strConnectionString As String)
        DBCreate(strConnectionString)
        CR_Employer(strConnectionString)
        CR_Employee(strConnectionString)
        Add_HeaderRecord_Employer(strConnectionString)
        CrRtnEmployer(strConnectionString)
        CrRtnEmployee(strConnectionString)
    End Sub

    ''' <summary>
    ''' Copies Employer fields 1 to 6 (EmprReturnYear through EmprSubmissionDate) from the first
    ''' source row into the first row of the return database. Each value is trimmed and passed
    ''' through mdlDBconv.SkipSelChar, and each non-empty value is also written to csTXTfile with no
    ''' separator. EmprVersion in column 0 keeps the value the header step set. Both tables need at
    ''' least one row.
    ''' </summary>
    Public Sub CrRtnEmployer(ByVal strConStr As String)
        Dim Empr_DataTable, Empr_RtnTable As ir56bDS.EmployerDataTable
        Dim Empr_TableAdapter As New ir56bDSTableAdapters.EmployerTableAdapter
        Empr_DataTable = New ir56bDS.EmployerDataTable
        Empr_RtnTable = New ir56bDS.EmployerDataTable
        EmprTA_Tmp.Connection.ConnectionString = strConStr
        EmprTA_Tmp.Connection.Open()
        EmprTA_Tmp.Fill(Empr_RtnTable)
        ' Empr_TableAdapter gets no connection string here, so it reads through the connection it
        ' is configured with, not through strConStr.
        Empr_TableAdapter.Fill(Empr_DataTable)
        Dim intCol As Integer
        For intCol = 1 To 6
            Empr_RtnTable.Rows(0)(intCol) = mdlDBconv.SkipSelChar(Empr_DataTable.Rows(0)(intCol).ToString.Trim)
            If Not (Empr_RtnTable.Rows(0)(intCol).ToString Is DBNull.Value Or Empr_RtnTable.Rows(0)(intCol).ToString = "") Then
                csTXTfile.Write(Empr_RtnTable.Rows(0)(intCol).ToString)
            End If
        Next
        ' The employer name and session are kept in the module fields strBRNName and strSession.
        strBRNName = Empr_RtnTable.Rows(0)("EmprName").ToString
        strSession = Empr_RtnTable.Rows(0)("EmprSession").ToString
        EmprTA_Tmp.Update(Empr_RtnTable)
        Empr_DataTable.Dispose()
        Empr_TableAdapter.Dispose()
        Empr_RtnTable.Dispose()
    End Sub

    ''' <summary>
    ''' Copies the Employee rows selected by FillByEStatus from the working database into the return
    ''' database. Each column is trimmed at the end and passed through SkipSelChar, and each
    ''' non-empty value is written to csTXTfile. CS_TotalRec is set to the number of selected rows,
    ''' and CS_TotalIncome to the sum of their income columns.
    ''' </summary>
    Public Sub CrRtnEmployee(ByVal strConStr As String)
        Dim Empe_DataTable, Empe_RtnTable As ir56bDS.EmployeeDataTable
        Dim Empe_TableAdapter As New ir56bDSTableAdapters.EmployeeTableAdapter
        Empe_DataTable = New ir56bDS.EmployeeDataTable
        Empe_RtnTable = New ir56bDS.EmployeeDataTable
        Empe_TableAdapter.Connection.ConnectionString = My.Settings.strDBCon
        Empe_TableAdapter.Connection.Open()
        EmpeTA_Tmp.Connection.ConnectionString = strConStr
        EmpeTA_Tmp.Connection.Open()
        Empe_TableAdapter.FillByEStatus(Empe_DataTable)
        CS_TotalRec = Empe_DataTable.Rows.Count
        CS_TotalIncome = 0
        Dim intRow, intCol As Integer
        Dim strSheetNo As String
        Dim Empe_Row As ir56bDS.EmployeeRow
        Dim strIncome As String
        For intRow = 0 To Empe_DataTable.Rows.Count - 1
            Empe_Row = Empe_RtnTable.NewRow
            strSheetNo = Empe_DataTable.Rows(intRow)("SheetNo").ToString
            ' All 81 columns are copied by position, so the return table must share the source's
            ' column order.
            For intCol = 0 To 80
                Empe_Row(intCol) = mdlDBconv.SkipSelChar(Empe_DataTable.Rows(intRow)(intCol).ToString.TrimEnd)
                If Not (Empe_Row(intCol).ToString Is DBNull.Value Or Empe_Row(intCol).ToString = "") Then
                    csTXTfile.Write(Empe_Row(intCol).ToString)
                    ' Positions 44 to 57 are aIncome through lIncome. Commas are removed before
                    ' summing, so '12,345' adds 12345; a non-numeric amount shows a message and
                    ' ends the application.
                    If intCol > 43 And intCol < 58 Then
                        strIncome = Replace(Empe_Row(intCol).ToString, ",", "")
                        If IsNumeric(strIncome) Then
                            CS_TotalIncome += Val(strIncome)
                        Else
                            MsgBox("員工收入發現不正確輸入: " & intRow & "(張數:" & strSheetNo & ") 不能出資料並離開程式！")
                            End
                        End If
                    End If
                ElseIf intCol > 20 And intCol < 27 Or intCol = 58 Or intCol = 75 Then
                    Errbox(SaveErrMsg & "(" & Empe_Row(2).ToString & ")")
                    SaveErr = True
                    GoTo Exit_CrRtnEmployee
                End If
            Next
            Empe_RtnTable.Rows.Add(Empe_Row)
        Next
        ' Rows are inserted only after every selected row has passed the checks above.
        EmpeTA_Tmp.Update(Empe_RtnTable)
' Cleanup runs on both the normal and the aborted path, and it also disposes the shared
' EmpeTA_Tmp.
Exit_CrRtnEmployee:
        Empe_DataTable.Dispose()
        Empe_TableAdapter.Connection.Close()
        Empe_TableAdapter.Dispose()
        Empe_RtnTable.Dispose()
        EmpeTA_Tmp.Dispose()
    End Sub

    ''' <summary>
    ''' Derives the 15-character IR56BSW value. Digits of the 8-character ERN and the 4-character
    ''' year are interleaved into one 12-digit number, digits of the 5-digit record count and
    ''' 11-digit income into another, and the two are added. The sum is padded to 13 digits, its
    ''' first digit is dropped, and the three ProgramNoStr characters are placed after its 2nd, 3rd
    ''' and 4th digits. Shorter inputs raise an index error.
    ''' </summary>
    Public Function GenerateIR56BSW(ByVal strERN As String, ByVal strAssYr As String, ByVal strTotalRec As String, ByVal strTotalIncome As String) As String
        Dim chrAssYr() As Char
        Dim chrERN() As Char = strERN.ToCharArray
        chrAssYr = strAssYr.ToCharArray
        Dim strPart1, strPart2, strResult As String
        Dim chrSum() As Char
        Dim dblSum As Double
        Dim chrIncome() As Char
        Dim chrRec() As Char = strTotalRec.ToCharArray
        chrIncome = strTotalIncome.ToCharArray
        Dim chrProgNo() As Char
        ' For ERN '12345678' and year '2024', the picks ERN(7), ERN(2), year(2) and so on give
        ' '832424160752'.
        strPart1 = chrERN(7) & chrERN(2) & chrAssYr(2) & chrERN(3) & chrERN(1) & chrAssYr(3) & _
            chrERN(0) & chrERN(5) & chrAssYr(1) & chrERN(6) & chrERN(4) & chrAssYr(0)
        ' For count '00012' and income '00000123456', this gives '034500021612'. The income's
        ' first three digits and the count's first digit are not used.
        strPart2 = chrRec(1) & chrIncome(7) & chrIncome(8) & chrIncome(9) & chrRec(2) & chrIncome(3) & _
            chrIncome(4) & chrRec(4) & chrRec(3) & chrIncome(10) & chrIncome(5) & chrIncome(6)
        dblSum = Val(strPart1) + Val(strPart2)
        ' Continuing the example: 832424160752 + 34500021612 = 866924182364, formatted as
        ' '0866924182364'. Both parts are below 10^12, so the first digit is always 0 or 1.
        chrSum = Format(dblSum, "0000000000000").ToCharArray
        chrProgNo = ProgramNoStr.ToCharArray
        ' With ProgramNoStr '421' the example yields '8', '4', '6', '2', '6', '1' and then
        ' '924182364', that is '846261924182364'.
        strResult = chrSum(1) & chrProgNo(0) & chrSum(2) & chrProgNo(1) & chrSum(3) & chrProgNo(2) & _
            chrSum(4) & chrSum(5) & chrSum(6) & chrSum(7) & chrSum(8) & chrSum(9) & _
            chrSum(10) & chrSum(11) & chrSum(12)
        Return strResult
    End Function

    ''' <summary>
    ''' Writes the whole return as one XML file at PathName. The IR56B root holds the Employer
    ''' header elements and one Employee element per row selected by FillByEStatus, with IR56BVer
    ''' and IR56BSW inserted after TotIncomeBatch. Both tables are read from My.Settings.strDBCon.
    ''' It sets CS_TotalRec, CS_TotalIncome, strFCode and DBFileSize, and it needs strBRNNo and
    ''' strRTN to already hold the ERN and year.
    ''' </summary>
    Public Sub CrRtnXML(ByVal PathName As String)
        Dim Empe_DataTable As ir56bDS.EmployeeDataTable
        Dim Empe_TableAdapter As New ir56bDSTableAdapters.EmployeeTableAdapter
        Empe_DataTable = New ir56bDS.EmployeeDataTable
        Dim Empr_DataTable As ir56bDS.EmployerDataTable
        Dim Empr_TableAdapter As New ir56bDSTableAdapters.EmployerTableAdapter
        Empr_DataTable = New ir56bDS.EmployerDataTable
        Empe_TableAdapter.Connection.ConnectionString = My.Settings.strDBCon
        Empe_TableAdapter.Connection.Open()
        Empe_TableAdapter.FillByEStatus(Empe_DataTable)
        Empr_TableAdapter.Connection.ConnectionString = My.Settings.strDBCon
        Empr_TableAdapter.Connection.Open()
        Empr_TableAdapter.Fill(Empr_DataTable)
        CS_TotalRec = Empe_DataTable.Rows.Count
        Dim dblTotalIncome As Double
        Dim intRow, intCol As Integer
        Dim strValue As String
        Dim xmlDecl As XmlDeclaration
        Dim xmlDoc As New XmlDocument
        xmlDecl = xmlDoc.CreateXmlDeclaration("1.0", "UTF-8", "yes")
        xmlDoc.AppendChild(xmlDecl)
        Dim nodeCurrent, nodeNew, nodeOld As XmlNode
        Dim xmlRoot As XmlElement = xmlDoc.CreateElement("", "IR56B", "")
        xmlDoc.AppendChild(xmlRoot)
        Dim chrDate() As Char
        Dim strSheetNo As String
        Dim dblIncome As Double
        Dim xmlEmployee As XmlElement
        Dim xmlField As XmlNode
        ' Header elements follow the xmlERCol order. Each is appended even when its text stays
        ' empty, so TotIncomeBatch exists to be filled after the employee loop.
        For intRow = 0 To xmlERCol.Length - 1
            nodeCurrent = xmlDoc.CreateElement("", xmlERCol(intRow), "")
            If ERDBColName(intRow) = "" Then
                If xmlERDef(intRow) = "" Then
                    Select Case xmlERCol(intRow)
                        Case "NoRecordBatch"
                            nodeCurrent.InnerText = CS_TotalRec.ToString
                    End Select
                Else
                    nodeCurrent.InnerText = xmlERDef(intRow).ToString
                End If
            Else
                Select Case ERDBColName(intRow)
                    Case "EmprSession"
                        ' The session value is wrapped as '6' + value + '1', so '2' becomes '621'.
                        nodeCurrent.InnerText = "6" & Empr_DataTable.Rows(0)(ERDBColName(intRow)).ToString & "1"
                    Case "EmprSubmissionDate"
                        ' The stored date is ddMMyyyy and is rearranged to yyyyMMdd, so '31052024'
                        ' becomes '20240531'. It must be at least 8 characters long.
                        strValue = Empr_DataTable.Rows(0)(ERDBColName(intRow)).ToString
                        chrDate = strValue.ToCharArray
                        nodeCurrent.InnerText = chrDate(4) & chrDate(5) & chrDate(6) & chrDate(7) & _
                            chrDate(2) & chrDate(3) & chrDate(0) & chrDate(1)
                    Case Else
                        ' Other columns are trimmed and passed through SkipSelChar; a blank one
                        ' leaves its element empty.
                        If Empr_DataTable.Rows(0)(ERDBColName(intRow)).ToString.Trim <> "" Then
                            strValue = Empr_DataTable.Rows(0)(ERDBColName(intRow)).ToString.Trim
                            If strValue <> "" Then
                                nodeCurrent.InnerText = mdlDBconv.SkipSelChar(strValue)
                            End If
                        End If
                End Select
            End If
            xmlRoot.AppendChild(nodeCurrent)
        Next
        dblTotalIncome = 0
        For intRow = 0 To Empe_DataTable.Rows.Count - 1
            xmlEmployee = xmlDoc.CreateElement("", "Employee", "")
            xmlRoot.AppendChild(xmlEmployee)
            dblIncome = 0
            strSheetNo = ""
            ' Elements follow xmlEECol. EEDBColName at the same index names the source column, or
            ' is empty for a computed element.
            For intCol = 0 To xmlEECol.Length - 1
                xmlField = xmlDoc.CreateElement("", xmlEECol(intCol), "")
                strValue = ""
                If EEDBColName(intCol) = "" Then
                    Select Case xmlEECol(intCol)
                        Case "TotalIncome"
                            ' dblIncome holds this employee's income columns summed so far, and
                            ' TotalIncome comes after all of them. Above 999,999,999 the element
                            ' stays empty and the amount is not added to the batch total.
                            If dblIncome > 999999999.0 Then
                                MsgBox("The income amount is too large!")
                            Else
                                ' '########0' writes whole numbers without separators, so 123456
                                ' is written as '123456'.
                                xmlField.InnerText = Format(dblIncome, "########0")
                                dblTotalIncome += dblIncome
                            End If
                        Case Else
                            MsgBox(xmlEECol(intCol) & " is missing !")
                    End Select
                Else
                    Select Case EEDBColName(intCol)
                        Case "SheetNo"
                            strValue = Empe_DataTable.Rows(intRow)(EEDBColName(intCol)).ToString.Trim
                            strSheetNo = strValue
                            If strValue <> "" Then
                                xmlField.InnerText = mdlDBconv.SkipSelChar(strValue)
                            End If
                        ' HKID and SpouseHKID join the stored number with its separate check digit
                        ' column.
                        Case "HKID"
                            If Empe_DataTable.Rows(intRow)(EEDBColName(intCol)).ToString.Trim <> "" Then
                                strValue = Empe_DataTable.Rows(intRow)(EEDBColName(intCol)).ToString.Trim & _
                                    Empe_DataTable.Rows(intRow)("ChkDigit").ToString.Trim
                                If strValue <> "" Then
                                    xmlField.InnerText = mdlDBconv.SkipSelChar(strValue)
                                End If
                            End If
                        Case "SpouseHKID"
                            If Empe_DataTable.Rows(intRow)(EEDBColName(intCol)).ToString.Trim <> "" Then
                                strValue = Empe_DataTable.Rows(intRow)(EEDBColName(intCol)).ToString.Trim & _
                                    Empe_DataTable.Rows(intRow)("SpouseChkDigit").ToString.Trim
                                If strValue <> "" Then
                                    xmlField.InnerText = mdlDBconv.SkipSelChar(strValue)
                                End If
                            End If
                        ' The two residential address columns are joined with a space; the Q1 and
                        ' Q2 address cases below do the same.
                        Case "RAddress1"
                            strValue = Empe_DataTable.Rows(intRow)("RAddress1").ToString.Trim & " " & _
                                Empe_DataTable.Rows(intRow)("RAddress2").ToString.Trim
                            If strValue <> "" Then
                                xmlField.InnerText = mdlDBconv.SkipSelChar(strValue)
                            End If
                        ' Dates are rebuilt as yyyyMMdd from separate parts through Val. Year
                        ' '2023', month '4' and day '1' give '20230401', and blank parts become
                        ' zeros.
                        Case "EYear1"
                            xmlField.InnerText = Format(Val(Empe_DataTable.Rows(intRow)("EYear1").ToString), "0000") & _
                                Format(Val(Empe_DataTable.Rows(intRow)("EMonth1").ToString), "00") & _
                                Format(Val(Empe_DataTable.Rows(intRow)("EDay1").ToString), "00")
                        Case "EYear2"
                            xmlField.InnerText = Format(Val(Empe_DataTable.Rows(intRow)("EYear2").ToString), "0000") & _
                                Format(Val(Empe_DataTable.Rows(intRow)("EMonth2").ToString), "00") & _
                                Format(Val(Empe_DataTable.Rows(intRow)("EDay2").ToString), "00")
                        Case "Q1Address1"
                            strValue = Empe_DataTable.Rows(intRow)("Q1Address1").ToString.Trim & " " & _
                                Empe_DataTable.Rows(intRow)("Q1Address2").ToString.Trim
                            If strValue <> "" Then
                                xmlField.InnerText = mdlDBconv.SkipSelChar(strValue)
                            End If
                        Case "Q2Address1"
                            strValue = Empe_DataTable.Rows(intRow)("Q2Address1").ToString.Trim & " " & _
                                Empe_DataTable.Rows(intRow)("Q2Address2").ToString.Trim
                            If strValue <> "" Then
                                xmlField.InnerText = mdlDBconv.SkipSelChar(strValue)
                            End If
                        Case Else
                            strValue = Empe_DataTable.Rows(intRow)(EEDBColName(intCol)).ToString.Trim
                            ' InStr with text comparison matches 'Income' in aIncome through
                            ' lIncome and 'Rent' in the Q1 and Q2 rent columns. Income amounts
                            ' lose their commas and are added to dblIncome, and a non-numeric
                            ' amount shows a message and ends the application. Rent amounts only
                            ' lose their commas.
                            If InStr(EEDBColName(intCol), "Income", CompareMethod.Text) > 0 Then
                                If strValue <> "" Then
                                    strValue = strValue.Replace(",", "")
                                    If IsNumeric(strValue) Then
                                        dblIncome += Val(strValue)
                                    Else
                                        MsgBox("員工收入頁發現不正確輸入: " & intRow & "(張數:" & strSheetNo & ") 不能出資料並離開程式！")
                                        End
                                    End If
                                End If
                            ElseIf InStr(EEDBColName(intCol), "Rent", CompareMethod.Text) > 0 Then
                                strValue = strValue.Replace(",", "")
                            End If
                            If strValue <> "" Then
                                xmlField.InnerText = mdlDBconv.SkipSelChar(strValue)
                            End If
                    End Select
                End If
                xmlEmployee.AppendChild(xmlField)
            Next
        Next
        ' TotIncomeBatch was created empty in the header loop; here it gets the sum of the
        ' employee totals.
        nodeCurrent = xmlDoc.SelectSingleNode("/IR56B/TotIncomeBatch")
        nodeOld = nodeCurrent
        ' A batch total above 99,999,999,999 leaves the element empty and stores that limit in
        ' CS_TotalIncome, so IR56BSW still receives an 11-digit income.
        If dblTotalIncome > 99999999999.0 Then
            MsgBox("Total Income Amount in File is too large!")
            CS_TotalIncome = 99999999999.0
        Else
            nodeCurrent.InnerText = Format(dblTotalIncome, "##########0")
            CS_TotalIncome = dblTotalIncome
        End If
        xmlRoot.ReplaceChild(nodeCurrent, nodeOld)
        nodeCurrent = xmlDoc.SelectSingleNode("/IR56B")
        ' IR56BVer goes right after TotIncomeBatch and IR56BSW right after IR56BVer, so both sit
        ' before the first Employee element.
        nodeNew = xmlDoc.CreateNode(XmlNodeType.Element, "IR56BVer", "")
        nodeNew.InnerText = ProgramNoStr
        nodeCurrent.InsertAfter(nodeNew, xmlDoc.SelectSingleNode("/IR56B/TotIncomeBatch"))
        nodeNew = xmlDoc.CreateNode(XmlNodeType.Element, "IR56BSW", "")
        ' The totals are padded to the widths GenerateIR56BSW indexes: 12 records become '00012'
        ' and 123456 becomes '00000123456'.
        strFCode = GenerateIR56BSW(strBRNNo, strRTN, Format(CS_TotalRec, "00000"), Format(CS_TotalIncome, "00000000000"))
        nodeNew.InnerText = strFCode
        nodeCurrent.InsertAfter(nodeNew, xmlDoc.SelectSingleNode("/IR56B/IR56BVer"))
        xmlDoc.Save(PathName)
        ' DBFileSize is taken from the saved XML file.
        DBFileSize = CInt(FileLen(PathName))
        Empe_DataTable.Dispose()
        Empe_TableAdapter.Connection.Close()
        Empe_TableAdapter.Dispose()
        Empr_DataTable.Dispose()
        Empr_TableAdapter.Connection.Close()
        Empr_TableAdapter.Dispose()
    End Sub
End Module
