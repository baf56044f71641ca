Option Strict Off
Option Explicit On

Namespace ir56bDSTableAdapters
    
    Partial Public Class EmployeeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal EMID As String,  _
                    ByVal EStatus As String,  _
                    ByVal SheetNo As String,  _
                    ByVal Surname As String,  _
                    ByVal FirstName As String,  _
                    ByVal ChineseName As String,  _
                    ByVal HKID As String,  _
                    ByVal ChkDigit As String,  _
                    ByVal Sex As String,  _
                    ByVal MStatus As String,  _
                    ByVal Passport As String,  _
                    ByVal SpouseName As String,  _
                    ByVal SpouseHKID As String,  _
                    ByVal SpouseChkDigit As String,  _
                    ByVal SpousePassport As String,  _
                    ByVal RAreaCode As String,  _
                    ByVal RAddress1 As String,  _
                    ByVal RAddress2 As String,  _
                    ByVal CAddress As String,  _
                    ByVal Capacity As String,  _
                    ByVal PEmployer As String,  _
                    ByVal EDay1 As String,  _
                    ByVal EMonth1 As String,  _
                    ByVal EYear1 As String,  _
                    ByVal EDay2 As String,  _
                    ByVal EMonth2 As String,  _
                    ByVal EYear2 As String,  _
                    ByVal kNature1 As String,  _
                    ByVal kNature2 As String,  _
                    ByVal kNature3 As String,  _
                    ByVal aPeriod As String,  _
                    ByVal bPeriod As String,  _
                    ByVal cPeriod As String,  _
                    ByVal dPeriod As String,  _
                    ByVal ePeriod As String,  _
                    ByVal fPeriod As String,  _
                    ByVal gPeriod As String,  _
                    ByVal hPeriod As String,  _
                    ByVal iPeriod As String,  _
                    ByVal jPeriod As String,  _
                    ByVal kPeriod1 As String,  _
                    ByVal kPeriod2 As String,  _
                    ByVal kPeriod3 As String,  _
                    ByVal lPeriod As String,  _
                    ByVal aIncome As String,  _
                    ByVal bIncome As String,  _
                    ByVal cIncome As String,  _
                    ByVal dIncome As String,  _
                    ByVal eIncome As String,  _
                    ByVal fIncome As String,  _
                    ByVal gIncome As String,  _
                    ByVal hIncome As String,  _
                    ByVal iIncome As String,  _
                    ByVal jIncome As String,  _
                    ByVal kIncome1 As String,  _
                    ByVal kIncome2 As String,  _
                    ByVal kIncome3 As String,  _
                    ByVal lIncome As String,  _
                    ByVal QFlag As String,  _
                    ByVal Q1Address1 As String,  _
                    ByVal Q1Address2 As String,  _
                    ByVal Q1Nature As String,  _
                    ByVal Q1Period As String,  _
                    ByVal Q1Rent1 As String,  _
                    ByVal Q1Rent2 As String,  _
                    ByVal Q1Rent3 As String,  _
                    ByVal Q1Rent4 As String,  _
                    ByVal Q2Address1 As String,  _
                    ByVal Q2Address2 As String,  _
                    ByVal Q2Nature As String,  _
                    ByVal Q2Period As String,  _
                    ByVal Q2Rent1 As String,  _
                    ByVal Q2Rent2 As String,  _
                    ByVal Q2Rent3 As String,  _
                    ByVal Q2Rent4 As String,  _
                    ByVal OSeaFlag As String,  _
                    ByVal OSeaAmount As String,  _
                    ByVal OSeaName As String,  _
                    ByVal OSeaAddress As String,  _
                    ByVal FileNo As String,  _
                    ByVal Remark As String,  _
                    ByVal Original_EMID As String,  _
                    ByVal Original_EStatus As String,  _
                    ByVal Original_SheetNo As String,  _
                    ByVal Original_Surname As String,  _
                    ByVal Original_FirstName As String,  _
                    ByVal Original_ChineseName As String,  _
                    ByVal Original_HKID As String,  _
                    ByVal Original_ChkDigit As String,  _
                    ByVal Original_Sex As String,  _
                    ByVal Original_MStatus As String,  _
                    ByVal Original_Passport As String,  _
                    ByVal Original_SpouseName As String,  _
                    ByVal Original_SpouseHKID As String,  _
                    ByVal Original_SpouseChkDigit As String,  _
                    ByVal Original_SpousePassport As String,  _
                    ByVal Original_RAreaCode As String,  _
                    ByVal Original_RAddress1 As String,  _
                    ByVal Original_RAddress2 As String,  _
                    ByVal Original_CAddress As String,  _
                    ByVal Original_Capacity As String,  _
                    ByVal Original_PEmployer As String,  _
                    ByVal Original_EDay1 As String,  _
                    ByVal Original_EMonth1 As String,  _
                    ByVal Original_EYear1 As String,  _
                    ByVal Original_EDay2 As String,  _
                    ByVal Original_EMonth2 As String,  _
                    ByVal Original_EYear2 As String,  _
                    ByVal Original_kNature1 As String,  _
                    ByVal Original_kNature2 As String,  _
                    ByVal Original_kNature3 As String,  _
                    ByVal Original_aPeriod As String,  _
                    ByVal Original_bPeriod As String,  _
                    ByVal Original_cPeriod As String,  _
                    ByVal Original_dPeriod As String,  _
                    ByVal Original_ePeriod As String,  _
                    ByVal Original_fPeriod As String,  _
                    ByVal Original_gPeriod As String,  _
                    ByVal Original_hPeriod As String,  _
                    ByVal Original_iPeriod As String,  _
                    ByVal Original_jPeriod As String,  _
                    ByVal Original_kPeriod1 As String,  _
                    ByVal Original_kPeriod2 As String,  _
                    ByVal Original_kPeriod3 As String,  _
                    ByVal Original_lPeriod As String,  _
                    ByVal Original_aIncome As String,  _
                    ByVal Original_bIncome As String,  _
                    ByVal Original_cIncome As String,  _
                    ByVal Original_dIncome As String,  _
                    ByVal Original_eIncome As String,  _
                    ByVal Original_fIncome As String,  _
                    ByVal Original_gIncome As String,  _
                    ByVal Original_hIncome As String,  _
                    ByVal Original_iIncome As String,  _
                    ByVal Original_jIncome As String,  _
                    ByVal Original_kIncome1 As String,  _
                    ByVal Original_kIncome2 As String,  _
                    ByVal Original_kIncome3 As String,  _
                    ByVal Original_lIncome As String,  _
                    ByVal Original_QFlag As String,  _
                    ByVal Original_Q1Address1 As String,  _
                    ByVal Original_Q1Address2 As String,  _
                    ByVal Original_Q1Nature As String,  _
                    ByVal Original_Q1Period As String,  _
                    ByVal Original_Q1Rent1 As String,  _
                    ByVal Original_Q1Rent2 As String,  _
                    ByVal Original_Q1Rent3 As String,  _
                    ByVal Original_Q1Rent4 As String,  _
                    ByVal Original_Q2Address1 As String,  _
                    ByVal Original_Q2Address2 As String,  _
                    ByVal Original_Q2Nature As String,  _
                    ByVal Original_Q2Period As String,  _
                    ByVal Original_Q2Rent1 As String,  _
                    ByVal Original_Q2Rent2 As String,  _
                    ByVal Original_Q2Rent3 As String,  _
                    ByVal Original_Q2Rent4 As String,  _
                    ByVal Original_OSeaFlag As String,  _
                    ByVal Original_OSeaAmount As String,  _
                    ByVal Original_OSeaName As String,  _
                    ByVal Original_OSeaAddress As String,  _
                    ByVal Original_FileNo As String,  _
                    ByVal Original_Remark As String) As Integer
            If (EMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMID")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(EMID,String)
            End If
            If (EStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EStatus")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(EStatus,String)
            End If
            If (SheetNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SheetNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SheetNo,String)
            End If
            If (Surname Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Surname")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Surname,String)
            End If
            If (FirstName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FirstName")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(FirstName,String)
            End If
            If (ChineseName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ChineseName")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ChineseName,String)
            End If
            If (HKID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HKID")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(HKID,String)
            End If
            If (ChkDigit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ChkDigit")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ChkDigit,String)
            End If
            If (Sex Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Sex")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Sex,String)
            End If
            If (MStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MStatus")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MStatus,String)
            End If
            If (Passport Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Passport")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Passport,String)
            End If
            If (SpouseName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SpouseName")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(SpouseName,String)
            End If
            If (SpouseHKID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SpouseHKID")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(SpouseHKID,String)
            End If
            If (SpouseChkDigit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SpouseChkDigit")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(SpouseChkDigit,String)
            End If
            If (SpousePassport Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SpousePassport")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(SpousePassport,String)
            End If
            If (RAreaCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RAreaCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(RAreaCode,String)
            End If
            If (RAddress1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RAddress1")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(RAddress1,String)
            End If
            If (RAddress2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RAddress2")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(RAddress2,String)
            End If
            If (CAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CAddress")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CAddress,String)
            End If
            If (Capacity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Capacity")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Capacity,String)
            End If
            If (PEmployer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PEmployer")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(PEmployer,String)
            End If
            If (EDay1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EDay1")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(EDay1,String)
            End If
            If (EMonth1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMonth1")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(EMonth1,String)
            End If
            If (EYear1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EYear1")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(EYear1,String)
            End If
            If (EDay2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EDay2")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(EDay2,String)
            End If
            If (EMonth2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMonth2")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(EMonth2,String)
            End If
            If (EYear2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EYear2")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(EYear2,String)
            End If
            If (kNature1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kNature1")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(kNature1,String)
            End If
            If (kNature2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kNature2")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(kNature2,String)
            End If
            If (kNature3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kNature3")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(kNature3,String)
            End If
            If (aPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("aPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(aPeriod,String)
            End If
            If (bPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("bPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(bPeriod,String)
            End If
            If (cPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(cPeriod,String)
            End If
            If (dPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(dPeriod,String)
            End If
            If (ePeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ePeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(ePeriod,String)
            End If
            If (fPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(fPeriod,String)
            End If
            If (gPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("gPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(gPeriod,String)
            End If
            If (hPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("hPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(hPeriod,String)
            End If
            If (iPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(iPeriod,String)
            End If
            If (jPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("jPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(jPeriod,String)
            End If
            If (kPeriod1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kPeriod1")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(kPeriod1,String)
            End If
            If (kPeriod2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kPeriod2")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(kPeriod2,String)
            End If
            If (kPeriod3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kPeriod3")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(kPeriod3,String)
            End If
            If (lPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("lPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(lPeriod,String)
            End If
            If (aIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("aIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(aIncome,String)
            End If
            If (bIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("bIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(bIncome,String)
            End If
            If (cIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(cIncome,String)
            End If
            If (dIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(dIncome,String)
            End If
            If (eIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("eIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(eIncome,String)
            End If
            If (fIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(fIncome,String)
            End If
            If (gIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("gIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(gIncome,String)
            End If
            If (hIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("hIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(hIncome,String)
            End If
            If (iIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(iIncome,String)
            End If
            If (jIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("jIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(jIncome,String)
            End If
            If (kIncome1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kIncome1")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(kIncome1,String)
            End If
            If (kIncome2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kIncome2")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(kIncome2,String)
            End If
            If (kIncome3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kIncome3")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(kIncome3,String)
            End If
            If (lIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("lIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(lIncome,String)
            End If
            If (QFlag Is Nothing) Then
                Throw New Global.System.ArgumentNullException("QFlag")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(QFlag,String)
            End If
            If (Q1Address1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q1Address1")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Q1Address1,String)
            End If
            If (Q1Address2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q1Address2")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Q1Address2,String)
            End If
            If (Q1Nature Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q1Nature")
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Q1Nature,String)
            End If
            If (Q1Period Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q1Period")
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Q1Period,String)
            End If
            If (Q1Rent1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q1Rent1")
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Q1Rent1,String)
            End If
            If (Q1Rent2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q1Rent2")
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Q1Rent2,String)
            End If
            If (Q1Rent3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q1Rent3")
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Q1Rent3,String)
            End If
            If (Q1Rent4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q1Rent4")
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Q1Rent4,String)
            End If
            If (Q2Address1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q2Address1")
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Q2Address1,String)
            End If
            If (Q2Address2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q2Address2")
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Q2Address2,String)
            End If
            If (Q2Nature Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q2Nature")
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Q2Nature,String)
            End If
            If (Q2Period Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q2Period")
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Q2Period,String)
            End If
            If (Q2Rent1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q2Rent1")
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Q2Rent1,String)
            End If
            If (Q2Rent2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q2Rent2")
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Q2Rent2,String)
            End If
            If (Q2Rent3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q2Rent3")
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Q2Rent3,String)
            End If
            If (Q2Rent4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Q2Rent4")
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Q2Rent4,String)
            End If
            If (OSeaFlag Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OSeaFlag")
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(OSeaFlag,String)
            End If
            If (OSeaAmount Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OSeaAmount")
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(OSeaAmount,String)
            End If
            If (OSeaName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OSeaName")
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(OSeaName,String)
            End If
            If (OSeaAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OSeaAddress")
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(OSeaAddress,String)
            End If
            If (FileNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FileNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(FileNo,String)
            End If
            If (Remark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Remark")
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Remark,String)
            End If
            If (Original_EMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EMID")
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_EMID,String)
            End If
            If (Original_EStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EStatus")
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_EStatus,String)
            End If
            If (Original_SheetNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SheetNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_SheetNo,String)
            End If
            If (Original_Surname Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Surname")
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Surname,String)
            End If
            If (Original_FirstName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FirstName")
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_FirstName,String)
            End If
            If (Original_ChineseName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ChineseName")
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_ChineseName,String)
            End If
            If (Original_HKID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HKID")
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_HKID,String)
            End If
            If (Original_ChkDigit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ChkDigit")
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_ChkDigit,String)
            End If
            If (Original_Sex Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Sex")
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_Sex,String)
            End If
            If (Original_MStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MStatus")
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_MStatus,String)
            End If
            If (Original_Passport Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Passport")
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_Passport,String)
            End If
            If (Original_SpouseName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SpouseName")
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_SpouseName,String)
            End If
            If (Original_SpouseHKID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SpouseHKID")
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_SpouseHKID,String)
            End If
            If (Original_SpouseChkDigit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SpouseChkDigit")
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_SpouseChkDigit,String)
            End If
            If (Original_SpousePassport Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SpousePassport")
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_SpousePassport,String)
            End If
            If (Original_RAreaCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RAreaCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_RAreaCode,String)
            End If
            If (Original_RAddress1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RAddress1")
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_RAddress1,String)
            End If
            If (Original_RAddress2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RAddress2")
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_RAddress2,String)
            End If
            If (Original_CAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CAddress")
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_CAddress,String)
            End If
            If (Original_Capacity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Capacity")
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_Capacity,String)
            End If
            If (Original_PEmployer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PEmployer")
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_PEmployer,String)
            End If
            If (Original_EDay1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EDay1")
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_EDay1,String)
            End If
            If (Original_EMonth1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EMonth1")
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_EMonth1,String)
            End If
            If (Original_EYear1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EYear1")
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_EYear1,String)
            End If
            If (Original_EDay2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EDay2")
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_EDay2,String)
            End If
            If (Original_EMonth2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EMonth2")
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_EMonth2,String)
            End If
            If (Original_EYear2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EYear2")
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_EYear2,String)
            End If
            If (Original_kNature1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_kNature1")
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_kNature1,String)
            End If
            If (Original_kNature2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_kNature2")
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_kNature2,String)
            End If
            If (Original_kNature3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_kNature3")
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_kNature3,String)
            End If
            If (Original_aPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_aPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_aPeriod,String)
            End If
            If (Original_bPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_bPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_bPeriod,String)
            End If
            If (Original_cPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_cPeriod,String)
            End If
            If (Original_dPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_dPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_dPeriod,String)
            End If
            If (Original_ePeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ePeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_ePeriod,String)
            End If
            If (Original_fPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_fPeriod,String)
            End If
            If (Original_gPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_gPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_gPeriod,String)
            End If
            If (Original_hPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_hPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_hPeriod,String)
            End If
            If (Original_iPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_iPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_iPeriod,String)
            End If
            If (Original_jPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_jPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_jPeriod,String)
            End If
            If (Original_kPeriod1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_kPeriod1")
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_kPeriod1,String)
            End If
            If (Original_kPeriod2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_kPeriod2")
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_kPeriod2,String)
            End If
            If (Original_kPeriod3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_kPeriod3")
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_kPeriod3,String)
            End If
            If (Original_lPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_lPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_lPeriod,String)
            End If
            If (Original_aIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_aIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_aIncome,String)
            End If
            If (Original_bIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_bIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_bIncome,String)
            End If
            If (Original_cIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_cIncome,String)
            End If
            If (Original_dIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_dIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_dIncome,String)
            End If
            If (Original_eIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_eIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_eIncome,String)
            End If
            If (Original_fIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_fIncome,String)
            End If
            If (Original_gIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_gIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_gIncome,String)
            End If
            If (Original_hIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_hIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_hIncome,String)
            End If
            If (Original_iIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_iIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_iIncome,String)
            End If
            If (Original_jIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_jIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_jIncome,String)
            End If
            If (Original_kIncome1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_kIncome1")
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_kIncome1,String)
            End If
            If (Original_kIncome2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_kIncome2")
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_kIncome2,String)
            End If
            If (Original_kIncome3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_kIncome3")
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_kIncome3,String)
            End If
            If (Original_lIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_lIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_lIncome,String)
            End If
            If (Original_QFlag Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_QFlag")
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_QFlag,String)
            End If
            If (Original_Q1Address1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Q1Address1")
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_Q1Address1,String)
            End If
            If (Original_Q1Address2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Q1Address2")
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_Q1Address2,String)
            End If
            If (Original_Q1Nature Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Q1Nature")
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_Q1Nature,String)
            End If
            If (Original_Q1Period Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Q1Period")
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_Q1Period,String)
            End If
            If (Original_Q1Rent1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Q1Rent1")
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_Q1Rent1,String)
            End If
            If (Original_Q1Rent2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Q1Rent2")
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_Q1Rent2,String)
            End If
            If (Original_Q1Rent3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Q1Rent3")
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_Q1Rent3,String)
            End If
            If (Original_Q1Rent4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Q1Rent4")
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_Q1Rent4,String)
            End If
            If (Original_Q2Address1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Q2Address1")
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_Q2Address1,String)
            End If
            If (Original_Q2Address2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Q2Address2")
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_Q2Address2,String)
            End If
            If (Original_Q2Nature Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Q2Nature")
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_Q2Nature,String)
            End If
            If (Original_Q2Period Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Q2Period")
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_Q2Period,String)
            End If
            If (Original_Q2Rent1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Q2Rent1")
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_Q2Rent1,String)
            End If
            If (Original_Q2Rent2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Q2Rent2")
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_Q2Rent2,String)
            End If
            If (Original_Q2Rent3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Q2Rent3")
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_Q2Rent3,String)
            End If
            If (Original_Q2Rent4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Q2Rent4")
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_Q2Rent4,String)
            End If
            If (Original_OSeaFlag Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OSeaFlag")
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_OSeaFlag,String)
            End If
            If (Original_OSeaAmount Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OSeaAmount")
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_OSeaAmount,String)
            End If
            If (Original_OSeaName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OSeaName")
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_OSeaName,String)
            End If
            If (Original_OSeaAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OSeaAddress")
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_OSeaAddress,String)
            End If
            If (Original_FileNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FileNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_FileNo,String)
            End If
            If (Original_Remark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Remark")
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(CType(0,Object),Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_Remark,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
