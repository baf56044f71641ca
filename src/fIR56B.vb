Imports System.Data.OleDb
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fIR56B
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Chinese prompt texts for required fields and for the date checks.
    ''' </summary>
    Private Const SheetNoMsg As String = "請輸入表格張數。"
    Private Const SurnameMsg As String = "請輸入姓氏。"
    Private Const FirstNameMsg As String = "請輸入名字。"
    Private Const SexMsg As String = "請輸入性別。"
    Private Const AddressMsg As String = "請輸入住宅地址。"
    Private Const AreaCodeMsg As String = "請輸入地區號碼。"
    Private Const CapacityMsg As String = "請輸入職位。"
    Private Const PeriodMsg As String = "請輸入受僱期間。"
    Private Const DateMsg As String = "日期不正確。請重新輸入。"
    ''' <summary>
    ''' 0110 and 0111 stand for the years before and of the return; CheckPage2 puts them in.
    ''' </summary>
    Private Const StartDateMsg As String = "開始日期不可早於0110年4月1日。"
    Private Const EndDateMsg As String = "完結日期不應遲於0111年3月31日。"
    Private Const SEDateMsg As String = "開始日期必須早於完結日期。"
    Private Const RIndicatorMsg As String = "請輸入提供居所的指示。"
    Private Const RAddressMsg As String = "請輸入提供居所的地址。"
    Private Const RNatureMsg As String = "請輸入提供居所的性質。"
    Private Const RPeriodMsg As String = "請輸入提供居所的期間。"
    Private Const OIndicatorMsg As String = "請輸入海外公司指示。"
    Private Const ONameMsg As String = "請輸入海外公司的名稱。"
    Private Const BtnCancelT As String = "取消(&C)"
    Private Const BtnQuitT As String = "離開(&Q)"
    Private Const OldRecMsg As String = "程式發現有原本的記錄沒有更新，這些記錄將不會儲存在磁碟內。你必須在儲存資料到磁碟前，更新或刪除這些記錄。請按「是」鍵離開及更改記錄！"
    ''' <summary>
    ''' ERNNAME, ERNNO and RTNYR stand for the employer's name, file number and tax year.
    ''' </summary>
    Private Const PopUpMsg As String = "請在磁碟加上標籤或在唯讀光碟/唯讀數碼多功能光碟上註明以下資料：- " & vbLf & vbTab & "僱主名稱： ERNNAME" & vbLf & vbTab & "檔案號碼： ERNNO" & vbLf & vbTab & "課稅年度： RTNYR" & vbLf & "請將磁碟/光碟放入封套內，並將該封套與已簽署的BIR56A及核對表穩妥地釘在一起方才提交。"

    Private EmptyRec, EditMode, CreateMode As Boolean
    Private CalIncome As Boolean
    Private IntCrtlErr As Boolean
    Private ChineseName As String
    Private FieldText As String
    Private CurStatus As String
    ''' <summary>
    ''' The text boxes of each page and of each kind; Load fills them.
    ''' </summary>
    Private Page1Ctrl, Page2Ctrl As TextBox(), Page3Ctrl As TextBox(), Page4Ctrl As TextBox()
    Private PeriodCtrl As TextBox(), IncomeCtrl As TextBox()
    Private RentCtrl As TextBox(), HKIDCtrl As TextBox(), IntCtrl As TextBox()
    Private PageChecking As Boolean
    Private InvalidIncome As Boolean
    Private PreTab As Integer
    Private RecordCount As Integer
    Private EmpeRow As DataRowView
    Private EditRec As Integer
End Class
