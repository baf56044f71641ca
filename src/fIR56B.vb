Imports System.Data.OleDb
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fIR56B
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Chinese prompt texts for required fields and for the date checks. Each is a Const, so it is
    ''' fixed at compile time and shared by every instance of the form.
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
    ''' The limiting dates are written into the text of this message and the next one, so they do
    ''' not follow any change to the range that is actually checked; both strings have to be edited
    ''' along with it.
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
    ''' <summary>
    ''' The ampersand marks the following letter as the keyboard access key, so Alt+C and Alt+Q
    ''' reach the button; moving or dropping it changes the shortcut.
    ''' </summary>
    Private Const BtnCancelT As String = "取消(&C)"
    Private Const BtnQuitT As String = "離開(&Q)"
    ''' <summary>
    ''' The text tells the user to press Yes to leave and change the records, so whatever dialog
    ''' shows it needs a Yes button for the wording to make sense.
    ''' </summary>
    Private Const OldRecMsg As String = "程式發現有原本的記錄沒有更新，這些記錄將不會儲存在磁碟內。你必須在儲存資料到磁碟前，更新或刪除這些記錄。請按「是」鍵離開及更改記錄！"
    ''' <summary>
    ''' ERNNAME, ERNNO and RTNYR are literal tokens inside the text; the constant itself carries no
    ''' employer name, file number or tax year. Lines break with vbLf alone and the three items are
    ''' indented with vbTab. Both are constants, so the joined string is still a compile-time
    ''' constant.
    ''' </summary>
    Private Const PopUpMsg As String = "請在磁碟加上標籤或在唯讀光碟/唯讀數碼多功能光碟上註明以下資料：- " & vbLf & vbTab & "僱主名稱： ERNNAME" & vbLf & vbTab & "檔案號碼： ERNNO" & vbLf & vbTab & "課稅年度： RTNYR" & vbLf & "請將磁碟/光碟放入封套內，並將該封套與已簽署的BIR56A及核對表穩妥地釘在一起方才提交。"

    ''' <summary>
    ''' One As clause covers all three names, so EmptyRec, EditMode and CreateMode are all Boolean
    ''' and start as False.
    ''' </summary>
    Private EmptyRec, EditMode, CreateMode As Boolean
    ''' <summary>
    ''' CalIncome starts as False until code sets it.
    ''' </summary>
    Private CalIncome As Boolean
    Private IntCrtlErr As Boolean
    ''' <summary>
    ''' String fields start as Nothing rather than an empty string. A Visual Basic = comparison with
    ''' "" still counts Nothing as equal, but calling a method on the field before it is assigned
    ''' throws.
    ''' </summary>
    Private ChineseName As String
    Private FieldText As String
    Private CurStatus As String
    ''' <summary>
    ''' In a Visual Basic declaration list each name takes the type of the next As clause, so
    ''' Page1Ctrl is a TextBox() array like Page2Ctrl, not an Object. Every one of these arrays
    ''' stays Nothing until code fills it, so indexing or looping over one before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Private Page1Ctrl, Page2Ctrl As TextBox(), Page3Ctrl As TextBox(), Page4Ctrl As TextBox()
    Private PeriodCtrl As TextBox(), IncomeCtrl As TextBox()
    Private RentCtrl As TextBox(), HKIDCtrl As TextBox(), IntCtrl As TextBox()
    ''' <summary>
    ''' PageChecking and InvalidIncome start as False, like the other Boolean fields.
    ''' </summary>
    Private PageChecking As Boolean
    Private InvalidIncome As Boolean
    ''' <summary>
    ''' PreTab, RecordCourt and EditRec are Integers and start at 0 until assigned.
    ''' </summary>
    Private PreTab As Integer
    Private RecordCourt As Integer
    ''' <summary>
    ''' EmpeRow stays Nothing until a row view is assigned to it, so its members must not be read
    ''' before then.
    ''' </summary>
    Private EmpeRow As DataRowView
    Private EditRec As Integer
End Class
