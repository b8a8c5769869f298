' Declares the controls that the Windows Forms designer lays out for the partial NormalForm class,
' which is built on ProcItemForm.ProcItemForm. They include a TabControl with several tab pages, a
' TabSwitchButtons strip, many check boxes, soft keyboards with labels, limit boxes, value-setting
' controls, image buttons and a context menu. Private constants alongside them fix a help page
' file name and a set of numeric sub-number codes. They also fix a 41-character lookup string with
' the digit, letter and symbol index ranges inside it. Two integer fields, registerLine and
' registerNo, hold per-instance state for the class's other members.
Imports FZ_CustomControl
Imports FZ_CustomControl.FZ_CustomCtrlCommon

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared WithEvents, so Handles clauses elsewhere in the class bind to
    ''' whatever object the field currently holds, and assigning a new object moves those handlers
    ''' to it automatically.
    ''' </summary>
    Friend WithEvents tsbNormal As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents tabMenu1 As System.Windows.Forms.TabPage
    Friend WithEvents tabMenu0 As System.Windows.Forms.TabPage
    Friend WithEvents figMain As FZ_CustomControl.FigureSetControl
    Friend WithEvents chkDeleteFrame As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkItaricRobust As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkRotationRobust As FZ_CustomControl.CheckBoxEx
    Friend WithEvents grpFormat As FZ_CustomControl.GroupPanel
    Friend WithEvents lblFormat0 As FZ_CustomControl.LabelEx
    Friend WithEvents skbFormat0 As FZ_CustomControl.SoftKeyboard
    Friend WithEvents lblFormat2 As FZ_CustomControl.LabelEx
    Friend WithEvents skbFormat2 As FZ_CustomControl.SoftKeyboard
    Friend WithEvents lblFormat1 As FZ_CustomControl.LabelEx
    Friend WithEvents skbFormat1 As FZ_CustomControl.SoftKeyboard
    Friend WithEvents grpOption As FZ_CustomControl.GroupPanel
    Friend WithEvents tabMenu3 As System.Windows.Forms.TabPage
    Friend WithEvents grpDicSetting As FZ_CustomControl.GroupPanel
    Friend WithEvents lblDicUnit As FZ_CustomControl.LabelEx
    ''' <summary>
    ''' The chkEnableDB boxes carry suffixes 0 to 35 here, with 40 declared further down, so every
    ''' suffix falls inside the 0 to 40 index span of CHARACTERLIST.
    ''' </summary>
    Friend WithEvents chkEnableDB0 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB35 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB34 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB33 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB32 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB31 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB30 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB29 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB28 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB27 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB26 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB25 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB24 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB23 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB22 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB21 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB20 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB19 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB18 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB17 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB16 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB15 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB14 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB13 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB12 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB11 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB10 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB9 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB8 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB7 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB6 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB5 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB4 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB3 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB2 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkEnableDB1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents tabMenu4 As System.Windows.Forms.TabPage
    Friend WithEvents btnAllAlpOFF As FZ_CustomControl.ImageButton
    Friend WithEvents btnAllAlpON As FZ_CustomControl.ImageButton
    Friend WithEvents btnAllNumOFF As FZ_CustomControl.ImageButton
    Friend WithEvents btnAllNumON As FZ_CustomControl.ImageButton
    Friend WithEvents grpDicRegist As FZ_CustomControl.GroupPanel
    Friend WithEvents btnRegister As FZ_CustomControl.ImageButton
    Friend WithEvents btnMeasDicRegist As FZ_CustomControl.ImageButton
    Friend WithEvents tabMenu5 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' menuIndex uses the classic ContextMenu and MenuItem API rather than ContextMenuStrip, so its
    ''' entries are MenuItem objects whose Click events reach the class through WithEvents.
    ''' </summary>
    Friend WithEvents menuIndex As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItemRegister As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDoNotRegister As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDoRegister As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCode As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCode0 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCode1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCode2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCode3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCode4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCode5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCode6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCode7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCode8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCode9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCodeA As System.Windows.Forms.MenuItem
    Friend WithEvents grpUnitSetting As FZ_CustomControl.GroupPanel
    Friend WithEvents lblUnit As FZ_CustomControl.LabelEx
    Friend WithEvents LimCompare1 As FZ_CustomControl.LimitBox
    Friend WithEvents chkCompare1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents cmbUnitSet As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblCompared4 As FZ_CustomControl.LabelEx
    Friend WithEvents lblCompared3 As FZ_CustomControl.LabelEx
    Friend WithEvents lblCompared2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblCompared1 As FZ_CustomControl.LabelEx
    Friend WithEvents LimCompare4 As FZ_CustomControl.LimitBox
    Friend WithEvents chkCompare4 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents LimCompare3 As FZ_CustomControl.LimitBox
    Friend WithEvents chkCompare3 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents LimCompare2 As FZ_CustomControl.LimitBox
    Friend WithEvents chkCompare2 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents lbl3Val As FZ_CustomControl.LabelEx
    Friend WithEvents lbl2Val As FZ_CustomControl.LabelEx
    Friend WithEvents lbl1Val As FZ_CustomControl.LabelEx
    Friend WithEvents lbl0Val As FZ_CustomControl.LabelEx
    Friend WithEvents lblMinHeight As FZ_CustomControl.LabelEx
    Friend WithEvents lblMaxHeight As FZ_CustomControl.LabelEx
    Friend WithEvents lblMaxWidth As FZ_CustomControl.LabelEx
    Friend WithEvents valMinHeight As FZ_CustomControl.ValueSetControl
    Friend WithEvents valMaxHeight As FZ_CustomControl.ValueSetControl
    Friend WithEvents valMaxWidth As FZ_CustomControl.ValueSetControl
    Friend WithEvents chkEnableDB40 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents MenuItemCodePL As System.Windows.Forms.MenuItem
    Friend WithEvents pnlConvertADintoJpnEra As FZ_CustomControl.GroupPanel
    Friend WithEvents lblFirstYearJpnEra As FZ_CustomControl.LabelEx
    Friend WithEvents vsFirstYearJpnEra As FZ_CustomControl.ValueSetControl
    Friend WithEvents imgMainToolStrip As FZ_CustomControl.SetupImageWindowToolStrip
    Friend WithEvents cmbVerifyFormatMode As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblVerifyFormatMode As FZ_CustomControl.LabelEx

    Private Const HELPFILE As String = "msr_characterrecognition.html"

    '===================================================================
    Private Const SUBNO_COMMON As Integer = 10000

    '===================================================================
    Private Const SUBNO_COMMON_SMALL_REGION As Integer = 1
    '===================================================================
    Private Const SUBNO_COMMON_SMALL_REGIONCOLOR As Integer = 32
    ''' <summary>
    ''' Every SUBNO_COMMON_SMALL value (1, 32, 256, 512, 1024, 2048, 4096) is a distinct power of
    ''' two, so any mix of them joined with Or gives a unique number. For example, 32 Or 2048 =
    ''' 2080, and 2080 And 4096 = 0 shows that 4096 is not set.
    ''' </summary>
    Private Const SUBNO_COMMON_SMALL_REGIONCOLOR_JUDGE As Integer = 2048
    Private Const SUBNO_COMMON_SMALL_REGIONCOLOR_DICT As Integer = 4096
    '===================================================================
    Private Const SUBNO_COMMON_SMALL_CUTIMAGE As Integer = 256
    '===================================================================
    Private Const SUBNO_COMMON_SMALL_GREENTBOX As Integer = 512
    '===================================================================
    Private Const SUBNO_COMMON_SMALL_SCORE As Integer = 1024
    '===================================================================
    Private Const SUBNO_ORIGINAL_MODELPAGENO1 As Integer = 100000
    ''' <summary>
    ''' The SUBNO_ORIGINAL_MODELPAGENO values follow 90000 + suffix × 10000, giving 100000 for
    ''' suffix 1 and 140000 for suffix 5. Each is a whole multiple of SUBNO_COMMON, and the gap
    ''' between them is larger than the sum of all the small values (7969), so adding small values
    ''' to one never reaches the next.
    ''' </summary>
    Private Const SUBNO_ORIGINAL_MODELPAGENO2 As Integer = 110000
    Private Const SUBNO_ORIGINAL_MODELPAGENO3 As Integer = 120000
    Private Const SUBNO_ORIGINAL_MODELPAGENO4 As Integer = 130000
    Private Const SUBNO_ORIGINAL_MODELPAGENO5 As Integer = 140000

    ''' <summary>
    ''' MAX_CHARACTER equals the length of CHARACTERLIST, 41, so valid character indices run from 0
    ''' to 40. A loop bound written as 0 To MAX_CHARACTER - 1 visits each one exactly once.
    ''' </summary>
    Private Const MAX_CHARACTER As Integer = 41     '文字数

    ''' <summary>
    ''' The start and end constants are inclusive. 0–9 holds 10 digits, 10–35 holds 26 letters and
    ''' 36–40 holds 5 symbols, and 10 + 26 + 5 = 41. Each range starts one past the previous end, so
    ''' the ranges leave no gaps and do not overlap.
    ''' </summary>
    Private Const COUNT_NUM As Integer = 0           '数字
    Private Const COUNT_NUM_END As Integer = 9       '数字の終端
    Private Const COUNT_ALP As Integer = 10          '英字
    Private Const COUNT_ALP_END As Integer = 35      '英字の終端
    Private Const COUNT_SYM As Integer = 36          '記号
    Private Const COUNT_SYM_END As Integer = 40      '記号の終端

    ''' <summary>
    ''' The position of a character in this string is its index in the ranges above. For example,
    ''' CHARACTERLIST.Chars(12) is "C", Chars(36) is "/" and Chars(40) is "+". Inserting or removing
    ''' a character shifts every later index, so MAX_CHARACTER and the COUNT_ constants must change
    ''' with the string.
    ''' </summary>
    Private Const CHARACTERLIST As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ/:()+"
    ''' <summary>
    ''' registerLine and registerNo are plain Integer fields, so they start at 0 when the form is
    ''' constructed and keep their values until code in the class assigns them.
    ''' </summary>
    Private registerLine As Integer
    Private registerNo As Integer
    'システム設定更新フラグ（空文字に変更が加えられた（0:なし 1:あり））

End Class
