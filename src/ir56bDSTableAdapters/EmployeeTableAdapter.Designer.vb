Option Strict Off
Option Explicit On

Namespace ir56bDSTableAdapters
    
    Partial Public Class EmployeeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Insert(ByVal EMID As String, ByVal EStatus As String, ByVal SheetNo As String, ByVal Surname As String, ByVal FirstName As String, ByVal ChineseName As String, ByVal HKID As String, ByVal ChkDigit As String, ByVal Sex As String, ByVal MStatus As String, ByVal Passport As String, ByVal SpouseName As String, ByVal SpouseHKID As String, ByVal SpouseChkDigit As String, ByVal SpousePassport As String, ByVal RAreaCode As String, ByVal RAddress1 As String, ByVal RAddress2 As String, ByVal CAddress As String, ByVal Capacity As String, ByVal PEmployer As String, ByVal EDay1 As String, ByVal EMonth1 As String, ByVal EYear1 As String, ByVal EDay2 As String, ByVal EMonth2 As String, ByVal EYear2 As String, ByVal kNature1 As String, ByVal kNature2 As String, ByVal kNature3 As String, ByVal aPeriod As String, ByVal bPeriod As String, ByVal cPeriod As String, ByVal dPeriod As String, ByVal ePeriod As String, ByVal fPeriod As String, ByVal gPeriod As String, ByVal hPeriod As String, ByVal iPeriod As String, ByVal jPeriod As String, ByVal kPeriod1 As String, ByVal kPeriod2 As String, ByVal kPeriod3 As String, ByVal lPeriod As String, ByVal aIncome As String, ByVal bIncome As String, ByVal cIncome As String, ByVal dIncome As String, ByVal eIncome As String, ByVal fIncome As String, ByVal gIncome As String, ByVal hIncome As String, ByVal iIncome As String, ByVal jIncome As String, ByVal kIncome1 As String, ByVal kIncome2 As String, ByVal kIncome3 As String, ByVal lIncome As String, ByVal QFlag As String, ByVal Q1Address1 As String, ByVal Q1Address2 As String, ByVal Q1Nature As String, ByVal Q1Period As String, ByVal Q1Rent1 As String, ByVal Q1Rent2 As String, ByVal Q1Rent3 As String, ByVal Q1Rent4 As String, ByVal Q2Address1 As String, ByVal Q2Address2 As String, ByVal Q2Nature As String, ByVal Q2Period As String, ByVal Q2Rent1 As String, ByVal Q2Rent2 As String, ByVal Q2Rent3 As String, ByVal Q2Rent4 As String, ByVal OSeaFlag As String, ByVal OSeaAmount As String, ByVal OSeaName As String, ByVal OSeaAddress As String, ByVal FileNo As String, ByVal Remark As String) As Integer
            If (EMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMID")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(EMID,String)
            End If
            If (EStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EStatus")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(EStatus,String)
            End If
            If (SheetNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SheetNo")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SheetNo,String)
            End If
            If (Surname Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Surname")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Surname,String)
            End If
            If (FirstName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FirstName")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(FirstName,String)
            End If
            If (ChineseName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ChineseName")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ChineseName,String)
            End If
            If (HKID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HKID")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(HKID,String)
            End If
            If (ChkDigit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ChkDigit")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ChkDigit,String)
            End If
            If (Sex Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Sex")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Sex,String)
            End If
            If (MStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MStatus")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MStatus,String)
            End If
            If (Passport Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Passport")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Passport,String)
            End If
            If (SpouseName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SpouseName")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(SpouseName,String)
            End If
            If (SpouseHKID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SpouseHKID")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(SpouseHKID,String)
            End If
            If (SpouseChkDigit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SpouseChkDigit")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(SpouseChkDigit,String)
            End If
            If (SpousePassport Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SpousePassport")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(SpousePassport,String)
            End If
            If (RAreaCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RAreaCode")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(RAreaCode,String)
            End If
            If (RAddress1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RAddress1")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(RAddress1,String)
            End If
            If (RAddress2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RAddress2")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(RAddress2,String)
            End If
            If (CAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CAddress")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CAddress,String)
            End If
            If (Capacity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Capacity")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Capacity,String)
            End If
            If (PEmployer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PEmployer")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(PEmployer,String)
            End If
            If (EDay1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EDay1")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(EDay1,String)
            End If
            If (EMonth1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMonth1")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(EMonth1,String)
            End If
            If (EYear1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EYear1")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(EYear1,String)
            End If
            If (EDay2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EDay2")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(EDay2,String)
            End If
            If (EMonth2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMonth2")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(EMonth2,String)
            End If
            If (EYear2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EYear2")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(EYear2,String)
            End If
            If (kNature1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kNature1")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(kNature1,String)
            End If
            If (kNature2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kNature2")
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(kNature2,String)
            End If
            If (kNature3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kNature3")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(kNature3,String)
            End If
            If (aPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("aPeriod")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(aPeriod,String)
            End If
            If (bPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("bPeriod")
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(bPeriod,String)
            End If
            If (cPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cPeriod")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(cPeriod,String)
            End If
            If (dPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dPeriod")
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(dPeriod,String)
            End If
            If (ePeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ePeriod")
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ePeriod,String)
            End If
            If (fPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fPeriod")
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(fPeriod,String)
            End If
            If (gPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("gPeriod")
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(gPeriod,String)
            End If
            If (hPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("hPeriod")
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(hPeriod,String)
            End If
            If (iPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iPeriod")
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(iPeriod,String)
            End If
            If (jPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("jPeriod")
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(jPeriod,String)
            End If
            If (kPeriod1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kPeriod1")
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(kPeriod1,String)
            End If
            If (kPeriod2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kPeriod2")
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(kPeriod2,String)
            End If
            If (kPeriod3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kPeriod3")
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(kPeriod3,String)
            End If
            If (lPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("lPeriod")
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(lPeriod,String)
            End If
            If (aIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("aIncome")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(aIncome,String)
            End If
            If (bIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("bIncome")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(bIncome,String)
            End If
            If (cIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cIncome")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(cIncome,String)
            End If
            If (dIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dIncome")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(dIncome,String)
            End If
            If (eIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("eIncome")
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(eIncome,String)
            End If
            If (fIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fIncome")
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(fIncome,String)
            End If
            If (gIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("gIncome")
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(gIncome,String)
            End If
            If (hIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("hIncome")
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(hIncome,String)
            End If
            If (iIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iIncome")
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(iIncome,String)
            End If
            If (jIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("jIncome")
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(jIncome,String)
            End If
            If (kIncome1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kIncome1")
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(kIncome1,String)
            End If
            If (kIncome2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kIncome2")
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(kIncome2,String)
            End If
            If (kIncome3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kIncome3")
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(kIncome3,String)
            End If
            If (lIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("lIncome")
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(lIncome,String)
            End If
            If (QFlag Is Nothing) Then
                Throw New Global.System.ArgumentNullException("QFlag")
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(QFlag,String)
            End If
            If (Q1Address1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q1Address1")
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Q1Address1,String)
            End If
            If (Q1Address2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q1Address2")
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Q1Address2,String)
            End If
            If (Q1Nature Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q1Nature")
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Q1Nature,String)
            End If
            If (Q1Period Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q1Period")
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(Q1Period,String)
            End If
            If (Q1Rent1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q1Rent1")
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Q1Rent1,String)
            End If
            If (Q1Rent2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q1Rent2")
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(Q1Rent2,String)
            End If
            If (Q1Rent3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q1Rent3")
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Q1Rent3,String)
            End If
            If (Q1Rent4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q1Rent4")
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(Q1Rent4,String)
            End If
            If (Q2Address1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q2Address1")
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(Q2Address1,String)
            End If
            If (Q2Address2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q2Address2")
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(Q2Address2,String)
            End If
            If (Q2Nature Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q2Nature")
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(Q2Nature,String)
            End If
            If (Q2Period Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q2Period")
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(Q2Period,String)
            End If
            If (Q2Rent1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q2Rent1")
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(Q2Rent1,String)
            End If
            If (Q2Rent2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q2Rent2")
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(Q2Rent2,String)
            End If
            If (Q2Rent3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q2Rent3")
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(Q2Rent3,String)
            End If
            If (Q2Rent4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q2Rent4")
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(Q2Rent4,String)
            End If
            If (OSeaFlag Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OSeaFlag")
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(OSeaFlag,String)
            End If
            If (OSeaAmount Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OSeaAmount")
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(OSeaAmount,String)
            End If
            If (OSeaName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OSeaName")
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(OSeaName,String)
            End If
            If (OSeaAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OSeaAddress")
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(OSeaAddress,String)
            End If
            If (FileNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FileNo")
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(FileNo,String)
            End If
            If (Remark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Remark")
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(Remark,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
