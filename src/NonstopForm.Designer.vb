<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NonstopForm
    Inherits ProcItemForm.ProcItemForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NonstopForm))
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.tsbNonstop = New FZ_CustomControl.TabSwitchButtons
        Me.tcNonstop = New System.Windows.Forms.TabControl
        Me.tabMenu1 = New System.Windows.Forms.TabPage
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
        Me.grpCompareSetting = New FZ_CustomControl.GroupPanel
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
        Me.grpJudgeSetting = New FZ_CustomControl.GroupPanel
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
        Me.btnDetailSetJudge = New FZ_CustomControl.ImageButton
        Me.chkRespectiveSetting = New FZ_CustomControl.CheckBoxEx
        Me.lblDiff = New FZ_CustomControl.LabelEx
        Me.lblScore = New FZ_CustomControl.LabelEx
        Me.valJudgeDiff = New FZ_CustomControl.ValueSetControl
        Me.valJudgeScore = New FZ_CustomControl.ValueSetControl
        Me.tcNonstop.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.grpRespectiveSetting.SuspendLayout()
        Me.grpCompareSetting.SuspendLayout()
        Me.grpUnitSetting.SuspendLayout()
        Me.grpCompare.SuspendLayout()
        Me.grpJudgeSetting.SuspendLayout()
        Me.grpCharaCount.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.BorderColor = System.Drawing.Color.Empty
        Me.btnOK.ButtonStyle = FZ_CustomControl.ButtonStyle.ImageMove
        Me.btnOK.DataIdent = ""
        Me.btnOK.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.btnOK.DropDownMenu = Nothing
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnOK.Icon = Nothing
        Me.btnOK.IconDisabled = Nothing
        Me.btnOK.ImageDisabled = CType(resources.GetObject("btnOK.ImageDisabled"), System.Drawing.Image)
        Me.btnOK.ImageEnabledOFF = CType(resources.GetObject("btnOK.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnOK.ImageEnabledON = CType(resources.GetObject("btnOK.ImageEnabledON"), System.Drawing.Image)
        Me.btnOK.Location = New System.Drawing.Point(223, 491)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RefreshWindow = Nothing
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.StopChangeEvent = True
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOK.TextIdent = "OK"
        Me.btnOK.TransparentBackground = False
        Me.btnOK.UnitNo = -1
        '
        'btnCancel
        '
        Me.btnCancel.BorderColor = System.Drawing.Color.Empty
        Me.btnCancel.ButtonStyle = FZ_CustomControl.ButtonStyle.ImageMove
        Me.btnCancel.DataIdent = ""
        Me.btnCancel.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.btnCancel.DropDownMenu = Nothing
        Me.btnCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnCancel.Icon = Nothing
        Me.btnCancel.IconDisabled = Nothing
        Me.btnCancel.ImageDisabled = CType(resources.GetObject("btnCancel.ImageDisabled"), System.Drawing.Image)
        Me.btnCancel.ImageEnabledOFF = CType(resources.GetObject("btnCancel.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnCancel.ImageEnabledON = CType(resources.GetObject("btnCancel.ImageEnabledON"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(309, 491)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RefreshWindow = Nothing
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.StopChangeEvent = True
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCancel.TextIdent = "CANCEL"
        Me.btnCancel.TransparentBackground = False
        Me.btnCancel.UnitNo = -1
        '
        'tsbNonstop
        '
        Me.tsbNonstop.ButtonImageDisabled = CType(resources.GetObject("tsbNonstop.ButtonImageDisabled"), System.Drawing.Image)
        Me.tsbNonstop.ButtonImageOFF = CType(resources.GetObject("tsbNonstop.ButtonImageOFF"), System.Drawing.Image)
        Me.tsbNonstop.ButtonImageON = CType(resources.GetObject("tsbNonstop.ButtonImageON"), System.Drawing.Image)
        Me.tsbNonstop.ButtonWidth = 132
        Me.tsbNonstop.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.tsbNonstop.Location = New System.Drawing.Point(0, 0)
        Me.tsbNonstop.Name = "tsbNonstop"
        Me.tsbNonstop.Size = New System.Drawing.Size(400, 40)
        Me.tsbNonstop.TabControl = Nothing
        Me.tsbNonstop.TabIndex = 2
        '
        'tcNonstop
        '
        Me.tcNonstop.Controls.Add(Me.tabMenu1)
        Me.tcNonstop.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.tcNonstop.Location = New System.Drawing.Point(0, 16)
        Me.tcNonstop.Name = "tcNonstop"
        Me.tcNonstop.SelectedIndex = 0
        Me.tcNonstop.Size = New System.Drawing.Size(720, 560)
        Me.tcNonstop.TabIndex = 3
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.grpRespectiveSetting)
        Me.tabMenu1.Controls.Add(Me.grpCompareSetting)
        Me.tabMenu1.Controls.Add(Me.grpJudgeSetting)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 23)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(712, 533)
        Me.tabMenu1.TabIndex = 0
        Me.tabMenu1.Text = "判定条件"
        '
        'grpRespectiveSetting
        '
        Me.grpRespectiveSetting.Controls.Add(Me.listParam)
        Me.grpRespectiveSetting.Controls.Add(Me.btnDetailJudgeBack)
        Me.grpRespectiveSetting.Controls.Add(Me.valRespectiveDiff)
        Me.grpRespectiveSetting.Controls.Add(Me.valRespectiveScore)
        Me.grpRespectiveSetting.Controls.Add(Me.lblRespectiveDiff)
        Me.grpRespectiveSetting.Controls.Add(Me.lblRespectiveScore)
        Me.grpRespectiveSetting.Controls.Add(Me.lblCharacter)
        Me.grpRespectiveSetting.Controls.Add(Me.chkAllSet)
        Me.grpRespectiveSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpRespectiveSetting.FrameWidth = 2
        Me.grpRespectiveSetting.Location = New System.Drawing.Point(363, 5)
        Me.grpRespectiveSetting.Name = "grpRespectiveSetting"
        Me.grpRespectiveSetting.Size = New System.Drawing.Size(341, 480)
        Me.grpRespectiveSetting.TabIndex = 0
        Me.grpRespectiveSetting.TextIdent = ""
        Me.grpRespectiveSetting.TitleColor = System.Drawing.Color.Black
        Me.grpRespectiveSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpRespectiveSetting.TitleText = "個別判定条件"
        Me.grpRespectiveSetting.TransparentBackground = False
        Me.grpRespectiveSetting.Visible = False
        '
        'listParam
        '
        Me.listParam.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.listParam.Enabled = False
        Me.listParam.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.listParam.FullRowSelect = True
        Me.listParam.Location = New System.Drawing.Point(12, 50)
        Me.listParam.Name = "listParam"
        Me.listParam.Size = New System.Drawing.Size(315, 300)
        Me.listParam.TabIndex = 39
        Me.listParam.UseCompatibleStateImageBehavior = False
        Me.listParam.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "文字"
        Me.ColumnHeader1.Width = 63
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "類似度"
        Me.ColumnHeader2.Width = 135
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "安定度"
        Me.ColumnHeader3.Width = 135
        '
        'btnDetailJudgeBack
        '
        Me.btnDetailJudgeBack.BorderColor = System.Drawing.Color.Empty
        Me.btnDetailJudgeBack.ButtonStyle = FZ_CustomControl.ButtonStyle.ImageMove
        Me.btnDetailJudgeBack.DataIdent = ""
        Me.btnDetailJudgeBack.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.btnDetailJudgeBack.DropDownMenu = Nothing
        Me.btnDetailJudgeBack.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnDetailJudgeBack.Icon = Nothing
        Me.btnDetailJudgeBack.IconDisabled = Nothing
        Me.btnDetailJudgeBack.ImageDisabled = Nothing
        Me.btnDetailJudgeBack.ImageEnabledOFF = Nothing
        Me.btnDetailJudgeBack.ImageEnabledON = Nothing
        Me.btnDetailJudgeBack.Location = New System.Drawing.Point(229, 445)
        Me.btnDetailJudgeBack.Name = "btnDetailJudgeBack"
        Me.btnDetailJudgeBack.RefreshWindow = Nothing
        Me.btnDetailJudgeBack.Size = New System.Drawing.Size(98, 23)
        Me.btnDetailJudgeBack.StopChangeEvent = True
        Me.btnDetailJudgeBack.TabIndex = 38
        Me.btnDetailJudgeBack.Text = "戻る"
        Me.btnDetailJudgeBack.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDetailJudgeBack.TextIdent = ""
        Me.btnDetailJudgeBack.TransparentBackground = False
        Me.btnDetailJudgeBack.UnitNo = -1
        '
        'valRespectiveDiff
        '
        Me.valRespectiveDiff.AdjustMode = FZ_CustomControl.ARRAYSTYLE.UNIT_TYPE
        Me.valRespectiveDiff.DataIdent = "lowerDiff00"
        Me.valRespectiveDiff.DataType = FZ_CustomControl.DATATYPE.Double_TYPE
        Me.valRespectiveDiff.DecimalDigits = 3
        Me.valRespectiveDiff.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valRespectiveDiff.Interval = 100
        Me.valRespectiveDiff.Location = New System.Drawing.Point(177, 410)
        Me.valRespectiveDiff.MaxValue = 100.0R
        Me.valRespectiveDiff.MinValue = 0
        Me.valRespectiveDiff.Name = "valRespectiveDiff"
        Me.valRespectiveDiff.PushChange = 1.0R
        Me.valRespectiveDiff.PushMargin = 500
        Me.valRespectiveDiff.RefreshWindow = Nothing
        Me.valRespectiveDiff.Size = New System.Drawing.Size(150, 25)
        Me.valRespectiveDiff.StopChangeEvent = True
        Me.valRespectiveDiff.TabIndex = 17
        Me.valRespectiveDiff.Text = "ValueSetControl3"
        Me.valRespectiveDiff.TextIdent = ""
        Me.valRespectiveDiff.TransparentBackground = True
        Me.valRespectiveDiff.UnitNo = -1
        Me.valRespectiveDiff.Value = 0.0R
        '
        'valRespectiveScore
        '
        Me.valRespectiveScore.AdjustMode = FZ_CustomControl.ARRAYSTYLE.UNIT_TYPE
        Me.valRespectiveScore.DataIdent = "lowerScore00"
        Me.valRespectiveScore.DataType = FZ_CustomControl.DATATYPE.Double_TYPE
        Me.valRespectiveScore.DecimalDigits = 3
        Me.valRespectiveScore.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valRespectiveScore.Interval = 100
        Me.valRespectiveScore.Location = New System.Drawing.Point(177, 380)
        Me.valRespectiveScore.MaxValue = 100.0R
        Me.valRespectiveScore.MinValue = 0
        Me.valRespectiveScore.Name = "valRespectiveScore"
        Me.valRespectiveScore.PushChange = 1.0R
        Me.valRespectiveScore.PushMargin = 500
        Me.valRespectiveScore.RefreshWindow = Nothing
        Me.valRespectiveScore.Size = New System.Drawing.Size(150, 25)
        Me.valRespectiveScore.StopChangeEvent = True
        Me.valRespectiveScore.TabIndex = 16
        Me.valRespectiveScore.Text = "ValueSetControl4"
        Me.valRespectiveScore.TextIdent = ""
        Me.valRespectiveScore.TransparentBackground = True
        Me.valRespectiveScore.UnitNo = -1
        Me.valRespectiveScore.Value = 0.0R
        '
        'lblRespectiveDiff
        '
        Me.lblRespectiveDiff.DataIdent = ""
        Me.lblRespectiveDiff.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblRespectiveDiff.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRespectiveDiff.Location = New System.Drawing.Point(12, 415)
        Me.lblRespectiveDiff.Name = "lblRespectiveDiff"
        Me.lblRespectiveDiff.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRespectiveDiff.RefreshWindow = Nothing
        Me.lblRespectiveDiff.Size = New System.Drawing.Size(159, 20)
        Me.lblRespectiveDiff.StopChangeEvent = True
        Me.lblRespectiveDiff.TabIndex = 3
        Me.lblRespectiveDiff.Text = "安定度下限値："
        Me.lblRespectiveDiff.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRespectiveDiff.TextIdent = ""
        Me.lblRespectiveDiff.TransparentBackground = True
        Me.lblRespectiveDiff.UnitNo = -1
        '
        'lblRespectiveScore
        '
        Me.lblRespectiveScore.DataIdent = ""
        Me.lblRespectiveScore.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblRespectiveScore.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRespectiveScore.Location = New System.Drawing.Point(12, 385)
        Me.lblRespectiveScore.Name = "lblRespectiveScore"
        Me.lblRespectiveScore.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRespectiveScore.RefreshWindow = Nothing
        Me.lblRespectiveScore.Size = New System.Drawing.Size(159, 20)
        Me.lblRespectiveScore.StopChangeEvent = True
        Me.lblRespectiveScore.TabIndex = 2
        Me.lblRespectiveScore.Text = "類似度下限値："
        Me.lblRespectiveScore.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRespectiveScore.TextIdent = ""
        Me.lblRespectiveScore.TransparentBackground = True
        Me.lblRespectiveScore.UnitNo = -1
        '
        'lblCharacter
        '
        Me.lblCharacter.DataIdent = ""
        Me.lblCharacter.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCharacter.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharacter.Location = New System.Drawing.Point(12, 359)
        Me.lblCharacter.Name = "lblCharacter"
        Me.lblCharacter.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharacter.RefreshWindow = Nothing
        Me.lblCharacter.Size = New System.Drawing.Size(75, 20)
        Me.lblCharacter.StopChangeEvent = True
        Me.lblCharacter.TabIndex = 1
        Me.lblCharacter.Text = "文字："
        Me.lblCharacter.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharacter.TextIdent = ""
        Me.lblCharacter.TransparentBackground = True
        Me.lblCharacter.UnitNo = -1
        Me.lblCharacter.Visible = False
        '
        'chkAllSet
        '
        Me.chkAllSet.Checked = True
        Me.chkAllSet.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAllSet.DataIdent = ""
        Me.chkAllSet.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.chkAllSet.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkAllSet.Location = New System.Drawing.Point(12, 24)
        Me.chkAllSet.Name = "chkAllSet"
        Me.chkAllSet.RefreshWindow = Nothing
        Me.chkAllSet.Size = New System.Drawing.Size(126, 21)
        Me.chkAllSet.TabIndex = 0
        Me.chkAllSet.Text = "一括で設定する　"
        Me.chkAllSet.TextIdent = ""
        Me.chkAllSet.UnitNo = -1
        Me.chkAllSet.ValueOff = 0
        Me.chkAllSet.ValueOn = 1
        '
        'grpCompareSetting
        '
        Me.grpCompareSetting.Controls.Add(Me.grpUnitSetting)
        Me.grpCompareSetting.Controls.Add(Me.grpCompare)
        Me.grpCompareSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCompareSetting.FrameWidth = 2
        Me.grpCompareSetting.Location = New System.Drawing.Point(13, 120)
        Me.grpCompareSetting.Name = "grpCompareSetting"
        Me.grpCompareSetting.Size = New System.Drawing.Size(340, 350)
        Me.grpCompareSetting.TabIndex = 1
        Me.grpCompareSetting.TextIdent = ""
        Me.grpCompareSetting.TitleColor = System.Drawing.Color.Black
        Me.grpCompareSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpCompareSetting.TitleText = "照合条件"
        Me.grpCompareSetting.TransparentBackground = False
        '
        'grpUnitSetting
        '
        Me.grpUnitSetting.Controls.Add(Me.lbl3Val)
        Me.grpUnitSetting.Controls.Add(Me.lbl2Val)
        Me.grpUnitSetting.Controls.Add(Me.lbl1Val)
        Me.grpUnitSetting.Controls.Add(Me.lbl0Val)
        Me.grpUnitSetting.Controls.Add(Me.lblCompared4)
        Me.grpUnitSetting.Controls.Add(Me.lblCompared3)
        Me.grpUnitSetting.Controls.Add(Me.lblCompared2)
        Me.grpUnitSetting.Controls.Add(Me.lblCompared1)
        Me.grpUnitSetting.Controls.Add(Me.LimCompare4)
        Me.grpUnitSetting.Controls.Add(Me.chkCompare4)
        Me.grpUnitSetting.Controls.Add(Me.LimCompare3)
        Me.grpUnitSetting.Controls.Add(Me.chkCompare3)
        Me.grpUnitSetting.Controls.Add(Me.LimCompare2)
        Me.grpUnitSetting.Controls.Add(Me.chkCompare2)
        Me.grpUnitSetting.Controls.Add(Me.LimCompare1)
        Me.grpUnitSetting.Controls.Add(Me.chkCompare1)
        Me.grpUnitSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpUnitSetting.FrameWidth = 0
        Me.grpUnitSetting.Location = New System.Drawing.Point(3, 25)
        Me.grpUnitSetting.Name = "grpUnitSetting"
        Me.grpUnitSetting.Size = New System.Drawing.Size(332, 260)
        Me.grpUnitSetting.TabIndex = 0
        Me.grpUnitSetting.TextIdent = ""
        Me.grpUnitSetting.TitleColor = System.Drawing.Color.Black
        Me.grpUnitSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpUnitSetting.TitleText = ""
        Me.grpUnitSetting.TransparentBackground = False
        '
        'lbl3Val
        '
        Me.lbl3Val.DataIdent = ""
        Me.lbl3Val.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lbl3Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbl3Val.Location = New System.Drawing.Point(119, 230)
        Me.lbl3Val.Name = "lbl3Val"
        Me.lbl3Val.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lbl3Val.RefreshWindow = Nothing
        Me.lbl3Val.Size = New System.Drawing.Size(207, 19)
        Me.lbl3Val.StopChangeEvent = True
        Me.lbl3Val.TabIndex = 73
        Me.lbl3Val.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lbl3Val.TextIdent = ""
        Me.lbl3Val.TransparentBackground = True
        Me.lbl3Val.UnitNo = -1
        '
        'lbl2Val
        '
        Me.lbl2Val.DataIdent = ""
        Me.lbl2Val.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lbl2Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbl2Val.Location = New System.Drawing.Point(119, 170)
        Me.lbl2Val.Name = "lbl2Val"
        Me.lbl2Val.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lbl2Val.RefreshWindow = Nothing
        Me.lbl2Val.Size = New System.Drawing.Size(207, 19)
        Me.lbl2Val.StopChangeEvent = True
        Me.lbl2Val.TabIndex = 72
        Me.lbl2Val.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lbl2Val.TextIdent = ""
        Me.lbl2Val.TransparentBackground = True
        Me.lbl2Val.UnitNo = -1
        '
        'lbl1Val
        '
        Me.lbl1Val.DataIdent = ""
        Me.lbl1Val.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lbl1Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbl1Val.Location = New System.Drawing.Point(119, 110)
        Me.lbl1Val.Name = "lbl1Val"
        Me.lbl1Val.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lbl1Val.RefreshWindow = Nothing
        Me.lbl1Val.Size = New System.Drawing.Size(207, 19)
        Me.lbl1Val.StopChangeEvent = True
        Me.lbl1Val.TabIndex = 59
        Me.lbl1Val.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lbl1Val.TextIdent = ""
        Me.lbl1Val.TransparentBackground = True
        Me.lbl1Val.UnitNo = -1
        '
        'lbl0Val
        '
        Me.lbl0Val.DataIdent = ""
        Me.lbl0Val.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lbl0Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbl0Val.Location = New System.Drawing.Point(119, 50)
        Me.lbl0Val.Name = "lbl0Val"
        Me.lbl0Val.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lbl0Val.RefreshWindow = Nothing
        Me.lbl0Val.Size = New System.Drawing.Size(207, 19)
        Me.lbl0Val.StopChangeEvent = True
        Me.lbl0Val.TabIndex = 58
        Me.lbl0Val.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lbl0Val.TextIdent = ""
        Me.lbl0Val.TransparentBackground = True
        Me.lbl0Val.UnitNo = -1
        '
        'lblCompared4
        '
        Me.lblCompared4.DataIdent = ""
        Me.lblCompared4.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCompared4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompared4.Location = New System.Drawing.Point(5, 230)
        Me.lblCompared4.Name = "lblCompared4"
        Me.lblCompared4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCompared4.RefreshWindow = Nothing
        Me.lblCompared4.Size = New System.Drawing.Size(108, 20)
        Me.lblCompared4.StopChangeEvent = True
        Me.lblCompared4.TabIndex = 71
        Me.lblCompared4.Text = "照合文字列："
        Me.lblCompared4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCompared4.TextIdent = ""
        Me.lblCompared4.TransparentBackground = True
        Me.lblCompared4.UnitNo = -1
        '
        'lblCompared3
        '
        Me.lblCompared3.DataIdent = ""
        Me.lblCompared3.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCompared3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompared3.Location = New System.Drawing.Point(5, 170)
        Me.lblCompared3.Name = "lblCompared3"
        Me.lblCompared3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCompared3.RefreshWindow = Nothing
        Me.lblCompared3.Size = New System.Drawing.Size(108, 20)
        Me.lblCompared3.StopChangeEvent = True
        Me.lblCompared3.TabIndex = 70
        Me.lblCompared3.Text = "照合文字列："
        Me.lblCompared3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCompared3.TextIdent = ""
        Me.lblCompared3.TransparentBackground = True
        Me.lblCompared3.UnitNo = -1
        '
        'lblCompared2
        '
        Me.lblCompared2.DataIdent = ""
        Me.lblCompared2.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCompared2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompared2.Location = New System.Drawing.Point(5, 110)
        Me.lblCompared2.Name = "lblCompared2"
        Me.lblCompared2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCompared2.RefreshWindow = Nothing
        Me.lblCompared2.Size = New System.Drawing.Size(108, 20)
        Me.lblCompared2.StopChangeEvent = True
        Me.lblCompared2.TabIndex = 69
        Me.lblCompared2.Text = "照合文字列："
        Me.lblCompared2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCompared2.TextIdent = ""
        Me.lblCompared2.TransparentBackground = True
        Me.lblCompared2.UnitNo = -1
        '
        'lblCompared1
        '
        Me.lblCompared1.DataIdent = ""
        Me.lblCompared1.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCompared1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompared1.Location = New System.Drawing.Point(5, 50)
        Me.lblCompared1.Name = "lblCompared1"
        Me.lblCompared1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCompared1.RefreshWindow = Nothing
        Me.lblCompared1.Size = New System.Drawing.Size(108, 20)
        Me.lblCompared1.StopChangeEvent = True
        Me.lblCompared1.TabIndex = 58
        Me.lblCompared1.Text = "照合文字列："
        Me.lblCompared1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCompared1.TextIdent = ""
        Me.lblCompared1.TransparentBackground = True
        Me.lblCompared1.UnitNo = -1
        '
        'LimCompare4
        '
        Me.LimCompare4.ArrayMode = FZ_CustomControl.ARRAYSTYLE.UNIT_TYPE
        Me.LimCompare4.DataIdent = ""
        Me.LimCompare4.DataIdentLow = "unitCompareLow3"
        Me.LimCompare4.DataIdentUpp = "unitCompareUpp3"
        Me.LimCompare4.DataType = FZ_CustomControl.DATATYPE.Double_TYPE
        Me.LimCompare4.DecimalDigits = 0
        Me.LimCompare4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.LimCompare4.Location = New System.Drawing.Point(140, 200)
        Me.LimCompare4.LowValue = 1.0R
        Me.LimCompare4.MaxValue = 3200
        Me.LimCompare4.MinValue = 1
        Me.LimCompare4.Name = "LimCompare4"
        Me.LimCompare4.RefreshWindow = Nothing
        Me.LimCompare4.Size = New System.Drawing.Size(185, 20)
        Me.LimCompare4.StopChangeEvent = True
        Me.LimCompare4.TabIndex = 68
        Me.LimCompare4.Text = "LimitBox4"
        Me.LimCompare4.TextIdent = ""
        Me.LimCompare4.TransparentBackground = True
        Me.LimCompare4.UnitNo = -1
        Me.LimCompare4.UppValue = 3200.0R
        Me.LimCompare4.ZeroPaddingIgnored = False
        '
        'chkCompare4
        '
        Me.chkCompare4.DataIdent = "chkChoose4"
        Me.chkCompare4.DataType = FZ_CustomControl.DATATYPE.Double_TYPE
        Me.chkCompare4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkCompare4.Location = New System.Drawing.Point(3, 200)
        Me.chkCompare4.Name = "chkCompare4"
        Me.chkCompare4.RefreshWindow = Nothing
        Me.chkCompare4.Size = New System.Drawing.Size(134, 21)
        Me.chkCompare4.TabIndex = 67
        Me.chkCompare4.Text = "4行目照合範囲："
        Me.chkCompare4.TextIdent = ""
        Me.chkCompare4.UnitNo = -1
        Me.chkCompare4.ValueOff = 0
        Me.chkCompare4.ValueOn = 1
        '
        'LimCompare3
        '
        Me.LimCompare3.ArrayMode = FZ_CustomControl.ARRAYSTYLE.UNIT_TYPE
        Me.LimCompare3.DataIdent = ""
        Me.LimCompare3.DataIdentLow = "unitCompareLow2"
        Me.LimCompare3.DataIdentUpp = "unitCompareUpp2"
        Me.LimCompare3.DataType = FZ_CustomControl.DATATYPE.Double_TYPE
        Me.LimCompare3.DecimalDigits = 0
        Me.LimCompare3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.LimCompare3.Location = New System.Drawing.Point(140, 140)
        Me.LimCompare3.LowValue = 1.0R
        Me.LimCompare3.MaxValue = 3200
        Me.LimCompare3.MinValue = 1
        Me.LimCompare3.Name = "LimCompare3"
        Me.LimCompare3.RefreshWindow = Nothing
        Me.LimCompare3.Size = New System.Drawing.Size(185, 20)
        Me.LimCompare3.StopChangeEvent = True
        Me.LimCompare3.TabIndex = 66
        Me.LimCompare3.Text = "LimitBox3"
        Me.LimCompare3.TextIdent = ""
        Me.LimCompare3.TransparentBackground = True
        Me.LimCompare3.UnitNo = -1
        Me.LimCompare3.UppValue = 3200.0R
        Me.LimCompare3.ZeroPaddingIgnored = False
        '
        'chkCompare3
        '
        Me.chkCompare3.DataIdent = "chkChoose3"
        Me.chkCompare3.DataType = FZ_CustomControl.DATATYPE.Double_TYPE
        Me.chkCompare3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkCompare3.Location = New System.Drawing.Point(3, 140)
        Me.chkCompare3.Name = "chkCompare3"
        Me.chkCompare3.RefreshWindow = Nothing
        Me.chkCompare3.Size = New System.Drawing.Size(134, 21)
        Me.chkCompare3.TabIndex = 65
        Me.chkCompare3.Text = "3行目照合範囲："
        Me.chkCompare3.TextIdent = ""
        Me.chkCompare3.UnitNo = -1
        Me.chkCompare3.ValueOff = 0
        Me.chkCompare3.ValueOn = 1
        '
        'LimCompare2
        '
        Me.LimCompare2.ArrayMode = FZ_CustomControl.ARRAYSTYLE.UNIT_TYPE
        Me.LimCompare2.DataIdent = ""
        Me.LimCompare2.DataIdentLow = "unitCompareLow1"
        Me.LimCompare2.DataIdentUpp = "unitCompareUpp1"
        Me.LimCompare2.DataType = FZ_CustomControl.DATATYPE.Double_TYPE
        Me.LimCompare2.DecimalDigits = 0
        Me.LimCompare2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.LimCompare2.Location = New System.Drawing.Point(140, 80)
        Me.LimCompare2.LowValue = 1.0R
        Me.LimCompare2.MaxValue = 3200
        Me.LimCompare2.MinValue = 1
        Me.LimCompare2.Name = "LimCompare2"
        Me.LimCompare2.RefreshWindow = Nothing
        Me.LimCompare2.Size = New System.Drawing.Size(185, 20)
        Me.LimCompare2.StopChangeEvent = True
        Me.LimCompare2.TabIndex = 64
        Me.LimCompare2.Text = "LimitBox2"
        Me.LimCompare2.TextIdent = ""
        Me.LimCompare2.TransparentBackground = True
        Me.LimCompare2.UnitNo = -1
        Me.LimCompare2.UppValue = 3200.0R
        Me.LimCompare2.ZeroPaddingIgnored = False
        '
        'chkCompare2
        '
        Me.chkCompare2.DataIdent = "chkChoose2"
        Me.chkCompare2.DataType = FZ_CustomControl.DATATYPE.Double_TYPE
        Me.chkCompare2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkCompare2.Location = New System.Drawing.Point(3, 80)
        Me.chkCompare2.Name = "chkCompare2"
        Me.chkCompare2.RefreshWindow = Nothing
        Me.chkCompare2.Size = New System.Drawing.Size(134, 21)
        Me.chkCompare2.TabIndex = 63
        Me.chkCompare2.Text = "2行目照合範囲："
        Me.chkCompare2.TextIdent = ""
        Me.chkCompare2.UnitNo = -1
        Me.chkCompare2.ValueOff = 0
        Me.chkCompare2.ValueOn = 1
        '
        'LimCompare1
        '
        Me.LimCompare1.ArrayMode = FZ_CustomControl.ARRAYSTYLE.UNIT_TYPE
        Me.LimCompare1.DataIdent = ""
        Me.LimCompare1.DataIdentLow = "unitCompareLow0"
        Me.LimCompare1.DataIdentUpp = "unitCompareUpp0"
        Me.LimCompare1.DataType = FZ_CustomControl.DATATYPE.Double_TYPE
        Me.LimCompare1.DecimalDigits = 0
        Me.LimCompare1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.LimCompare1.Location = New System.Drawing.Point(140, 20)
        Me.LimCompare1.LowValue = 1.0R
        Me.LimCompare1.MaxValue = 3200
        Me.LimCompare1.MinValue = 1
        Me.LimCompare1.Name = "LimCompare1"
        Me.LimCompare1.RefreshWindow = Nothing
        Me.LimCompare1.Size = New System.Drawing.Size(185, 20)
        Me.LimCompare1.StopChangeEvent = True
        Me.LimCompare1.TabIndex = 62
        Me.LimCompare1.Text = "LimitBox1"
        Me.LimCompare1.TextIdent = ""
        Me.LimCompare1.TransparentBackground = True
        Me.LimCompare1.UnitNo = -1
        Me.LimCompare1.UppValue = 3200.0R
        Me.LimCompare1.ZeroPaddingIgnored = False
        '
        'chkCompare1
        '
        Me.chkCompare1.DataIdent = "chkChoose1"
        Me.chkCompare1.DataType = FZ_CustomControl.DATATYPE.Double_TYPE
        Me.chkCompare1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkCompare1.Location = New System.Drawing.Point(3, 20)
        Me.chkCompare1.Name = "chkCompare1"
        Me.chkCompare1.RefreshWindow = Nothing
        Me.chkCompare1.Size = New System.Drawing.Size(134, 21)
        Me.chkCompare1.TabIndex = 61
        Me.chkCompare1.Text = "1行目照合範囲："
        Me.chkCompare1.TextIdent = ""
        Me.chkCompare1.UnitNo = -1
        Me.chkCompare1.ValueOff = 0
        Me.chkCompare1.ValueOn = 1
        '
        'grpCompare
        '
        Me.grpCompare.Controls.Add(Me.btnExpress0)
        Me.grpCompare.Controls.Add(Me.btnExpress3)
        Me.grpCompare.Controls.Add(Me.lblCompare3)
        Me.grpCompare.Controls.Add(Me.lblCompare3Val)
        Me.grpCompare.Controls.Add(Me.lblCompare2Val)
        Me.grpCompare.Controls.Add(Me.lblCompare1Val)
        Me.grpCompare.Controls.Add(Me.lblCompare0Val)
        Me.grpCompare.Controls.Add(Me.txtCompareString3)
        Me.grpCompare.Controls.Add(Me.lblCompare0)
        Me.grpCompare.Controls.Add(Me.btnExpress2)
        Me.grpCompare.Controls.Add(Me.lblCompare1)
        Me.grpCompare.Controls.Add(Me.txtCompareString2)
        Me.grpCompare.Controls.Add(Me.lblCompare2)
        Me.grpCompare.Controls.Add(Me.btnExpress1)
        Me.grpCompare.Controls.Add(Me.txtCompareString0)
        Me.grpCompare.Controls.Add(Me.txtCompareString1)
        Me.grpCompare.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCompare.FrameWidth = 0
        Me.grpCompare.Location = New System.Drawing.Point(3, 25)
        Me.grpCompare.Name = "grpCompare"
        Me.grpCompare.Size = New System.Drawing.Size(332, 315)
        Me.grpCompare.TabIndex = 1
        Me.grpCompare.TextIdent = "compareString"
        Me.grpCompare.TitleColor = System.Drawing.Color.Black
        Me.grpCompare.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpCompare.TitleText = "照合文字列 : "
        Me.grpCompare.TransparentBackground = False
        '
        'btnExpress0
        '
        Me.btnExpress0.BorderColor = System.Drawing.Color.Empty
        Me.btnExpress0.ButtonStyle = FZ_CustomControl.ButtonStyle.ImageMove
        Me.btnExpress0.DataIdent = ""
        Me.btnExpress0.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.btnExpress0.DropDownMenu = Nothing
        Me.btnExpress0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnExpress0.Icon = Nothing
        Me.btnExpress0.IconDisabled = Nothing
        Me.btnExpress0.ImageDisabled = Nothing
        Me.btnExpress0.ImageEnabledOFF = Nothing
        Me.btnExpress0.ImageEnabledON = Nothing
        Me.btnExpress0.Location = New System.Drawing.Point(303, 60)
        Me.btnExpress0.Name = "btnExpress0"
        Me.btnExpress0.RefreshWindow = Nothing
        Me.btnExpress0.Size = New System.Drawing.Size(20, 20)
        Me.btnExpress0.StopChangeEvent = True
        Me.btnExpress0.TabIndex = 69
        Me.btnExpress0.Text = "…"
        Me.btnExpress0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnExpress0.TextIdent = ""
        Me.btnExpress0.TransparentBackground = False
        Me.btnExpress0.UnitNo = -1
        '
        'btnExpress3
        '
        Me.btnExpress3.BorderColor = System.Drawing.Color.Empty
        Me.btnExpress3.ButtonStyle = FZ_CustomControl.ButtonStyle.ImageMove
        Me.btnExpress3.DataIdent = ""
        Me.btnExpress3.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.btnExpress3.DropDownMenu = Nothing
        Me.btnExpress3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnExpress3.Icon = Nothing
        Me.btnExpress3.IconDisabled = Nothing
        Me.btnExpress3.ImageDisabled = Nothing
        Me.btnExpress3.ImageEnabledOFF = Nothing
        Me.btnExpress3.ImageEnabledON = Nothing
        Me.btnExpress3.Location = New System.Drawing.Point(303, 270)
        Me.btnExpress3.Name = "btnExpress3"
        Me.btnExpress3.RefreshWindow = Nothing
        Me.btnExpress3.Size = New System.Drawing.Size(20, 20)
        Me.btnExpress3.StopChangeEvent = True
        Me.btnExpress3.TabIndex = 65
        Me.btnExpress3.Text = "…"
        Me.btnExpress3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnExpress3.TextIdent = ""
        Me.btnExpress3.TransparentBackground = False
        Me.btnExpress3.UnitNo = -1
        '
        'lblCompare3
        '
        Me.lblCompare3.DataIdent = ""
        Me.lblCompare3.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCompare3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompare3.Location = New System.Drawing.Point(15, 235)
        Me.lblCompare3.Name = "lblCompare3"
        Me.lblCompare3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCompare3.RefreshWindow = Nothing
        Me.lblCompare3.Size = New System.Drawing.Size(98, 19)
        Me.lblCompare3.StopChangeEvent = True
        Me.lblCompare3.TabIndex = 33
        Me.lblCompare3.Text = "4行目："
        Me.lblCompare3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCompare3.TextIdent = "string4"
        Me.lblCompare3.TransparentBackground = True
        Me.lblCompare3.UnitNo = -1
        '
        'lblCompare3Val
        '
        Me.lblCompare3Val.DataIdent = ""
        Me.lblCompare3Val.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCompare3Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompare3Val.Location = New System.Drawing.Point(15, 250)
        Me.lblCompare3Val.Name = "lblCompare3Val"
        Me.lblCompare3Val.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCompare3Val.RefreshWindow = Nothing
        Me.lblCompare3Val.Size = New System.Drawing.Size(310, 19)
        Me.lblCompare3Val.StopChangeEvent = True
        Me.lblCompare3Val.TabIndex = 15
        Me.lblCompare3Val.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCompare3Val.TextIdent = ""
        Me.lblCompare3Val.TransparentBackground = True
        Me.lblCompare3Val.UnitNo = -1
        '
        'lblCompare2Val
        '
        Me.lblCompare2Val.DataIdent = ""
        Me.lblCompare2Val.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCompare2Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompare2Val.Location = New System.Drawing.Point(15, 180)
        Me.lblCompare2Val.Name = "lblCompare2Val"
        Me.lblCompare2Val.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCompare2Val.RefreshWindow = Nothing
        Me.lblCompare2Val.Size = New System.Drawing.Size(310, 19)
        Me.lblCompare2Val.StopChangeEvent = True
        Me.lblCompare2Val.TabIndex = 15
        Me.lblCompare2Val.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCompare2Val.TextIdent = ""
        Me.lblCompare2Val.TransparentBackground = True
        Me.lblCompare2Val.UnitNo = -1
        '
        'lblCompare1Val
        '
        Me.lblCompare1Val.DataIdent = ""
        Me.lblCompare1Val.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCompare1Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompare1Val.Location = New System.Drawing.Point(15, 110)
        Me.lblCompare1Val.Name = "lblCompare1Val"
        Me.lblCompare1Val.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCompare1Val.RefreshWindow = Nothing
        Me.lblCompare1Val.Size = New System.Drawing.Size(310, 19)
        Me.lblCompare1Val.StopChangeEvent = True
        Me.lblCompare1Val.TabIndex = 15
        Me.lblCompare1Val.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCompare1Val.TextIdent = ""
        Me.lblCompare1Val.TransparentBackground = True
        Me.lblCompare1Val.UnitNo = -1
        '
        'lblCompare0Val
        '
        Me.lblCompare0Val.DataIdent = ""
        Me.lblCompare0Val.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCompare0Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompare0Val.Location = New System.Drawing.Point(15, 40)
        Me.lblCompare0Val.Name = "lblCompare0Val"
        Me.lblCompare0Val.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCompare0Val.RefreshWindow = Nothing
        Me.lblCompare0Val.Size = New System.Drawing.Size(310, 19)
        Me.lblCompare0Val.StopChangeEvent = True
        Me.lblCompare0Val.TabIndex = 15
        Me.lblCompare0Val.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCompare0Val.TextIdent = ""
        Me.lblCompare0Val.TransparentBackground = True
        Me.lblCompare0Val.UnitNo = -1
        '
        'txtCompareString3
        '
        Me.txtCompareString3.DataIdent = ""
        Me.txtCompareString3.DataType = FZ_CustomControl.DATATYPE.STRING_TYPE
        Me.txtCompareString3.DoSubClass = False
        Me.txtCompareString3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtCompareString3.Location = New System.Drawing.Point(15, 270)
        Me.txtCompareString3.Name = "txtCompareString3"
        Me.txtCompareString3.ReadOnly = True
        Me.txtCompareString3.RefreshWindow = Nothing
        Me.txtCompareString3.Size = New System.Drawing.Size(291, 21)
        Me.txtCompareString3.TabIndex = 64
        Me.txtCompareString3.TextIdent = ""
        Me.txtCompareString3.UnitNo = -1
        '
        'lblCompare0
        '
        Me.lblCompare0.DataIdent = ""
        Me.lblCompare0.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCompare0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompare0.Location = New System.Drawing.Point(15, 25)
        Me.lblCompare0.Name = "lblCompare0"
        Me.lblCompare0.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCompare0.RefreshWindow = Nothing
        Me.lblCompare0.Size = New System.Drawing.Size(98, 19)
        Me.lblCompare0.StopChangeEvent = True
        Me.lblCompare0.TabIndex = 30
        Me.lblCompare0.Text = "1行目："
        Me.lblCompare0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCompare0.TextIdent = "string1"
        Me.lblCompare0.TransparentBackground = True
        Me.lblCompare0.UnitNo = -1
        '
        'btnExpress2
        '
        Me.btnExpress2.BorderColor = System.Drawing.Color.Empty
        Me.btnExpress2.ButtonStyle = FZ_CustomControl.ButtonStyle.ImageMove
        Me.btnExpress2.DataIdent = ""
        Me.btnExpress2.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.btnExpress2.DropDownMenu = Nothing
        Me.btnExpress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnExpress2.Icon = Nothing
        Me.btnExpress2.IconDisabled = Nothing
        Me.btnExpress2.ImageDisabled = Nothing
        Me.btnExpress2.ImageEnabledOFF = Nothing
        Me.btnExpress2.ImageEnabledON = Nothing
        Me.btnExpress2.Location = New System.Drawing.Point(303, 200)
        Me.btnExpress2.Name = "btnExpress2"
        Me.btnExpress2.RefreshWindow = Nothing
        Me.btnExpress2.Size = New System.Drawing.Size(20, 20)
        Me.btnExpress2.StopChangeEvent = True
        Me.btnExpress2.TabIndex = 63
        Me.btnExpress2.Text = "…"
        Me.btnExpress2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnExpress2.TextIdent = ""
        Me.btnExpress2.TransparentBackground = False
        Me.btnExpress2.UnitNo = -1
        '
        'lblCompare1
        '
        Me.lblCompare1.DataIdent = ""
        Me.lblCompare1.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCompare1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompare1.Location = New System.Drawing.Point(15, 95)
        Me.lblCompare1.Name = "lblCompare1"
        Me.lblCompare1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCompare1.RefreshWindow = Nothing
        Me.lblCompare1.Size = New System.Drawing.Size(98, 19)
        Me.lblCompare1.StopChangeEvent = True
        Me.lblCompare1.TabIndex = 31
        Me.lblCompare1.Text = "2行目："
        Me.lblCompare1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCompare1.TextIdent = "string2"
        Me.lblCompare1.TransparentBackground = True
        Me.lblCompare1.UnitNo = -1
        '
        'txtCompareString2
        '
        Me.txtCompareString2.DataIdent = ""
        Me.txtCompareString2.DataType = FZ_CustomControl.DATATYPE.STRING_TYPE
        Me.txtCompareString2.DoSubClass = False
        Me.txtCompareString2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtCompareString2.Location = New System.Drawing.Point(15, 200)
        Me.txtCompareString2.Name = "txtCompareString2"
        Me.txtCompareString2.ReadOnly = True
        Me.txtCompareString2.RefreshWindow = Nothing
        Me.txtCompareString2.Size = New System.Drawing.Size(291, 21)
        Me.txtCompareString2.TabIndex = 62
        Me.txtCompareString2.TextIdent = ""
        Me.txtCompareString2.UnitNo = -1
        '
        'lblCompare2
        '
        Me.lblCompare2.DataIdent = ""
        Me.lblCompare2.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCompare2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompare2.Location = New System.Drawing.Point(15, 165)
        Me.lblCompare2.Name = "lblCompare2"
        Me.lblCompare2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCompare2.RefreshWindow = Nothing
        Me.lblCompare2.Size = New System.Drawing.Size(98, 19)
        Me.lblCompare2.StopChangeEvent = True
        Me.lblCompare2.TabIndex = 32
        Me.lblCompare2.Text = "3行目："
        Me.lblCompare2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCompare2.TextIdent = "string3"
        Me.lblCompare2.TransparentBackground = True
        Me.lblCompare2.UnitNo = -1
        '
        'btnExpress1
        '
        Me.btnExpress1.BorderColor = System.Drawing.Color.Empty
        Me.btnExpress1.ButtonStyle = FZ_CustomControl.ButtonStyle.ImageMove
        Me.btnExpress1.DataIdent = ""
        Me.btnExpress1.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.btnExpress1.DropDownMenu = Nothing
        Me.btnExpress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnExpress1.Icon = Nothing
        Me.btnExpress1.IconDisabled = Nothing
        Me.btnExpress1.ImageDisabled = Nothing
        Me.btnExpress1.ImageEnabledOFF = Nothing
        Me.btnExpress1.ImageEnabledON = Nothing
        Me.btnExpress1.Location = New System.Drawing.Point(303, 130)
        Me.btnExpress1.Name = "btnExpress1"
        Me.btnExpress1.RefreshWindow = Nothing
        Me.btnExpress1.Size = New System.Drawing.Size(20, 20)
        Me.btnExpress1.StopChangeEvent = True
        Me.btnExpress1.TabIndex = 61
        Me.btnExpress1.Text = "…"
        Me.btnExpress1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnExpress1.TextIdent = ""
        Me.btnExpress1.TransparentBackground = False
        Me.btnExpress1.UnitNo = -1
        '
        'txtCompareString0
        '
        Me.txtCompareString0.DataIdent = ""
        Me.txtCompareString0.DataType = FZ_CustomControl.DATATYPE.STRING_TYPE
        Me.txtCompareString0.DoSubClass = False
        Me.txtCompareString0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtCompareString0.Location = New System.Drawing.Point(15, 60)
        Me.txtCompareString0.Name = "txtCompareString0"
        Me.txtCompareString0.ReadOnly = True
        Me.txtCompareString0.RefreshWindow = Nothing
        Me.txtCompareString0.Size = New System.Drawing.Size(291, 21)
        Me.txtCompareString0.TabIndex = 58
        Me.txtCompareString0.TextIdent = ""
        Me.txtCompareString0.UnitNo = -1
        '
        'txtCompareString1
        '
        Me.txtCompareString1.DataIdent = ""
        Me.txtCompareString1.DataType = FZ_CustomControl.DATATYPE.STRING_TYPE
        Me.txtCompareString1.DoSubClass = False
        Me.txtCompareString1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtCompareString1.Location = New System.Drawing.Point(15, 130)
        Me.txtCompareString1.Name = "txtCompareString1"
        Me.txtCompareString1.ReadOnly = True
        Me.txtCompareString1.RefreshWindow = Nothing
        Me.txtCompareString1.Size = New System.Drawing.Size(291, 21)
        Me.txtCompareString1.TabIndex = 60
        Me.txtCompareString1.TextIdent = ""
        Me.txtCompareString1.UnitNo = -1
        '
        'grpJudgeSetting
        '
        Me.grpJudgeSetting.Controls.Add(Me.grpCharaCount)
        Me.grpJudgeSetting.Controls.Add(Me.btnDetailSetJudge)
        Me.grpJudgeSetting.Controls.Add(Me.chkRespectiveSetting)
        Me.grpJudgeSetting.Controls.Add(Me.lblDiff)
        Me.grpJudgeSetting.Controls.Add(Me.lblScore)
        Me.grpJudgeSetting.Controls.Add(Me.valJudgeDiff)
        Me.grpJudgeSetting.Controls.Add(Me.valJudgeScore)
        Me.grpJudgeSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpJudgeSetting.FrameWidth = 2
        Me.grpJudgeSetting.Location = New System.Drawing.Point(13, 5)
        Me.grpJudgeSetting.Name = "grpJudgeSetting"
        Me.grpJudgeSetting.Size = New System.Drawing.Size(341, 110)
        Me.grpJudgeSetting.TabIndex = 2
        Me.grpJudgeSetting.TextIdent = ""
        Me.grpJudgeSetting.TitleColor = System.Drawing.Color.Black
        Me.grpJudgeSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpJudgeSetting.TitleText = "判定条件"
        Me.grpJudgeSetting.TransparentBackground = False
        '
        'grpCharaCount
        '
        Me.grpCharaCount.Controls.Add(Me.lblCharaCount3Val)
        Me.grpCharaCount.Controls.Add(Me.lblCharaCount2Val)
        Me.grpCharaCount.Controls.Add(Me.lblCharaCount1Val)
        Me.grpCharaCount.Controls.Add(Me.lblCharaCount0Val)
        Me.grpCharaCount.Controls.Add(Me.lblCharaCount0)
        Me.grpCharaCount.Controls.Add(Me.limCharaCount0)
        Me.grpCharaCount.Controls.Add(Me.limCharaCount1)
        Me.grpCharaCount.Controls.Add(Me.lblCharaCount1)
        Me.grpCharaCount.Controls.Add(Me.limCharaCount2)
        Me.grpCharaCount.Controls.Add(Me.lblCharaCount2)
        Me.grpCharaCount.Controls.Add(Me.limCharaCount3)
        Me.grpCharaCount.Controls.Add(Me.lblCharaCount3)
        Me.grpCharaCount.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCharaCount.FrameWidth = 0
        Me.grpCharaCount.Location = New System.Drawing.Point(6, 113)
        Me.grpCharaCount.Name = "grpCharaCount"
        Me.grpCharaCount.Size = New System.Drawing.Size(332, 270)
        Me.grpCharaCount.TabIndex = 0
        Me.grpCharaCount.TextIdent = ""
        Me.grpCharaCount.TitleColor = System.Drawing.Color.Black
        Me.grpCharaCount.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpCharaCount.TitleText = "文字数："
        Me.grpCharaCount.TransparentBackground = False
        '
        'lblCharaCount3Val
        '
        Me.lblCharaCount3Val.DataIdent = ""
        Me.lblCharaCount3Val.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCharaCount3Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharaCount3Val.Location = New System.Drawing.Point(150, 218)
        Me.lblCharaCount3Val.Name = "lblCharaCount3Val"
        Me.lblCharaCount3Val.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharaCount3Val.RefreshWindow = Nothing
        Me.lblCharaCount3Val.Size = New System.Drawing.Size(98, 19)
        Me.lblCharaCount3Val.StopChangeEvent = True
        Me.lblCharaCount3Val.TabIndex = 32
        Me.lblCharaCount3Val.Text = "00"
        Me.lblCharaCount3Val.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharaCount3Val.TextIdent = ""
        Me.lblCharaCount3Val.TransparentBackground = True
        Me.lblCharaCount3Val.UnitNo = -1
        '
        'lblCharaCount2Val
        '
        Me.lblCharaCount2Val.DataIdent = ""
        Me.lblCharaCount2Val.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCharaCount2Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharaCount2Val.Location = New System.Drawing.Point(150, 152)
        Me.lblCharaCount2Val.Name = "lblCharaCount2Val"
        Me.lblCharaCount2Val.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharaCount2Val.RefreshWindow = Nothing
        Me.lblCharaCount2Val.Size = New System.Drawing.Size(98, 19)
        Me.lblCharaCount2Val.StopChangeEvent = True
        Me.lblCharaCount2Val.TabIndex = 33
        Me.lblCharaCount2Val.Text = "00"
        Me.lblCharaCount2Val.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharaCount2Val.TextIdent = ""
        Me.lblCharaCount2Val.TransparentBackground = True
        Me.lblCharaCount2Val.UnitNo = -1
        '
        'lblCharaCount1Val
        '
        Me.lblCharaCount1Val.DataIdent = ""
        Me.lblCharaCount1Val.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCharaCount1Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharaCount1Val.Location = New System.Drawing.Point(150, 86)
        Me.lblCharaCount1Val.Name = "lblCharaCount1Val"
        Me.lblCharaCount1Val.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharaCount1Val.RefreshWindow = Nothing
        Me.lblCharaCount1Val.Size = New System.Drawing.Size(98, 19)
        Me.lblCharaCount1Val.StopChangeEvent = True
        Me.lblCharaCount1Val.TabIndex = 30
        Me.lblCharaCount1Val.Text = "00"
        Me.lblCharaCount1Val.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharaCount1Val.TextIdent = ""
        Me.lblCharaCount1Val.TransparentBackground = True
        Me.lblCharaCount1Val.UnitNo = -1
        '
        'lblCharaCount0Val
        '
        Me.lblCharaCount0Val.DataIdent = ""
        Me.lblCharaCount0Val.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCharaCount0Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharaCount0Val.Location = New System.Drawing.Point(150, 20)
        Me.lblCharaCount0Val.Name = "lblCharaCount0Val"
        Me.lblCharaCount0Val.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharaCount0Val.RefreshWindow = Nothing
        Me.lblCharaCount0Val.Size = New System.Drawing.Size(98, 19)
        Me.lblCharaCount0Val.StopChangeEvent = True
        Me.lblCharaCount0Val.TabIndex = 31
        Me.lblCharaCount0Val.Text = "00"
        Me.lblCharaCount0Val.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharaCount0Val.TextIdent = ""
        Me.lblCharaCount0Val.TransparentBackground = True
        Me.lblCharaCount0Val.UnitNo = -1
        '
        'lblCharaCount0
        '
        Me.lblCharaCount0.DataIdent = ""
        Me.lblCharaCount0.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCharaCount0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharaCount0.Location = New System.Drawing.Point(18, 20)
        Me.lblCharaCount0.Name = "lblCharaCount0"
        Me.lblCharaCount0.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharaCount0.RefreshWindow = Nothing
        Me.lblCharaCount0.Size = New System.Drawing.Size(98, 19)
        Me.lblCharaCount0.StopChangeEvent = True
        Me.lblCharaCount0.TabIndex = 15
        Me.lblCharaCount0.Text = "1行目："
        Me.lblCharaCount0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharaCount0.TextIdent = ""
        Me.lblCharaCount0.TransparentBackground = True
        Me.lblCharaCount0.UnitNo = -1
        '
        'limCharaCount0
        '
        Me.limCharaCount0.ArrayMode = FZ_CustomControl.ARRAYSTYLE.UNIT_TYPE
        Me.limCharaCount0.DataIdent = ""
        Me.limCharaCount0.DataIdentLow = "lowerCharacterCount0"
        Me.limCharaCount0.DataIdentUpp = "upperCharacterCount0"
        Me.limCharaCount0.DataType = FZ_CustomControl.DATATYPE.Double_TYPE
        Me.limCharaCount0.DecimalDigits = 0
        Me.limCharaCount0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.limCharaCount0.Location = New System.Drawing.Point(126, 45)
        Me.limCharaCount0.LowValue = 1.0R
        Me.limCharaCount0.MaxValue = 32
        Me.limCharaCount0.MinValue = 1
        Me.limCharaCount0.Name = "limCharaCount0"
        Me.limCharaCount0.RefreshWindow = Nothing
        Me.limCharaCount0.Size = New System.Drawing.Size(200, 20)
        Me.limCharaCount0.StopChangeEvent = True
        Me.limCharaCount0.TabIndex = 23
        Me.limCharaCount0.Text = "LimitBox1"
        Me.limCharaCount0.TextIdent = ""
        Me.limCharaCount0.TransparentBackground = True
        Me.limCharaCount0.UnitNo = -1
        Me.limCharaCount0.UppValue = 32.0R
        Me.limCharaCount0.ZeroPaddingIgnored = False
        '
        'limCharaCount1
        '
        Me.limCharaCount1.ArrayMode = FZ_CustomControl.ARRAYSTYLE.UNIT_TYPE
        Me.limCharaCount1.DataIdent = ""
        Me.limCharaCount1.DataIdentLow = "lowerCharacterCount1"
        Me.limCharaCount1.DataIdentUpp = "upperCharacterCount1"
        Me.limCharaCount1.DataType = FZ_CustomControl.DATATYPE.Double_TYPE
        Me.limCharaCount1.DecimalDigits = 0
        Me.limCharaCount1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.limCharaCount1.Location = New System.Drawing.Point(126, 111)
        Me.limCharaCount1.LowValue = 1.0R
        Me.limCharaCount1.MaxValue = 32
        Me.limCharaCount1.MinValue = 1
        Me.limCharaCount1.Name = "limCharaCount1"
        Me.limCharaCount1.RefreshWindow = Nothing
        Me.limCharaCount1.Size = New System.Drawing.Size(200, 20)
        Me.limCharaCount1.StopChangeEvent = True
        Me.limCharaCount1.TabIndex = 25
        Me.limCharaCount1.Text = "LimitBox2"
        Me.limCharaCount1.TextIdent = ""
        Me.limCharaCount1.TransparentBackground = True
        Me.limCharaCount1.UnitNo = -1
        Me.limCharaCount1.UppValue = 32.0R
        Me.limCharaCount1.ZeroPaddingIgnored = False
        '
        'lblCharaCount1
        '
        Me.lblCharaCount1.DataIdent = ""
        Me.lblCharaCount1.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCharaCount1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharaCount1.Location = New System.Drawing.Point(18, 86)
        Me.lblCharaCount1.Name = "lblCharaCount1"
        Me.lblCharaCount1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharaCount1.RefreshWindow = Nothing
        Me.lblCharaCount1.Size = New System.Drawing.Size(98, 19)
        Me.lblCharaCount1.StopChangeEvent = True
        Me.lblCharaCount1.TabIndex = 16
        Me.lblCharaCount1.Text = "2行目："
        Me.lblCharaCount1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharaCount1.TextIdent = ""
        Me.lblCharaCount1.TransparentBackground = True
        Me.lblCharaCount1.UnitNo = -1
        '
        'limCharaCount2
        '
        Me.limCharaCount2.ArrayMode = FZ_CustomControl.ARRAYSTYLE.UNIT_TYPE
        Me.limCharaCount2.DataIdent = ""
        Me.limCharaCount2.DataIdentLow = "lowerCharacterCount2"
        Me.limCharaCount2.DataIdentUpp = "upperCharacterCount2"
        Me.limCharaCount2.DataType = FZ_CustomControl.DATATYPE.Double_TYPE
        Me.limCharaCount2.DecimalDigits = 0
        Me.limCharaCount2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.limCharaCount2.Location = New System.Drawing.Point(126, 177)
        Me.limCharaCount2.LowValue = 1.0R
        Me.limCharaCount2.MaxValue = 32
        Me.limCharaCount2.MinValue = 1
        Me.limCharaCount2.Name = "limCharaCount2"
        Me.limCharaCount2.RefreshWindow = Nothing
        Me.limCharaCount2.Size = New System.Drawing.Size(200, 20)
        Me.limCharaCount2.StopChangeEvent = True
        Me.limCharaCount2.TabIndex = 27
        Me.limCharaCount2.Text = "LimitBox3"
        Me.limCharaCount2.TextIdent = ""
        Me.limCharaCount2.TransparentBackground = True
        Me.limCharaCount2.UnitNo = -1
        Me.limCharaCount2.UppValue = 32.0R
        Me.limCharaCount2.ZeroPaddingIgnored = False
        '
        'lblCharaCount2
        '
        Me.lblCharaCount2.DataIdent = ""
        Me.lblCharaCount2.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCharaCount2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharaCount2.Location = New System.Drawing.Point(18, 152)
        Me.lblCharaCount2.Name = "lblCharaCount2"
        Me.lblCharaCount2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharaCount2.RefreshWindow = Nothing
        Me.lblCharaCount2.Size = New System.Drawing.Size(98, 19)
        Me.lblCharaCount2.StopChangeEvent = True
        Me.lblCharaCount2.TabIndex = 17
        Me.lblCharaCount2.Text = "3行目："
        Me.lblCharaCount2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharaCount2.TextIdent = ""
        Me.lblCharaCount2.TransparentBackground = True
        Me.lblCharaCount2.UnitNo = -1
        '
        'limCharaCount3
        '
        Me.limCharaCount3.ArrayMode = FZ_CustomControl.ARRAYSTYLE.UNIT_TYPE
        Me.limCharaCount3.DataIdent = ""
        Me.limCharaCount3.DataIdentLow = "lowerCharacterCount3"
        Me.limCharaCount3.DataIdentUpp = "upperCharacterCount3"
        Me.limCharaCount3.DataType = FZ_CustomControl.DATATYPE.Double_TYPE
        Me.limCharaCount3.DecimalDigits = 0
        Me.limCharaCount3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.limCharaCount3.Location = New System.Drawing.Point(126, 243)
        Me.limCharaCount3.LowValue = 1.0R
        Me.limCharaCount3.MaxValue = 32
        Me.limCharaCount3.MinValue = 1
        Me.limCharaCount3.Name = "limCharaCount3"
        Me.limCharaCount3.RefreshWindow = Nothing
        Me.limCharaCount3.Size = New System.Drawing.Size(200, 20)
        Me.limCharaCount3.StopChangeEvent = True
        Me.limCharaCount3.TabIndex = 29
        Me.limCharaCount3.Text = "LimitBox4"
        Me.limCharaCount3.TextIdent = ""
        Me.limCharaCount3.TransparentBackground = True
        Me.limCharaCount3.UnitNo = -1
        Me.limCharaCount3.UppValue = 32.0R
        Me.limCharaCount3.ZeroPaddingIgnored = False
        '
        'lblCharaCount3
        '
        Me.lblCharaCount3.DataIdent = ""
        Me.lblCharaCount3.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblCharaCount3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharaCount3.Location = New System.Drawing.Point(18, 218)
        Me.lblCharaCount3.Name = "lblCharaCount3"
        Me.lblCharaCount3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharaCount3.RefreshWindow = Nothing
        Me.lblCharaCount3.Size = New System.Drawing.Size(98, 19)
        Me.lblCharaCount3.StopChangeEvent = True
        Me.lblCharaCount3.TabIndex = 18
        Me.lblCharaCount3.Text = "4行目："
        Me.lblCharaCount3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharaCount3.TextIdent = ""
        Me.lblCharaCount3.TransparentBackground = True
        Me.lblCharaCount3.UnitNo = -1
        '
        'btnDetailSetJudge
        '
        Me.btnDetailSetJudge.BorderColor = System.Drawing.Color.Empty
        Me.btnDetailSetJudge.ButtonStyle = FZ_CustomControl.ButtonStyle.ImageMove
        Me.btnDetailSetJudge.DataIdent = ""
        Me.btnDetailSetJudge.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.btnDetailSetJudge.DropDownMenu = Nothing
        Me.btnDetailSetJudge.Enabled = False
        Me.btnDetailSetJudge.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnDetailSetJudge.Icon = Nothing
        Me.btnDetailSetJudge.IconDisabled = Nothing
        Me.btnDetailSetJudge.ImageDisabled = Nothing
        Me.btnDetailSetJudge.ImageEnabledOFF = Nothing
        Me.btnDetailSetJudge.ImageEnabledON = Nothing
        Me.btnDetailSetJudge.Location = New System.Drawing.Point(235, 20)
        Me.btnDetailSetJudge.Name = "btnDetailSetJudge"
        Me.btnDetailSetJudge.RefreshWindow = Nothing
        Me.btnDetailSetJudge.Size = New System.Drawing.Size(87, 21)
        Me.btnDetailSetJudge.StopChangeEvent = True
        Me.btnDetailSetJudge.TabIndex = 20
        Me.btnDetailSetJudge.Text = "詳細設定"
        Me.btnDetailSetJudge.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDetailSetJudge.TextIdent = ""
        Me.btnDetailSetJudge.TransparentBackground = True
        Me.btnDetailSetJudge.UnitNo = -1
        '
        'chkRespectiveSetting
        '
        Me.chkRespectiveSetting.DataIdent = "respectiveSetting"
        Me.chkRespectiveSetting.DataType = FZ_CustomControl.DATATYPE.Double_TYPE
        Me.chkRespectiveSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkRespectiveSetting.Location = New System.Drawing.Point(8, 20)
        Me.chkRespectiveSetting.Name = "chkRespectiveSetting"
        Me.chkRespectiveSetting.RefreshWindow = Nothing
        Me.chkRespectiveSetting.Size = New System.Drawing.Size(179, 21)
        Me.chkRespectiveSetting.TabIndex = 19
        Me.chkRespectiveSetting.Text = "類似度安定度個別設定"
        Me.chkRespectiveSetting.TextIdent = ""
        Me.chkRespectiveSetting.UnitNo = -1
        Me.chkRespectiveSetting.ValueOff = 0
        Me.chkRespectiveSetting.ValueOn = 1
        '
        'lblDiff
        '
        Me.lblDiff.DataIdent = ""
        Me.lblDiff.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblDiff.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDiff.Location = New System.Drawing.Point(8, 83)
        Me.lblDiff.Name = "lblDiff"
        Me.lblDiff.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDiff.RefreshWindow = Nothing
        Me.lblDiff.Size = New System.Drawing.Size(133, 20)
        Me.lblDiff.StopChangeEvent = True
        Me.lblDiff.TabIndex = 17
        Me.lblDiff.Text = "安定度："
        Me.lblDiff.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDiff.TextIdent = ""
        Me.lblDiff.TransparentBackground = True
        Me.lblDiff.UnitNo = -1
        '
        'lblScore
        '
        Me.lblScore.DataIdent = ""
        Me.lblScore.DataType = FZ_CustomControl.DATATYPE.ALNUM_TYPE
        Me.lblScore.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblScore.Location = New System.Drawing.Point(8, 53)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblScore.RefreshWindow = Nothing
        Me.lblScore.Size = New System.Drawing.Size(166, 20)
        Me.lblScore.StopChangeEvent = True
        Me.lblScore.TabIndex = 16
        Me.lblScore.Text = "類似度："
        Me.lblScore.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblScore.TextIdent = ""
        Me.lblScore.TransparentBackground = True
        Me.lblScore.UnitNo = -1
        '
        'valJudgeDiff
        '
        Me.valJudgeDiff.AdjustMode = FZ_CustomControl.ARRAYSTYLE.UNIT_TYPE
        Me.valJudgeDiff.DataIdent = "judgeDiff"
        Me.valJudgeDiff.DataType = FZ_CustomControl.DATATYPE.Double_TYPE
        Me.valJudgeDiff.DecimalDigits = 3
        Me.valJudgeDiff.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valJudgeDiff.Interval = 100
        Me.valJudgeDiff.Location = New System.Drawing.Point(180, 78)
        Me.valJudgeDiff.MaxValue = 100.0R
        Me.valJudgeDiff.MinValue = 0
        Me.valJudgeDiff.Name = "valJudgeDiff"
        Me.valJudgeDiff.PushChange = 1.0R
        Me.valJudgeDiff.PushMargin = 500
        Me.valJudgeDiff.RefreshWindow = Nothing
        Me.valJudgeDiff.Size = New System.Drawing.Size(150, 25)
        Me.valJudgeDiff.StopChangeEvent = True
        Me.valJudgeDiff.TabIndex = 15
        Me.valJudgeDiff.Text = "ValueSetControl2"
        Me.valJudgeDiff.TextIdent = ""
        Me.valJudgeDiff.TransparentBackground = True
        Me.valJudgeDiff.UnitNo = -1
        Me.valJudgeDiff.Value = 0.0R
        '
        'valJudgeScore
        '
        Me.valJudgeScore.AdjustMode = FZ_CustomControl.ARRAYSTYLE.UNIT_TYPE
        Me.valJudgeScore.DataIdent = "judgeScore"
        Me.valJudgeScore.DataType = FZ_CustomControl.DATATYPE.Double_TYPE
        Me.valJudgeScore.DecimalDigits = 3
        Me.valJudgeScore.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valJudgeScore.Interval = 100
        Me.valJudgeScore.Location = New System.Drawing.Point(180, 48)
        Me.valJudgeScore.MaxValue = 100.0R
        Me.valJudgeScore.MinValue = 0
        Me.valJudgeScore.Name = "valJudgeScore"
        Me.valJudgeScore.PushChange = 1.0R
        Me.valJudgeScore.PushMargin = 500
        Me.valJudgeScore.RefreshWindow = Nothing
        Me.valJudgeScore.Size = New System.Drawing.Size(150, 25)
        Me.valJudgeScore.StopChangeEvent = True
        Me.valJudgeScore.TabIndex = 14
        Me.valJudgeScore.Text = "ValueSetControl1"
        Me.valJudgeScore.TextIdent = ""
        Me.valJudgeScore.TransparentBackground = True
        Me.valJudgeScore.UnitNo = -1
        Me.valJudgeScore.Value = 0.0R
        '
        'NonstopForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(398, 575)
        Me.ControlBox = False
        Me.Controls.Add(Me.tcNonstop)
        Me.Controls.Add(Me.tsbNonstop)
        Me.Name = "NonstopForm"
        Me.tcNonstop.ResumeLayout(False)
        Me.tabMenu1.ResumeLayout(False)
        Me.grpRespectiveSetting.ResumeLayout(False)
        Me.grpCompareSetting.ResumeLayout(False)
        Me.grpUnitSetting.ResumeLayout(False)
        Me.grpCompare.ResumeLayout(False)
        Me.grpCompare.PerformLayout()
        Me.grpJudgeSetting.ResumeLayout(False)
        Me.grpCharaCount.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents tsbNonstop As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNonstop As System.Windows.Forms.TabControl
    Friend WithEvents tabMenu1 As System.Windows.Forms.TabPage
    Friend WithEvents grpJudgeSetting As FZ_CustomControl.GroupPanel
    Friend WithEvents grpCharaCount As FZ_CustomControl.GroupPanel
    Friend WithEvents lblCharaCount0 As FZ_CustomControl.LabelEx
    Friend WithEvents limCharaCount0 As FZ_CustomControl.LimitBox
    Friend WithEvents limCharaCount1 As FZ_CustomControl.LimitBox
    Friend WithEvents lblCharaCount1 As FZ_CustomControl.LabelEx
    Friend WithEvents limCharaCount2 As FZ_CustomControl.LimitBox
    Friend WithEvents lblCharaCount2 As FZ_CustomControl.LabelEx
    Friend WithEvents limCharaCount3 As FZ_CustomControl.LimitBox
    Friend WithEvents lblCharaCount3 As FZ_CustomControl.LabelEx
    Friend WithEvents btnDetailSetJudge As FZ_CustomControl.ImageButton
    Friend WithEvents chkRespectiveSetting As FZ_CustomControl.CheckBoxEx
    Friend WithEvents lblDiff As FZ_CustomControl.LabelEx
    Friend WithEvents lblScore As FZ_CustomControl.LabelEx
    Friend WithEvents valJudgeDiff As FZ_CustomControl.ValueSetControl
    Friend WithEvents valJudgeScore As FZ_CustomControl.ValueSetControl
    Friend WithEvents grpRespectiveSetting As FZ_CustomControl.GroupPanel
    Friend WithEvents listParam As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnDetailJudgeBack As FZ_CustomControl.ImageButton
    Friend WithEvents valRespectiveDiff As FZ_CustomControl.ValueSetControl
    Friend WithEvents valRespectiveScore As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblRespectiveDiff As FZ_CustomControl.LabelEx
    Friend WithEvents lblRespectiveScore As FZ_CustomControl.LabelEx
    Friend WithEvents lblCharacter As FZ_CustomControl.LabelEx
    Friend WithEvents chkAllSet As FZ_CustomControl.CheckBoxEx
    Friend WithEvents lblCharaCount3Val As FZ_CustomControl.LabelEx
    Friend WithEvents lblCharaCount2Val As FZ_CustomControl.LabelEx
    Friend WithEvents lblCharaCount1Val As FZ_CustomControl.LabelEx
    Friend WithEvents lblCharaCount0Val As FZ_CustomControl.LabelEx
    Friend WithEvents grpCompareSetting As FZ_CustomControl.GroupPanel
    Friend WithEvents grpUnitSetting As FZ_CustomControl.GroupPanel
    Friend WithEvents lbl3Val As FZ_CustomControl.LabelEx
    Friend WithEvents lbl2Val As FZ_CustomControl.LabelEx
    Friend WithEvents lbl1Val As FZ_CustomControl.LabelEx
    Friend WithEvents lbl0Val As FZ_CustomControl.LabelEx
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
    Friend WithEvents LimCompare1 As FZ_CustomControl.LimitBox
    Friend WithEvents chkCompare1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents grpCompare As FZ_CustomControl.GroupPanel
    Friend WithEvents btnExpress0 As FZ_CustomControl.ImageButton
    Friend WithEvents btnExpress3 As FZ_CustomControl.ImageButton
    Friend WithEvents lblCompare3 As FZ_CustomControl.LabelEx
    Friend WithEvents lblCompare3Val As FZ_CustomControl.LabelEx
    Friend WithEvents lblCompare2Val As FZ_CustomControl.LabelEx
    Friend WithEvents lblCompare1Val As FZ_CustomControl.LabelEx
    Friend WithEvents lblCompare0Val As FZ_CustomControl.LabelEx
    Friend WithEvents txtCompareString3 As FZ_CustomControl.TextBoxEx
    Friend WithEvents lblCompare0 As FZ_CustomControl.LabelEx
    Friend WithEvents btnExpress2 As FZ_CustomControl.ImageButton
    Friend WithEvents lblCompare1 As FZ_CustomControl.LabelEx
    Friend WithEvents txtCompareString2 As FZ_CustomControl.TextBoxEx
    Friend WithEvents lblCompare2 As FZ_CustomControl.LabelEx
    Friend WithEvents btnExpress1 As FZ_CustomControl.ImageButton
    Friend WithEvents txtCompareString0 As FZ_CustomControl.TextBoxEx
    Friend WithEvents txtCompareString1 As FZ_CustomControl.TextBoxEx
End Class
