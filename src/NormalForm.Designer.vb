Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナでの変更を使用して変更できます。  
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tabMenu0 = New System.Windows.Forms.TabPage
        Me.imgMainToolStrip = New FZ_CustomControl.SetupImageWindowToolStrip
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.figMain = New FZ_CustomControl.FigureSetControl
        Me.tabMenu1 = New System.Windows.Forms.TabPage
        Me.grpDetailParameter = New FZ_CustomControl.GroupPanel
        Me.valMinHeight = New FZ_CustomControl.ValueSetControl
        Me.valMaxHeight = New FZ_CustomControl.ValueSetControl
        Me.valMaxWidth = New FZ_CustomControl.ValueSetControl
        Me.lblMinHeight = New FZ_CustomControl.LabelEx
        Me.lblMaxHeight = New FZ_CustomControl.LabelEx
        Me.lblMaxWidth = New FZ_CustomControl.LabelEx
        Me.lblHyphen = New FZ_CustomControl.LabelEx
        Me.chkMaxWidthSet = New FZ_CustomControl.CheckBoxEx
        Me.limHyphen = New FZ_CustomControl.LimitBox
        Me.sldDotPitchY = New FZ_CustomControl.SliderSet
        Me.sldTreshold = New FZ_CustomControl.SliderSet
        Me.btnDetailParamsBack = New FZ_CustomControl.ImageButton
        Me.lblFontType = New FZ_CustomControl.LabelEx
        Me.lblLongCharaThreshold = New FZ_CustomControl.LabelEx
        Me.rdoFontDot = New FZ_CustomControl.RadioButtonEx
        Me.sldDotPitchX = New FZ_CustomControl.SliderSet
        Me.rdoFontNormal = New FZ_CustomControl.RadioButtonEx
        Me.valLongCharaThreshold = New FZ_CustomControl.ValueSetControl
        Me.grpMeasParameter = New FZ_CustomControl.GroupPanel
        Me.GroupPanel2 = New FZ_CustomControl.GroupPanel
        Me.rdoWhite = New FZ_CustomControl.RadioButtonEx
        Me.rdoBlack = New FZ_CustomControl.RadioButtonEx
        Me.lblCharacterColor = New FZ_CustomControl.LabelEx
        Me.btnTeach = New FZ_CustomControl.ImageButton
        Me.btnDetailSetParams = New FZ_CustomControl.ImageButton
        Me.chkRotationRobust = New FZ_CustomControl.CheckBoxEx
        Me.rdoHighSpeed = New FZ_CustomControl.RadioButtonEx
        Me.rdoNormal = New FZ_CustomControl.RadioButtonEx
        Me.lblReadMode = New FZ_CustomControl.LabelEx
        Me.chkDeleteFrame = New FZ_CustomControl.CheckBoxEx
        Me.chkItaricRobust = New FZ_CustomControl.CheckBoxEx
        Me.grpOption = New FZ_CustomControl.GroupPanel
        Me.chkDispBinImage = New FZ_CustomControl.CheckBoxEx
        Me.grpFormat = New FZ_CustomControl.GroupPanel
        Me.lblFormat3 = New FZ_CustomControl.LabelEx
        Me.skbFormat3 = New FZ_CustomControl.SoftKeyboard
        Me.lblFormat2 = New FZ_CustomControl.LabelEx
        Me.skbFormat2 = New FZ_CustomControl.SoftKeyboard
        Me.lblFormat1 = New FZ_CustomControl.LabelEx
        Me.skbFormat1 = New FZ_CustomControl.SoftKeyboard
        Me.lblFormat0 = New FZ_CustomControl.LabelEx
        Me.skbFormat0 = New FZ_CustomControl.SoftKeyboard
        Me.tabMenu2 = New System.Windows.Forms.TabPage
        Me.grpRespectiveSetting = New FZ_CustomControl.GroupPanel
        Me.listParam = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.btnDetailJudgeBack = New FZ_CustomControl.ImageButton
        Me.valRespectiveDiff = New FZ_CustomControl.ValueSetControl
        Me.valRespectiveScore = New FZ_CustomControl.ValueSetControl
        Me.lblRespectiveDiff = New FZ_CustomControl.LabelEx
        Me.lblRespectiveScore = New FZ_CustomControl.LabelEx
        Me.lblCharacter = New FZ_CustomControl.LabelEx
        Me.chkAllSet = New FZ_CustomControl.CheckBoxEx
        Me.lblMeassurement1 = New FZ_CustomControl.LabelEx
        Me.btnMeasJudge = New FZ_CustomControl.ImageButton
        Me.grpCheckMode = New FZ_CustomControl.GroupPanel
        Me.lblCheckMode = New FZ_CustomControl.LabelEx
        Me.rdoStringAndCount = New FZ_CustomControl.RadioButtonEx
        Me.rdoStringOnly = New FZ_CustomControl.RadioButtonEx
        Me.rdoCompare = New FZ_CustomControl.RadioButtonEx
        Me.grpJudgeSetting = New FZ_CustomControl.GroupPanel
        Me.btnDetailSetJudge = New FZ_CustomControl.ImageButton
        Me.chkRespectiveSetting = New FZ_CustomControl.CheckBoxEx
        Me.lblDiff = New FZ_CustomControl.LabelEx
        Me.lblScore = New FZ_CustomControl.LabelEx
        Me.valJudgeDiff = New FZ_CustomControl.ValueSetControl
        Me.valJudgeScore = New FZ_CustomControl.ValueSetControl
        Me.grpCharaCount = New FZ_CustomControl.GroupPanel
        Me.lblCharaCount3Val = New FZ_CustomControl.LabelEx
        Me.lblCharaCount2Val = New FZ_CustomControl.LabelEx
        Me.lblCharaCount1Val = New FZ_CustomControl.LabelEx
        Me.lblCharaCount0Val = New FZ_CustomControl.LabelEx
        Me.lblCharaCount0 = New FZ_CustomControl.LabelEx
        Me.limCharaCount0 = New FZ_CustomControl.LimitBox
        Me.limCharaCount1 = New FZ_CustomControl.LimitBox
        Me.lblCharaCount1 = New FZ_CustomControl.LabelEx
        Me.limCharaCount2 = New FZ_CustomControl.LimitBox
        Me.lblCharaCount2 = New FZ_CustomControl.LabelEx
        Me.limCharaCount3 = New FZ_CustomControl.LimitBox
        Me.lblCharaCount3 = New FZ_CustomControl.LabelEx
        Me.grpCompareSetting = New FZ_CustomControl.GroupPanel
        Me.cmbVerifyFormatMode = New FZ_CustomControl.ComboBoxEx
        Me.lblVerifyFormatMode = New FZ_CustomControl.LabelEx
        Me.grpUnitSetting = New FZ_CustomControl.GroupPanel
        Me.lbl3Val = New FZ_CustomControl.LabelEx
        Me.lbl2Val = New FZ_CustomControl.LabelEx
        Me.lbl1Val = New FZ_CustomControl.LabelEx
        Me.lbl0Val = New FZ_CustomControl.LabelEx
        Me.lblCompared4 = New FZ_CustomControl.LabelEx
        Me.lblCompared3 = New FZ_CustomControl.LabelEx
        Me.lblCompared2 = New FZ_CustomControl.LabelEx
        Me.lblCompared1 = New FZ_CustomControl.LabelEx
        Me.LimCompare4 = New FZ_CustomControl.LimitBox
        Me.chkCompare4 = New FZ_CustomControl.CheckBoxEx
        Me.LimCompare3 = New FZ_CustomControl.LimitBox
        Me.chkCompare3 = New FZ_CustomControl.CheckBoxEx
        Me.LimCompare2 = New FZ_CustomControl.LimitBox
        Me.chkCompare2 = New FZ_CustomControl.CheckBoxEx
        Me.LimCompare1 = New FZ_CustomControl.LimitBox
        Me.chkCompare1 = New FZ_CustomControl.CheckBoxEx
        Me.cmbUnitSet = New FZ_CustomControl.ComboBoxEx
        Me.lblUnit = New FZ_CustomControl.LabelEx
        Me.grpPathSetting = New FZ_CustomControl.GroupPanel
        Me.rdoUnitSet = New FZ_CustomControl.RadioButtonEx
        Me.rdoStringSet = New FZ_CustomControl.RadioButtonEx
        Me.grpCompare = New FZ_CustomControl.GroupPanel
        Me.btnExpress0 = New FZ_CustomControl.ImageButton
        Me.btnExpress3 = New FZ_CustomControl.ImageButton
        Me.lblCompare3 = New FZ_CustomControl.LabelEx
        Me.lblCompare3Val = New FZ_CustomControl.LabelEx
        Me.lblCompare2Val = New FZ_CustomControl.LabelEx
        Me.lblCompare1Val = New FZ_CustomControl.LabelEx
        Me.lblCompare0Val = New FZ_CustomControl.LabelEx
        Me.txtCompareString3 = New FZ_CustomControl.TextBoxEx
        Me.lblCompare0 = New FZ_CustomControl.LabelEx
        Me.btnExpress2 = New FZ_CustomControl.ImageButton
        Me.lblCompare1 = New FZ_CustomControl.LabelEx
        Me.txtCompareString2 = New FZ_CustomControl.TextBoxEx
        Me.lblCompare2 = New FZ_CustomControl.LabelEx
        Me.btnExpress1 = New FZ_CustomControl.ImageButton
        Me.txtCompareString0 = New FZ_CustomControl.TextBoxEx
        Me.txtCompareString1 = New FZ_CustomControl.TextBoxEx
        Me.tabMenu3 = New System.Windows.Forms.TabPage
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel
        Me.grpPage = New FZ_CustomControl.GroupPanel
        Me.numPageNo = New FZ_CustomControl.NumericBox
        Me.lblMaxPageCount = New FZ_CustomControl.LabelEx
        Me.lblPage = New FZ_CustomControl.LabelEx
        Me.btnRR = New FZ_CustomControl.ImageButton
        Me.btnR = New FZ_CustomControl.ImageButton
        Me.btnL = New FZ_CustomControl.ImageButton
        Me.btnLL = New FZ_CustomControl.ImageButton
        Me.chkDispDictRef = New FZ_CustomControl.CheckBoxEx
        Me.lblMeassurement2 = New FZ_CustomControl.LabelEx
        Me.btnMeasDicSet = New FZ_CustomControl.ImageButton
        Me.grpDicSetting = New FZ_CustomControl.GroupPanel
        Me.chkEnableDB40 = New FZ_CustomControl.CheckBoxEx
        Me.cmbDicUnitNo = New FZ_CustomControl.ComboBoxEx
        Me.cmbDicScene = New FZ_CustomControl.ComboBoxEx
        Me.btnAllSymOFF = New FZ_CustomControl.ImageButton
        Me.btnAllSymON = New FZ_CustomControl.ImageButton
        Me.chkEnableDB39 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB38 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB37 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB36 = New FZ_CustomControl.CheckBoxEx
        Me.lblScene = New FZ_CustomControl.LabelEx
        Me.btnAllNumOFF = New FZ_CustomControl.ImageButton
        Me.btnAllNumON = New FZ_CustomControl.ImageButton
        Me.btnAllAlpOFF = New FZ_CustomControl.ImageButton
        Me.btnAllAlpON = New FZ_CustomControl.ImageButton
        Me.chkEnableDB35 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB34 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB33 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB32 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB31 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB30 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB29 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB28 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB27 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB26 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB25 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB24 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB23 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB22 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB21 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB20 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB19 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB18 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB17 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB16 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB15 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB14 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB13 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB12 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB11 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB10 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB9 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB8 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB7 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB6 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB5 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB4 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB3 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB2 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB1 = New FZ_CustomControl.CheckBoxEx
        Me.chkEnableDB0 = New FZ_CustomControl.CheckBoxEx
        Me.lblDicUnit = New FZ_CustomControl.LabelEx
        Me.tabMenu4 = New System.Windows.Forms.TabPage
        Me.lblMessage2 = New FZ_CustomControl.LabelEx
        Me.lblMessage = New FZ_CustomControl.LabelEx
        Me.grpDicRegist = New FZ_CustomControl.GroupPanel
        Me.chbIsRegistAll = New FZ_CustomControl.CheckBoxEx
        Me.btnRegister = New FZ_CustomControl.ImageButton
        Me.btnMeasDicRegist = New FZ_CustomControl.ImageButton
        Me.tabMenu5 = New System.Windows.Forms.TabPage
        Me.btnUpdate = New FZ_CustomControl.ImageButton
        Me.pnlTerm = New FZ_CustomControl.GroupPanel
        Me.vsTermDay = New FZ_CustomControl.ValueSetControl
        Me.lblTermDay = New FZ_CustomControl.LabelEx
        Me.vsTermMonth = New FZ_CustomControl.ValueSetControl
        Me.lblTermMonth = New FZ_CustomControl.LabelEx
        Me.vsTermYear = New FZ_CustomControl.ValueSetControl
        Me.lblTermYear = New FZ_CustomControl.LabelEx
        Me.pnlMargin = New FZ_CustomControl.GroupPanel
        Me.GroupPanel6 = New FZ_CustomControl.GroupPanel
        Me.rbUpdate2 = New FZ_CustomControl.RadioButtonEx
        Me.rbUpdate1 = New FZ_CustomControl.RadioButtonEx
        Me.rbUpdate0 = New FZ_CustomControl.RadioButtonEx
        Me.lblAutoUpdate = New FZ_CustomControl.LabelEx
        Me.vsBackMargin = New FZ_CustomControl.ValueSetControl
        Me.lblBack = New FZ_CustomControl.LabelEx
        Me.vsForwardMargin = New FZ_CustomControl.ValueSetControl
        Me.lblFoward = New FZ_CustomControl.LabelEx
        Me.GroupPanel7 = New FZ_CustomControl.GroupPanel
        Me.rdoLineNo3 = New FZ_CustomControl.RadioButtonEx
        Me.rdoLineNo2 = New FZ_CustomControl.RadioButtonEx
        Me.rdoLineNo1 = New FZ_CustomControl.RadioButtonEx
        Me.rdoLineNo0 = New FZ_CustomControl.RadioButtonEx
        Me.pnlDate = New FZ_CustomControl.GroupPanel
        Me.pnlConvertADintoJpnEra = New FZ_CustomControl.GroupPanel
        Me.lblFirstYearJpnEra = New FZ_CustomControl.LabelEx
        Me.vsFirstYearJpnEra = New FZ_CustomControl.ValueSetControl
        Me.lblOrderMonthDay = New FZ_CustomControl.LabelEx
        Me.GroupPanel4 = New FZ_CustomControl.GroupPanel
        Me.rbAdjust2 = New FZ_CustomControl.RadioButtonEx
        Me.rbAdjust1 = New FZ_CustomControl.RadioButtonEx
        Me.rbAdjust0 = New FZ_CustomControl.RadioButtonEx
        Me.GroupPanel3 = New FZ_CustomControl.GroupPanel
        Me.rbOrder0 = New FZ_CustomControl.RadioButtonEx
        Me.rbOrder1 = New FZ_CustomControl.RadioButtonEx
        Me.GroupPanel5 = New FZ_CustomControl.GroupPanel
        Me.rbZero0 = New FZ_CustomControl.RadioButtonEx
        Me.rbZero1 = New FZ_CustomControl.RadioButtonEx
        Me.lblAdjustMonthEnd = New FZ_CustomControl.LabelEx
        Me.lblZeroSuppress = New FZ_CustomControl.LabelEx
        Me.tabMenu6 = New System.Windows.Forms.TabPage
        Me.pnlFile = New FZ_CustomControl.GroupPanel
        Me.btnLoadFile = New FZ_CustomControl.ImageButton
        Me.btnSaveFile = New FZ_CustomControl.ImageButton
        Me.pnlDetailString = New FZ_CustomControl.GroupPanel
        Me.rbMinute2 = New FZ_CustomControl.RadioButtonEx
        Me.rbMinute1 = New FZ_CustomControl.RadioButtonEx
        Me.rbHour2 = New FZ_CustomControl.RadioButtonEx
        Me.rbHour1 = New FZ_CustomControl.RadioButtonEx
        Me.rbDay2 = New FZ_CustomControl.RadioButtonEx
        Me.rbDay1 = New FZ_CustomControl.RadioButtonEx
        Me.rbMonth2 = New FZ_CustomControl.RadioButtonEx
        Me.rbMonth1 = New FZ_CustomControl.RadioButtonEx
        Me.rbYear2 = New FZ_CustomControl.RadioButtonEx
        Me.rbYear1 = New FZ_CustomControl.RadioButtonEx
        Me.pnlString = New FZ_CustomControl.GroupPanel
        Me.cbMinute2 = New FZ_CustomControl.CheckBoxEx
        Me.cbMinute1 = New FZ_CustomControl.CheckBoxEx
        Me.cbHour2 = New FZ_CustomControl.CheckBoxEx
        Me.cbHour1 = New FZ_CustomControl.CheckBoxEx
        Me.cbDay2 = New FZ_CustomControl.CheckBoxEx
        Me.cbDay1 = New FZ_CustomControl.CheckBoxEx
        Me.cbMonth2 = New FZ_CustomControl.CheckBoxEx
        Me.cbMonth1 = New FZ_CustomControl.CheckBoxEx
        Me.cbYear2 = New FZ_CustomControl.CheckBoxEx
        Me.cbYear1 = New FZ_CustomControl.CheckBoxEx
        Me.tabMenu7 = New System.Windows.Forms.TabPage
        Me.grpOutputChar = New FZ_CustomControl.GroupPanel
        Me.lblOutputDevice = New FZ_CustomControl.LabelEx
        Me.rdoEthernet = New FZ_CustomControl.RadioButtonEx
        Me.rdoRS232C = New FZ_CustomControl.RadioButtonEx
        Me.chkOutputFlag = New FZ_CustomControl.CheckBoxEx
        Me.grpOverallJudge = New FZ_CustomControl.GroupPanel
        Me.rdoUndo = New FZ_CustomControl.RadioButtonEx
        Me.rdoDo = New FZ_CustomControl.RadioButtonEx
        Me.menuIndex = New System.Windows.Forms.ContextMenu
        Me.MenuItemRegister = New System.Windows.Forms.MenuItem
        Me.MenuItemDoNotRegister = New System.Windows.Forms.MenuItem
        Me.MenuItemDoRegister = New System.Windows.Forms.MenuItem
        Me.MenuItemCode = New System.Windows.Forms.MenuItem
        Me.MenuItemCode0 = New System.Windows.Forms.MenuItem
        Me.MenuItemCode1 = New System.Windows.Forms.MenuItem
        Me.MenuItemCode2 = New System.Windows.Forms.MenuItem
        Me.MenuItemCode3 = New System.Windows.Forms.MenuItem
        Me.MenuItemCode4 = New System.Windows.Forms.MenuItem
        Me.MenuItemCode5 = New System.Windows.Forms.MenuItem
        Me.MenuItemCode6 = New System.Windows.Forms.MenuItem
        Me.MenuItemCode7 = New System.Windows.Forms.MenuItem
        Me.MenuItemCode8 = New System.Windows.Forms.MenuItem
        Me.MenuItemCode9 = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeA = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeB = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeC = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeD = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeE = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeF = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeG = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeH = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeI = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeJ = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeK = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeL = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeM = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeN = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeO = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeP = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeQ = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeR = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeS = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeT = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeU = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeV = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeW = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeX = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeY = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeZ = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeSlash = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeColon = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeLb = New System.Windows.Forms.MenuItem
        Me.MenuItemCodeRb = New System.Windows.Forms.MenuItem
        Me.MenuItemCodePL = New System.Windows.Forms.MenuItem
        Me.tcNormal.SuspendLayout()
        Me.tabMenu0.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.grpDetailParameter.SuspendLayout()
        Me.grpMeasParameter.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.grpOption.SuspendLayout()
        Me.grpFormat.SuspendLayout()
        Me.tabMenu2.SuspendLayout()
        Me.grpRespectiveSetting.SuspendLayout()
        Me.grpCheckMode.SuspendLayout()
        Me.grpJudgeSetting.SuspendLayout()
        Me.grpCharaCount.SuspendLayout()
        Me.grpCompareSetting.SuspendLayout()
        Me.grpUnitSetting.SuspendLayout()
        Me.grpPathSetting.SuspendLayout()
        Me.grpCompare.SuspendLayout()
        Me.tabMenu3.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.grpPage.SuspendLayout()
        Me.grpDicSetting.SuspendLayout()
        Me.tabMenu4.SuspendLayout()
        Me.grpDicRegist.SuspendLayout()
        Me.tabMenu5.SuspendLayout()
        Me.pnlTerm.SuspendLayout()
        Me.pnlMargin.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.GroupPanel7.SuspendLayout()
        Me.pnlDate.SuspendLayout()
        Me.pnlConvertADintoJpnEra.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        Me.tabMenu6.SuspendLayout()
        Me.pnlFile.SuspendLayout()
        Me.pnlDetailString.SuspendLayout()
        Me.pnlString.SuspendLayout()
        Me.tabMenu7.SuspendLayout()
        Me.grpOutputChar.SuspendLayout()
        Me.grpOverallJudge.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsbNormal
        '
        Me.tsbNormal.ButtonImageDisabled = CType(resources.GetObject("tsbNormal.ButtonImageDisabled"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageOFF = CType(resources.GetObject("tsbNormal.ButtonImageOFF"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageON = CType(resources.GetObject("tsbNormal.ButtonImageON"), System.Drawing.Image)
        Me.tsbNormal.Location = New System.Drawing.Point(0, 0)
        Me.tsbNormal.Name = "tsbNormal"
        Me.tsbNormal.Size = New System.Drawing.Size(1024, 16)
        Me.tsbNormal.TabControl = Nothing
        Me.tsbNormal.TabIndex = 0
        '
        'tcNormal
        '
        Me.tcNormal.Controls.Add(Me.tabMenu0)
        Me.tcNormal.Controls.Add(Me.tabMenu1)
        Me.tcNormal.Controls.Add(Me.tabMenu2)
        Me.tcNormal.Controls.Add(Me.tabMenu3)
        Me.tcNormal.Controls.Add(Me.tabMenu4)
        Me.tcNormal.Controls.Add(Me.tabMenu5)
        Me.tcNormal.Controls.Add(Me.tabMenu6)
        Me.tcNormal.Controls.Add(Me.tabMenu7)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabMenu0
        '
        Me.tabMenu0.Controls.Add(Me.imgMainToolStrip)
        Me.tabMenu0.Controls.Add(Me.btnCancel)
        Me.tabMenu0.Controls.Add(Me.btnOK)
        Me.tabMenu0.Controls.Add(Me.figMain)
        Me.tabMenu0.Controls.Add(Me.imgMain)
        Me.tabMenu0.Location = New System.Drawing.Point(4, 23)
        Me.tabMenu0.Name = "tabMenu0"
        Me.tabMenu0.Size = New System.Drawing.Size(1016, 701)
        Me.tabMenu0.TabIndex = 0
        Me.tabMenu0.Text = "領域設定"
        '
        'imgMainToolStrip
        '
        Me.imgMainToolStrip.DataIdent = ""
        Me.imgMainToolStrip.DataType = FZ_CustomControl.DATATYPE.BOOL
        Me.imgMainToolStrip.HandMode = False
        Me.imgMainToolStrip.ImageWindow = Me.imgMain
        Me.imgMainToolStrip.Location = New System.Drawing.Point(373, 495)
        Me.imgMainToolStrip.Margin = New System.Windows.Forms.Padding(48, 24, 48, 24)
        Me.imgMainToolStrip.MoveLength = 20
        Me.imgMainToolStrip.MoveMode = False
        Me.imgMainToolStrip.Name = "imgMainToolStrip"
        Me.imgMainToolStrip.RefreshWindow = Nothing
        Me.imgMainToolStrip.Size = New System.Drawing.Size(640, 31)
        Me.imgMainToolStrip.StopChangeEvent = True
        Me.imgMainToolStrip.TabIndex = 6
        Me.imgMainToolStrip.TextIdent = ""
        Me.imgMainToolStrip.ThumbnailVisible = False
        Me.imgMainToolStrip.TransparentBackground = True
        Me.imgMainToolStrip.UnitNo = -1
        Me.imgMainToolStrip.ZoomMax = 16
        Me.imgMainToolStrip.ZoomMin = 0.01
        Me.imgMainToolStrip.ZoomRatio = 0.1
        '
        'imgMain
        '
        Me.imgMain.BackColor = System.Drawing.Color.Black
        Me.imgMain.CurrentCursorState = FZ_CustomControl.CursorState.[Default]
        Me.imgMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgMain.DrawColor = System.Drawing.Color.Green
        Me.imgMain.DrawWidth = 2
        Me.imgMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.imgMain.FrameColor = System.Drawing.Color.LightBlue
        Me.imgMain.FrameVisible = False
        Me.imgMain.FrameWidth = CType(2, UInteger)
        Me.imgMain.HandMode = False
        Me.imgMain.IgnoreHandMode = False
        Me.imgMain.Image = Nothing
        Me.imgMain.ImageGraphic = Nothing
        Me.imgMain.Location = New System.Drawing.Point(373, 15)
        Me.imgMain.magnification = 1
        Me.imgMain.Name = "imgMain"
        Me.imgMain.origin = New System.Drawing.Point(0, 0)
        Me.imgMain.Size = New System.Drawing.Size(640, 480)
        Me.imgMain.subNo = 0
        Me.imgMain.TabIndex = 2
        Me.imgMain.throughDisp = False
        Me.imgMain.TransparentBackground = True
        Me.imgMain.unitNo = -1
        Me.imgMain.ZoomPosX = 0
        Me.imgMain.ZoomPosY = 0
        Me.imgMain.ZoomRate = 100
        '
        'btnCancel
        '
        Me.btnCancel.BorderColor = System.Drawing.Color.Empty
        Me.btnCancel.ButtonStyle = FZ_CustomControl.ButtonStyle.[Default]
        Me.btnCancel.DataIdent = ""
        Me.btnCancel.DataType = FZ_CustomControl.DATATYPE.BOOL
        Me.btnCancel.DropDownMenu = Nothing
        Me.btnCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnCancel.Icon = Nothing
        Me.btnCancel.IconDisabled = Nothing
        Me.btnCancel.ImageDisabled = Nothing
        Me.btnCancel.ImageEnabledOFF = Nothing
        Me.btnCancel.ImageEnabledON = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(287, 659)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RefreshWindow = Nothing
        Me.btnCancel.Size = New System.Drawing.Size(80, 30)
        Me.btnCancel.StopChangeEvent = True
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCancel.TextIdent = "CANCEL"
        Me.btnCancel.TransparentBackground = False
        Me.btnCancel.UnitNo = -1
        '
        'btnOK
        '
        Me.btnOK.BorderColor = System.Drawing.Color.Empty
        Me.btnOK.ButtonStyle = FZ_CustomControl.ButtonStyle.[Default]
        Me.btnOK.DataIdent = ""
        Me.btnOK.DataType = FZ_CustomControl.DATATYPE.BOOL
        Me.btnOK.DropDownMenu = Nothing
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnOK.Icon = Nothing
        Me.btnOK.IconDisabled = Nothing
        Me.btnOK.ImageDisabled = Nothing
        Me.btnOK.ImageEnabledOFF = Nothing
        Me.btnOK.ImageEnabledON = Nothing
        Me.btnOK.Location = New System.Drawing.Point(201, 659)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RefreshWindow = Nothing
        Me.btnOK.Size = New System.Drawing.Size(80, 30)
        Me.btnOK.StopChangeEvent = True
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOK.TextIdent = "OK"
        Me.btnOK.TransparentBackground = False
        Me.btnOK.UnitNo = -1
        '
        'figMain
        '
        Me.figMain.CautionMessage = "Please register the figure."
        Me.figMain.CautionMessageFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.figMain.CircleMode = CType(0, Short)
        Me.figMain.DataIdent = "areaFigure"
        Me.figMain.DataIdentNum_Figure = 0
        Me.figMain.DataType = FZ_CustomControl.DATATYPE.NUM
        Me.figMain.DeleteDisable = True
        Me.figMain.ExclusionMode = True
        Me.figMain.FigureKind = 0
        Me.figMain.FigureMax = 1
        Me.figMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.figMain.ImageWindow = Me.imgMain
        Me.figMain.LineArrowMode = False
        Me.figMain.Location = New System.Drawing.Point(13, 15)
        Me.figMain.Name = "figMain"
        Me.figMain.NotOnlyFigureEnabled = False
        Me.figMain.OrNotEnabled = False
        Me.figMain.RefreshWindow = Me.imgMain
        Me.figMain.SelectedIndex = -1
        Me.figMain.Size = New System.Drawing.Size(320, 420)
        Me.figMain.StopChangeEvent = True
        Me.figMain.TabIndex = 1
        Me.figMain.TextIdent = ""
        Me.figMain.TransparentBackground = True
        Me.figMain.UnitNo = -1
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.grpDetailParameter)
        Me.tabMenu1.Controls.Add(Me.grpMeasParameter)
        Me.tabMenu1.Controls.Add(Me.grpOption)
        Me.tabMenu1.Controls.Add(Me.grpFormat)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 23)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 701)
        Me.tabMenu1.TabIndex = 1
        Me.tabMenu1.Text = "計測パラメータ"
        '
        'grpDetailParameter
        '
        Me.grpDetailParameter.Controls.Add(Me.valMinHeight)
        Me.grpDetailParameter.Controls.Add(Me.valMaxHeight)
        Me.grpDetailParameter.Controls.Add(Me.valMaxWidth)
        Me.grpDetailParameter.Controls.Add(Me.lblMinHeight)
        Me.grpDetailParameter.Controls.Add(Me.lblMaxHeight)
        Me.grpDetailParameter.Controls.Add(Me.lblMaxWidth)
        Me.grpDetailParameter.Controls.Add(Me.lblHyphen)
        Me.grpDetailParameter.Controls.Add(Me.chkMaxWidthSet)
        Me.grpDetailParameter.Controls.Add(Me.limHyphen)
        Me.grpDetailParameter.Controls.Add(Me.sldDotPitchY)
        Me.grpDetailParameter.Controls.Add(Me.sldTreshold)
        Me.grpDetailParameter.Controls.Add(Me.btnDetailParamsBack)
        Me.grpDetailParameter.Controls.Add(Me.lblFontType)
        Me.grpDetailParameter.Controls.Add(Me.lblLongCharaThreshold)
        Me.grpDetailParameter.Controls.Add(Me.rdoFontDot)
        Me.grpDetailParameter.Controls.Add(Me.sldDotPitchX)
        Me.grpDetailParameter.Controls.Add(Me.rdoFontNormal)
        Me.grpDetailParameter.Controls.Add(Me.valLongCharaThreshold)
        Me.grpDetailParameter.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDetailParameter.FrameWidth = 2
        Me.grpDetailParameter.Location = New System.Drawing.Point(380, 5)
        Me.grpDetailParameter.Name = "grpDetailParameter"
        Me.grpDetailParameter.Size = New System.Drawing.Size(361, 472)
        Me.grpDetailParameter.TabIndex = 0
        Me.grpDetailParameter.TextIdent = "detailPara"
        Me.grpDetailParameter.TitleColor = System.Drawing.Color.Black
        Me.grpDetailParameter.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpDetailParameter.TitleText = "詳細パラメータ"
        Me.grpDetailParameter.TransparentBackground = False
        Me.grpDetailParameter.Visible = False
        '
        'valMinHeight
        '
        Me.valMinHeight.AdjustMode = FZ_CustomControl.ARRAYSTYLE.NORMAL_
        Me.valMinHeight.DataIdent = "minHeight"
        Me.valMinHeight.DataType = FZ_CustomControl.DATATYPE.NUM
        Me.valMinHeight.DecimalDigits = CType(0, Byte)
        Me.valMinHeight.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valMinHeight.Interval = 100
        Me.valMinHeight.Location = New System.Drawing.Point(204, 324)
        Me.valMinHeight.MaxValue = 100
        Me.valMinHeight.MinValue = 0
        Me.valMinHeight.Name = "valMinHeight"
        Me.valMinHeight.PushChange = 1
        Me.valMinHeight.PushMargin = 500
        Me.valMinHeight.RefreshWindow = Me.imgMain
        Me.valMinHeight.Size = New System.Drawing.Size(148, 25)
        Me.valMinHeight.StopChangeEvent = True
        Me.valMinHeight.TabIndex = 55
        Me.valMinHeight.Text = "ValueSetControl4"
        Me.valMinHeight.TextIdent = ""
        Me.valMinHeight.TransparentBackground = True
        Me.valMinHeight.UnitNo = -1
        Me.valMinHeight.Value = 0
        '
        'valMaxHeight
        '
        Me.valMaxHeight.AdjustMode = FZ_CustomControl.ARRAYSTYLE.NORMAL_
        Me.valMaxHeight.DataIdent = "maxHeight"
        Me.valMaxHeight.DataType = FZ_CustomControl.DATATYPE.NUM
        Me.valMaxHeight.DecimalDigits = CType(0, Byte)
        Me.valMaxHeight.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valMaxHeight.Interval = 100
        Me.valMaxHeight.Location = New System.Drawing.Point(204, 274)
        Me.valMaxHeight.MaxValue = 9999
        Me.valMaxHeight.MinValue = 0
        Me.valMaxHeight.Name = "valMaxHeight"
        Me.valMaxHeight.PushChange = 1
        Me.valMaxHeight.PushMargin = 500
        Me.valMaxHeight.RefreshWindow = Me.imgMain
        Me.valMaxHeight.Size = New System.Drawing.Size(148, 25)
        Me.valMaxHeight.StopChangeEvent = True
        Me.valMaxHeight.TabIndex = 54
        Me.valMaxHeight.Text = "ValueSetControl4"
        Me.valMaxHeight.TextIdent = ""
        Me.valMaxHeight.TransparentBackground = True
        Me.valMaxHeight.UnitNo = -1
        Me.valMaxHeight.Value = 0
        '
        'valMaxWidth
        '
        Me.valMaxWidth.AdjustMode = FZ_CustomControl.ARRAYSTYLE.NORMAL_
        Me.valMaxWidth.DataIdent = "maxWidth"
        Me.valMaxWidth.DataType = FZ_CustomControl.DATATYPE.NUM
        Me.valMaxWidth.DecimalDigits = CType(0, Byte)
        Me.valMaxWidth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valMaxWidth.Interval = 100
        Me.valMaxWidth.Location = New System.Drawing.Point(204, 224)
        Me.valMaxWidth.MaxValue = 9999
        Me.valMaxWidth.MinValue = 0
        Me.valMaxWidth.Name = "valMaxWidth"
        Me.valMaxWidth.PushChange = 1
        Me.valMaxWidth.PushMargin = 500
        Me.valMaxWidth.RefreshWindow = Me.imgMain
        Me.valMaxWidth.Size = New System.Drawing.Size(148, 25)
        Me.valMaxWidth.StopChangeEvent = True
        Me.valMaxWidth.TabIndex = 53
        Me.valMaxWidth.Text = "ValueSetControl4"
        Me.valMaxWidth.TextIdent = ""
        Me.valMaxWidth.TransparentBackground = True
        Me.valMaxWidth.UnitNo = -1
        Me.valMaxWidth.Value = 0
        '
        'lblMinHeight
        '
        Me.lblMinHeight.DataIdent = ""
        Me.lblMinHeight.DataType = FZ_CustomControl.DATATYPE.BOOL
        Me.lblMinHeight.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMinHeight.Location = New System.Drawing.Point(8, 331)
        Me.lblMinHeight.Name = "lblMinHeight"
        Me.lblMinHeight.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMinHeight.RefreshWindow = Nothing
        Me.lblMinHeight.Size = New System.Drawing.Size(194, 18)
        Me.lblMinHeight.StopChangeEvent = True
        Me.lblMinHeight.TabIndex = 52
        Me.lblMinHeight.Text = "文字高さ最小(単位：%)："
        Me.lblMinHeight.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMinHeight.TextIdent = "minHeight"
        Me.lblMinHeight.TransparentBackground = True
        Me.lblMinHeight.UnitNo = -1
        '
        'lblMaxHeight
        '
        Me.lblMaxHeight.DataIdent = ""
        Me.lblMaxHeight.DataType = FZ_CustomControl.DATATYPE.BOOL
        Me.lblMaxHeight.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMaxHeight.Location = New System.Drawing.Point(8, 281)
        Me.lblMaxHeight.Name = "lblMaxHeight"
        Me.lblMaxHeight.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMaxHeight.RefreshWindow = Nothing
        Me.lblMaxHeight.Size = New System.Drawing.Size(194, 18)
        Me.lblMaxHeight.StopChangeEvent = True
        Me.lblMaxHeight.TabIndex = 51
        Me.lblMaxHeight.Text = "文字高さ最大："
        Me.lblMaxHeight.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMaxHeight.TextIdent = "maxHeight"
        Me.lblMaxHeight.TransparentBackground = True
        Me.lblMaxHeight.UnitNo = -1
        '
        'lblMaxWidth
        '
        Me.lblMaxWidth.DataIdent = ""
        Me.lblMaxWidth.DataType = FZ_CustomControl.DATATYPE.BOOL
        Me.lblMaxWidth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMaxWidth.Location = New System.Drawing.Point(6, 231)
        Me.lblMaxWidth.Name = "lblMaxWidth"
        Me.lblMaxWidth.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMaxWidth.RefreshWindow = Nothing
        Me.lblMaxWidth.Size = New System.Drawing.Size(194, 18)
        Me.lblMaxWidth.StopChangeEvent = True
        Me.lblMaxWidth.TabIndex = 50
        Me.lblMaxWidth.Text = "文字幅最大："
        Me.lblMaxWidth.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMaxWidth.TextIdent = "maxWidth"
        Me.lblMaxWidth.TransparentBackground = True
        Me.lblMaxWidth.UnitNo = -1
        '
        'lblHyphen
        '
        Me.lblHyphen.DataIdent = ""
        Me.lblHyphen.DataType = FZ_CustomControl.DATATYPE.BOOL
        Me.lblHyphen.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblHyphen.Location = New System.Drawing.Point(8, 412)
        Me.lblHyphen.Name = "lblHyphen"
        Me.lblHyphen.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblHyphen.RefreshWindow = Nothing
        Me.lblHyphen.Size = New System.Drawing.Size(194, 18)
        Me.lblHyphen.StopChangeEvent = True
        Me.lblHyphen.TabIndex = 23
        Me.lblHyphen.Text = "ハイフン高さ上下限 : "
        Me.lblHyphen.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblHyphen.TextIdent = "hyphenThreshold"
        Me.lblHyphen.TransparentBackground = True
        Me.lblHyphen.UnitNo = -1
        '
        'chkMaxWidthSet
        '
        Me.chkMaxWidthSet.DataIdent = "maxWidthSettingManual"
        Me.chkMaxWidthSet.DataType = FZ_CustomControl.DATATYPE.NUM
        Me.chkMaxWidthSet.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkMaxWidthSet.Location = New System.Drawing.Point(8, 199)
        Me.chkMaxWidthSet.Name = "chkMaxWidthSet"
        Me.chkMaxWidthSet.RefreshWindow = Me.imgMain
        Me.chkMaxWidthSet.Size = New System.Drawing.Size(344, 21)
        Me.chkMaxWidthSet.TabIndex = 49
        Me.chkMaxWidthSet.Text = "最大文字幅設定"
        Me.chkMaxWidthSet.TextIdent = "maxWidthSettingManual"
        Me.chkMaxWidthSet.UnitNo = -1
        Me.chkMaxWidthSet.ValueOff = 0
        Me.chkMaxWidthSet.ValueOn = 1
        '
        'limHyphen
        '
        Me.limHyphen.ArrayMode = FZ_CustomControl.ARRAYSTYLE.NORMAL_
        Me.limHyphen.DataIdent = ""
        Me.limHyphen.DataIdentLow = "hyphenLowThreshold"
        Me.limHyphen.DataIdentUpp = "hyphenHighThreshold"
        Me.limHyphen.DataType = FZ_CustomControl.DATATYPE.NUM
        Me.limHyphen.DecimalDigits = CType(0, Byte)
        Me.limHyphen.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.limHyphen.Location = New System.Drawing.Point(204, 408)
        Me.limHyphen.LowValue = 30
        Me.limHyphen.MaxValue = 100
        Me.limHyphen.MinValue = 0
        Me.limHyphen.Name = "limHyphen"
        Me.limHyphen.RefreshWindow = Me.imgMain
        Me.limHyphen.Size = New System.Drawing.Size(148, 20)
        Me.limHyphen.StopChangeEvent = True
        Me.limHyphen.TabIndex = 24
        Me.limHyphen.TextIdent = ""
        Me.limHyphen.TransparentBackground = True
        Me.limHyphen.UnitNo = -1
        Me.limHyphen.UppValue = 70
        '
        'sldDotPitchY
        '
        Me.sldDotPitchY.DataIdent = "dotPitchY"
        Me.sldDotPitchY.DataType = FZ_CustomControl.DATATYPE.NUM
        Me.sldDotPitchY.DecimalDigits = CType(0, Byte)
        Me.sldDotPitchY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sldDotPitchY.Interval = 100
        Me.sldDotPitchY.LargeChange = 5
        Me.sldDotPitchY.Location = New System.Drawing.Point(6, 155)
        Me.sldDotPitchY.MaxValue = 99
        Me.sldDotPitchY.Measurement = 0
        Me.sldDotPitchY.MinValue = 0
        Me.sldDotPitchY.Name = "sldDotPitchY"
        Me.sldDotPitchY.PushMargin = 500
        Me.sldDotPitchY.RefreshWindow = Me.imgMain
        Me.sldDotPitchY.Size = New System.Drawing.Size(346, 45)
        Me.sldDotPitchY.SliderStyle = FZ_CustomControl.ARRAYSTYLE.NORMAL_
        Me.sldDotPitchY.SmallChange = 1
        Me.sldDotPitchY.StopChangeEvent = True
        Me.sldDotPitchY.TabIndex = 48
        Me.sldDotPitchY.TabStop = False
        Me.sldDotPitchY.Text = "SliderSet2"
        Me.sldDotPitchY.TextIdent = "dotPitchY"
        Me.sldDotPitchY.TickFrequency = 10
        Me.sldDotPitchY.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldDotPitchY.Title = "ドット間隔(縦)："
        Me.sldDotPitchY.TrackBarOnly = False
        Me.sldDotPitchY.TransparentBackground = True
        Me.sldDotPitchY.UnitNo = -1
        '
        'sldTreshold
        '
        Me.sldTreshold.DataIdent = "threshold"
        Me.sldTreshold.DataType = FZ_CustomControl.DATATYPE.NUM
        Me.sldTreshold.DecimalDigits = CType(0, Byte)
        Me.sldTreshold.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sldTreshold.Interval = 100
        Me.sldTreshold.LargeChange = 5
        Me.sldTreshold.Location = New System.Drawing.Point(6, 55)
        Me.sldTreshold.MaxValue = 128
        Me.sldTreshold.Measurement = 0
        Me.sldTreshold.MinValue = -128
        Me.sldTreshold.Name = "sldTreshold"
        Me.sldTreshold.PushMargin = 500
        Me.sldTreshold.RefreshWindow = Me.imgMain
        Me.sldTreshold.Size = New System.Drawing.Size(346, 45)
        Me.sldTreshold.SliderStyle = FZ_CustomControl.ARRAYSTYLE.NORMAL_
        Me.sldTreshold.SmallChange = 1
        Me.sldTreshold.StopChangeEvent = True
        Me.sldTreshold.TabIndex = 39
        Me.sldTreshold.TabStop = False
        Me.sldTreshold.Text = "SliderSet3"
        Me.sldTreshold.TextIdent = "threshold"
        Me.sldTreshold.TickFrequency = 26
        Me.sldTreshold.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldTreshold.Title = "太さレベル："
        Me.sldTreshold.TrackBarOnly = False
        Me.sldTreshold.TransparentBackground = True
        Me.sldTreshold.UnitNo = -1
        '
        'btnDetailParamsBack
        '
        Me.btnDetailParamsBack.BorderColor = System.Drawing.Color.Empty
        Me.btnDetailParamsBack.ButtonStyle = FZ_CustomControl.ButtonStyle.[Default]
        Me.btnDetailParamsBack.DataIdent = ""
        Me.btnDetailParamsBack.DataType = FZ_CustomControl.DATATYPE.BOOL
        Me.btnDetailParamsBack.DropDownMenu = Nothing
        Me.btnDetailParamsBack.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnDetailParamsBack.Icon = Nothing
        Me.btnDetailParamsBack.IconDisabled = Nothing
        Me.btnDetailParamsBack.ImageDisabled = Nothing
        Me.btnDetailParamsBack.ImageEnabledOFF = Nothing
        Me.btnDetailParamsBack.ImageEnabledON = Nothing
        Me.btnDetailParamsBack.Location = New System.Drawing.Point(254, 440)
        Me.btnDetailParamsBack.Name = "btnDetailParamsBack"
        Me.btnDetailParamsBack.RefreshWindow = Nothing
        Me.btnDetailParamsBack.Size = New System.Drawing.Size(98, 23)
        Me.btnDetailParamsBack.StopChangeEvent = True
        Me.btnDetailParamsBack.TabIndex = 37
        Me.btnDetailParamsBack.Text = "戻る"
        Me.btnDetailParamsBack.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDetailParamsBack.TextIdent = "ReturnSetting"
        Me.btnDetailParamsBack.TransparentBackground = False
        Me.btnDetailParamsBack.UnitNo = -1
        '
        'lblFontType
        '
        Me.lblFontType.DataIdent = ""
        Me.lblFontType.DataType = FZ_CustomControl.DATATYPE.BOOL
        Me.lblFontType.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblFontType.Location = New System.Drawing.Point(8, 30)
        Me.lblFontType.Name = "lblFontType"
        Me.lblFontType.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblFontType.RefreshWindow = Nothing
        Me.lblFontType.Size = New System.Drawing.Size(121, 17)
        Me.lblFontType.StopChangeEvent = True
        Me.lblFontType.TabIndex = 39
        Me.lblFontType.Text = "フォント："
        Me.lblFontType.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblFontType.TextIdent = "fontNo"
        Me.lblFontType.TransparentBackground = True
        Me.lblFontType.UnitNo = -1
        '
        'lblLongCharaThreshold
        '
        Me.lblLongCharaThreshold.DataIdent = ""
        Me.lblLongCharaThreshold.DataType = FZ_CustomControl.DATATYPE.BOOL
        InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
        Call InitializeComponentPart7()
        Call InitializeComponentPart8()
    End Sub
End Class
