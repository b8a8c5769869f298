Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    '-----------------------------------------------------------------------
    ' フォーム デザイナーで必要です。
    '-----------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.grpCheckMode.Controls.Add(Me.rdoStringAndCount)
        Me.grpCheckMode.Controls.Add(Me.rdoStringOnly)
        Me.grpCheckMode.Controls.Add(Me.rdoCompare)
        Me.grpCheckMode.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCheckMode.FrameWidth = 2
        Me.grpCheckMode.Location = New System.Drawing.Point(6, 5)
        Me.grpCheckMode.Name = "grpCheckMode"
        Me.grpCheckMode.Size = New System.Drawing.Size(361, 103)
        Me.grpCheckMode.TabIndex = 55
        Me.grpCheckMode.TextIdent = "InspectPara"
        Me.grpCheckMode.TitleColor = System.Drawing.Color.Black
        Me.grpCheckMode.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpCheckMode.TitleText = "検査条件"
        Me.grpCheckMode.TransparentBackground = False
        '
        'lblCheckMode
        '
        Me.lblCheckMode.DataIdent = ""
        Me.lblCheckMode.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lblCheckMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCheckMode.Location = New System.Drawing.Point(8, 23)
        Me.lblCheckMode.Name = "lblCheckMode"
        Me.lblCheckMode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCheckMode.RefreshWindow = Nothing
        Me.lblCheckMode.Size = New System.Drawing.Size(131, 18)
        Me.lblCheckMode.StopChangeEvent = True
        Me.lblCheckMode.TabIndex = 13
        Me.lblCheckMode.Text = "検査モード: "
        Me.lblCheckMode.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCheckMode.TextIdent = "InspectMode"
        Me.lblCheckMode.TransparentBackground = True
        Me.lblCheckMode.UnitNo = -1
        '
        'rdoStringAndCount
        '
        Me.rdoStringAndCount.DataIdent = "checkMode"
        Me.rdoStringAndCount.DataType = FZ_CustomControl.DATATYPE.DATA_INT
        Me.rdoStringAndCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoStringAndCount.Location = New System.Drawing.Point(151, 47)
        Me.rdoStringAndCount.Name = "rdoStringAndCount"
        Me.rdoStringAndCount.RefreshWindow = Nothing
        Me.rdoStringAndCount.Size = New System.Drawing.Size(170, 21)
        Me.rdoStringAndCount.TabIndex = 12
        Me.rdoStringAndCount.Text = "文字読取+文字数検査"
        Me.rdoStringAndCount.TextIdent = "InspectMode1"
        Me.rdoStringAndCount.TransparentBackground = True
        Me.rdoStringAndCount.UnitNo = -1
        Me.rdoStringAndCount.Value = 1
        '
        'rdoStringOnly
        '
        Me.rdoStringOnly.Checked = True
        Me.rdoStringOnly.DataIdent = "checkMode"
        Me.rdoStringOnly.DataType = FZ_CustomControl.DATATYPE.DATA_INT
        Me.rdoStringOnly.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoStringOnly.Location = New System.Drawing.Point(151, 20)
        Me.rdoStringOnly.Name = "rdoStringOnly"
        Me.rdoStringOnly.RefreshWindow = Nothing
        Me.rdoStringOnly.Size = New System.Drawing.Size(170, 21)
        Me.rdoStringOnly.TabIndex = 11
        Me.rdoStringOnly.TabStop = True
        Me.rdoStringOnly.Text = "文字読取のみ"
        Me.rdoStringOnly.TextIdent = "InspectMode0"
        Me.rdoStringOnly.TransparentBackground = True
        Me.rdoStringOnly.UnitNo = -1
        Me.rdoStringOnly.Value = 0
        '
        'rdoCompare
        '
        Me.rdoCompare.DataIdent = "checkMode"
        Me.rdoCompare.DataType = FZ_CustomControl.DATATYPE.DATA_INT
        Me.rdoCompare.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoCompare.Location = New System.Drawing.Point(151, 74)
        Me.rdoCompare.Name = "rdoCompare"
        Me.rdoCompare.RefreshWindow = Nothing
        Me.rdoCompare.Size = New System.Drawing.Size(170, 21)
        Me.rdoCompare.TabIndex = 10
        Me.rdoCompare.Text = "文字照合"
        Me.rdoCompare.TextIdent = "InspectMode2"
        Me.rdoCompare.TransparentBackground = True
        Me.rdoCompare.UnitNo = -1
        Me.rdoCompare.Value = 2
        '
        'grpJudgeSetting
        '
        Me.grpJudgeSetting.Controls.Add(Me.btnDetailSetJudge)
        Me.grpJudgeSetting.Controls.Add(Me.chkRespectiveSetting)
        Me.grpJudgeSetting.Controls.Add(Me.lblDiff)
        Me.grpJudgeSetting.Controls.Add(Me.lblScore)
        Me.grpJudgeSetting.Controls.Add(Me.valJudgeDiff)
        Me.grpJudgeSetting.Controls.Add(Me.valJudgeScore)
        Me.grpJudgeSetting.Controls.Add(Me.grpCharaCount)
        Me.grpJudgeSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpJudgeSetting.FrameWidth = 2
        Me.grpJudgeSetting.Location = New System.Drawing.Point(6, 141)
        Me.grpJudgeSetting.Name = "grpJudgeSetting"
        Me.grpJudgeSetting.Size = New System.Drawing.Size(361, 113)
        Me.grpJudgeSetting.TabIndex = 56
        Me.grpJudgeSetting.TextIdent = "JudgePara"
        Me.grpJudgeSetting.TitleColor = System.Drawing.Color.Black
        Me.grpJudgeSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpJudgeSetting.TitleText = "判定条件"
        Me.grpJudgeSetting.TransparentBackground = False
        '
        'btnDetailSetJudge
        '
        Me.btnDetailSetJudge.BorderColor = System.Drawing.Color.Empty
        Me.btnDetailSetJudge.ButtonStyle = FZ_CustomControl.ButtonStyle.ImageBin
        Me.btnDetailSetJudge.DataIdent = ""
        Me.btnDetailSetJudge.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.btnDetailSetJudge.DropDownMenu = Nothing
        Me.btnDetailSetJudge.Enabled = False
        Me.btnDetailSetJudge.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnDetailSetJudge.Icon = Nothing
        Me.btnDetailSetJudge.IconDisabled = Nothing
        Me.btnDetailSetJudge.ImageDisabled = Nothing
        Me.btnDetailSetJudge.ImageEnabledOFF = Nothing
        Me.btnDetailSetJudge.ImageEnabledON = Nothing
        Me.btnDetailSetJudge.Location = New System.Drawing.Point(235, 22)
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
        Me.chkRespectiveSetting.DataType = FZ_CustomControl.DATATYPE.DATA_INT
        Me.chkRespectiveSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkRespectiveSetting.Location = New System.Drawing.Point(8, 23)
        Me.chkRespectiveSetting.Name = "chkRespectiveSetting"
        Me.chkRespectiveSetting.RefreshWindow = Nothing
        Me.chkRespectiveSetting.Size = New System.Drawing.Size(179, 21)
        Me.chkRespectiveSetting.TabIndex = 19
        Me.chkRespectiveSetting.Text = "類似度安定度個別設定"
        Me.chkRespectiveSetting.TextIdent = "IndividualSimSetting"
        Me.chkRespectiveSetting.UnitNo = -1
        Me.chkRespectiveSetting.ValueOff = 0
        Me.chkRespectiveSetting.ValueOn = 1
        '
        'lblDiff
        '
        Me.lblDiff.DataIdent = ""
        Me.lblDiff.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lblDiff.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDiff.Location = New System.Drawing.Point(8, 87)
        Me.lblDiff.Name = "lblDiff"
        Me.lblDiff.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDiff.RefreshWindow = Nothing
        Me.lblDiff.Size = New System.Drawing.Size(166, 20)
        Me.lblDiff.StopChangeEvent = True
        Me.lblDiff.TabIndex = 17
        Me.lblDiff.Text = "安定度："
        Me.lblDiff.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDiff.TextIdent = "Stability"
        Me.lblDiff.TransparentBackground = True
        Me.lblDiff.UnitNo = -1
        '
        'lblScore
        '
        Me.lblScore.DataIdent = ""
        Me.lblScore.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lblScore.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblScore.Location = New System.Drawing.Point(8, 56)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblScore.RefreshWindow = Nothing
        Me.lblScore.Size = New System.Drawing.Size(166, 20)
        Me.lblScore.StopChangeEvent = True
        Me.lblScore.TabIndex = 16
        Me.lblScore.Text = "類似度："
        Me.lblScore.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblScore.TextIdent = "Similarity"
        Me.lblScore.TransparentBackground = True
        Me.lblScore.UnitNo = -1
        '
        'valJudgeDiff
        '
        Me.valJudgeDiff.AdjustMode = FZ_CustomControl.ARRAYSTYLE.SELECT_HORIZON
        Me.valJudgeDiff.DataIdent = "judgeDiff"
        Me.valJudgeDiff.DataType = FZ_CustomControl.DATATYPE.DATA_INT
        Me.valJudgeDiff.DecimalDigits = 0
        Me.valJudgeDiff.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valJudgeDiff.Interval = 100
        Me.valJudgeDiff.Location = New System.Drawing.Point(198, 83)
        Me.valJudgeDiff.MaxValue = 100.0R
        Me.valJudgeDiff.MinValue = 0.0R
        Me.valJudgeDiff.Name = "valJudgeDiff"
        Me.valJudgeDiff.PushChange = 1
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
        Me.valJudgeScore.AdjustMode = FZ_CustomControl.ARRAYSTYLE.SELECT_HORIZON
        Me.valJudgeScore.DataIdent = "judgeScore"
        Me.valJudgeScore.DataType = FZ_CustomControl.DATATYPE.DATA_INT
        Me.valJudgeScore.DecimalDigits = 0
        Me.valJudgeScore.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valJudgeScore.Interval = 100
        Me.valJudgeScore.Location = New System.Drawing.Point(198, 51)
        Me.valJudgeScore.MaxValue = 100.0R
        Me.valJudgeScore.MinValue = 0.0R
        Me.valJudgeScore.Name = "valJudgeScore"
        Me.valJudgeScore.PushChange = 1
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
        Me.grpCharaCount.Size = New System.Drawing.Size(332, 290)
        Me.grpCharaCount.TabIndex = 21
        Me.grpCharaCount.TextIdent = "StringLength"
        Me.grpCharaCount.TitleColor = System.Drawing.Color.Black
        Me.grpCharaCount.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpCharaCount.TitleText = "文字数："
        Me.grpCharaCount.TransparentBackground = False
        '
        'lblCharaCount3Val
        '
        Me.lblCharaCount3Val.DataIdent = ""
        Me.lblCharaCount3Val.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lblCharaCount3Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharaCount3Val.Location = New System.Drawing.Point(150, 240)
        Me.lblCharaCount3Val.Name = "lblCharaCount3Val"
        Me.lblCharaCount3Val.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharaCount3Val.RefreshWindow = Nothing
        Me.lblCharaCount3Val.Size = New System.Drawing.Size(98, 19)
        Me.lblCharaCount3Val.StopChangeEvent = True
        Me.lblCharaCount3Val.TabIndex = 15
        Me.lblCharaCount3Val.Text = "00"
        Me.lblCharaCount3Val.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharaCount3Val.TextIdent = ""
        Me.lblCharaCount3Val.TransparentBackground = True
        Me.lblCharaCount3Val.UnitNo = -1
        '
        'lblCharaCount2Val
        '
        Me.lblCharaCount2Val.DataIdent = ""
        Me.lblCharaCount2Val.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lblCharaCount2Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharaCount2Val.Location = New System.Drawing.Point(150, 170)
        Me.lblCharaCount2Val.Name = "lblCharaCount2Val"
        Me.lblCharaCount2Val.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharaCount2Val.RefreshWindow = Nothing
        Me.lblCharaCount2Val.Size = New System.Drawing.Size(98, 19)
        Me.lblCharaCount2Val.StopChangeEvent = True
        Me.lblCharaCount2Val.TabIndex = 15
        Me.lblCharaCount2Val.Text = "00"
        Me.lblCharaCount2Val.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharaCount2Val.TextIdent = ""
        Me.lblCharaCount2Val.TransparentBackground = True
        Me.lblCharaCount2Val.UnitNo = -1
        '
        'lblCharaCount1Val
        '
        Me.lblCharaCount1Val.DataIdent = ""
        Me.lblCharaCount1Val.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lblCharaCount1Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharaCount1Val.Location = New System.Drawing.Point(150, 100)
        Me.lblCharaCount1Val.Name = "lblCharaCount1Val"
        Me.lblCharaCount1Val.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharaCount1Val.RefreshWindow = Nothing
        Me.lblCharaCount1Val.Size = New System.Drawing.Size(98, 19)
        Me.lblCharaCount1Val.StopChangeEvent = True
        Me.lblCharaCount1Val.TabIndex = 15
        Me.lblCharaCount1Val.Text = "00"
        Me.lblCharaCount1Val.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharaCount1Val.TextIdent = ""
        Me.lblCharaCount1Val.TransparentBackground = True
        Me.lblCharaCount1Val.UnitNo = -1
        '
        'lblCharaCount0Val
        '
        Me.lblCharaCount0Val.DataIdent = ""
        Me.lblCharaCount0Val.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lblCharaCount0Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharaCount0Val.Location = New System.Drawing.Point(150, 30)
        Me.lblCharaCount0Val.Name = "lblCharaCount0Val"
        Me.lblCharaCount0Val.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharaCount0Val.RefreshWindow = Nothing
        Me.lblCharaCount0Val.Size = New System.Drawing.Size(98, 19)
        Me.lblCharaCount0Val.StopChangeEvent = True
        Me.lblCharaCount0Val.TabIndex = 15
        Me.lblCharaCount0Val.Text = "00"
        Me.lblCharaCount0Val.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharaCount0Val.TextIdent = ""
        Me.lblCharaCount0Val.TransparentBackground = True
        Me.lblCharaCount0Val.UnitNo = -1
        '
        'lblCharaCount0
        '
        Me.lblCharaCount0.DataIdent = ""
        Me.lblCharaCount0.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lblCharaCount0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharaCount0.Location = New System.Drawing.Point(18, 30)
        Me.lblCharaCount0.Name = "lblCharaCount0"
        Me.lblCharaCount0.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharaCount0.RefreshWindow = Nothing
        Me.lblCharaCount0.Size = New System.Drawing.Size(98, 19)
        Me.lblCharaCount0.StopChangeEvent = True
        Me.lblCharaCount0.TabIndex = 15
        Me.lblCharaCount0.Text = "1行目："
        Me.lblCharaCount0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharaCount0.TextIdent = "string1"
        Me.lblCharaCount0.TransparentBackground = True
        Me.lblCharaCount0.UnitNo = -1
        '
        'limCharaCount0
        '
        Me.limCharaCount0.ArrayMode = FZ_CustomControl.ARRAYSTYLE.SELECT_HORIZON
        Me.limCharaCount0.DataIdent = ""
        Me.limCharaCount0.DataIdentLow = "lowerCharacterCount0"
        Me.limCharaCount0.DataIdentUpp = "upperCharacterCount0"
        Me.limCharaCount0.DataType = FZ_CustomControl.DATATYPE.DATA_INT
        Me.limCharaCount0.DecimalDigits = 0
        Me.limCharaCount0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.limCharaCount0.Location = New System.Drawing.Point(126, 55)
        Me.limCharaCount0.LowValue = 1.0R
        Me.limCharaCount0.MaxValue = 32.0R
        Me.limCharaCount0.MinValue = 1.0R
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
        '
        'limCharaCount1
        '
        Me.limCharaCount1.ArrayMode = FZ_CustomControl.ARRAYSTYLE.SELECT_HORIZON
        Me.limCharaCount1.DataIdent = ""
        Me.limCharaCount1.DataIdentLow = "lowerCharacterCount1"
        Me.limCharaCount1.DataIdentUpp = "upperCharacterCount1"
        Me.limCharaCount1.DataType = FZ_CustomControl.DATATYPE.DATA_INT
        Me.limCharaCount1.DecimalDigits = 0
        Me.limCharaCount1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.limCharaCount1.Location = New System.Drawing.Point(126, 125)
        Me.limCharaCount1.LowValue = 1.0R
        Me.limCharaCount1.MaxValue = 32.0R
        Me.limCharaCount1.MinValue = 1.0R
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
        '
        'lblCharaCount1
        '
        Me.lblCharaCount1.DataIdent = ""
        Me.lblCharaCount1.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lblCharaCount1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharaCount1.Location = New System.Drawing.Point(18, 100)
        Me.lblCharaCount1.Name = "lblCharaCount1"
        Me.lblCharaCount1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharaCount1.RefreshWindow = Nothing
        Me.lblCharaCount1.Size = New System.Drawing.Size(98, 19)
        Me.lblCharaCount1.StopChangeEvent = True
        Me.lblCharaCount1.TabIndex = 16
        Me.lblCharaCount1.Text = "2行目："
        Me.lblCharaCount1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharaCount1.TextIdent = "string2"
        Me.lblCharaCount1.TransparentBackground = True
        Me.lblCharaCount1.UnitNo = -1
        '
        'limCharaCount2
        '
        Me.limCharaCount2.ArrayMode = FZ_CustomControl.ARRAYSTYLE.SELECT_HORIZON
        Me.limCharaCount2.DataIdent = ""
        Me.limCharaCount2.DataIdentLow = "lowerCharacterCount2"
        Me.limCharaCount2.DataIdentUpp = "upperCharacterCount2"
        Me.limCharaCount2.DataType = FZ_CustomControl.DATATYPE.DATA_INT
        Me.limCharaCount2.DecimalDigits = 0
        Me.limCharaCount2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.limCharaCount2.Location = New System.Drawing.Point(126, 195)
        Me.limCharaCount2.LowValue = 1.0R
        Me.limCharaCount2.MaxValue = 32.0R
        Me.limCharaCount2.MinValue = 1.0R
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
        '
        'lblCharaCount2
        '
        Me.lblCharaCount2.DataIdent = ""
        Me.lblCharaCount2.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lblCharaCount2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharaCount2.Location = New System.Drawing.Point(18, 170)
        Me.lblCharaCount2.Name = "lblCharaCount2"
        Me.lblCharaCount2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharaCount2.RefreshWindow = Nothing
        Me.lblCharaCount2.Size = New System.Drawing.Size(98, 19)
        Me.lblCharaCount2.StopChangeEvent = True
        Me.lblCharaCount2.TabIndex = 17
        Me.lblCharaCount2.Text = "3行目："
        Me.lblCharaCount2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharaCount2.TextIdent = "string3"
        Me.lblCharaCount2.TransparentBackground = True
        Me.lblCharaCount2.UnitNo = -1
        '
        'limCharaCount3
        '
        Me.limCharaCount3.ArrayMode = FZ_CustomControl.ARRAYSTYLE.SELECT_HORIZON
        Me.limCharaCount3.DataIdent = ""
        Me.limCharaCount3.DataIdentLow = "lowerCharacterCount3"
        Me.limCharaCount3.DataIdentUpp = "upperCharacterCount3"
        Me.limCharaCount3.DataType = FZ_CustomControl.DATATYPE.DATA_INT
        Me.limCharaCount3.DecimalDigits = 0
        Me.limCharaCount3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.limCharaCount3.Location = New System.Drawing.Point(126, 265)
        Me.limCharaCount3.LowValue = 1.0R
        Me.limCharaCount3.MaxValue = 32.0R
        Me.limCharaCount3.MinValue = 1.0R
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
        '
        'lblCharaCount3
        '
        Me.lblCharaCount3.DataIdent = ""
        Me.lblCharaCount3.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lblCharaCount3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharaCount3.Location = New System.Drawing.Point(18, 240)
        Me.lblCharaCount3.Name = "lblCharaCount3"
        Me.lblCharaCount3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharaCount3.RefreshWindow = Nothing
        Me.lblCharaCount3.Size = New System.Drawing.Size(98, 19)
        Me.lblCharaCount3.StopChangeEvent = True
        Me.lblCharaCount3.TabIndex = 18
        Me.lblCharaCount3.Text = "4行目："
        Me.lblCharaCount3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharaCount3.TextIdent = "string4"
        Me.lblCharaCount3.TransparentBackground = True
        Me.lblCharaCount3.UnitNo = -1
        '
        'grpCompareSetting
        '
        Me.grpCompareSetting.Controls.Add(Me.cmbVerifyFormatMode)
        Me.grpCompareSetting.Controls.Add(Me.lblVerifyFormatMode)
        Me.grpCompareSetting.Controls.Add(Me.grpUnitSetting)
        Me.grpCompareSetting.Controls.Add(Me.grpPathSetting)
        Me.grpCompareSetting.Controls.Add(Me.grpCompare)
        Me.grpCompareSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCompareSetting.FrameWidth = 2
        Me.grpCompareSetting.Location = New System.Drawing.Point(6, 257)
        Me.grpCompareSetting.Name = "grpCompareSetting"
        Me.grpCompareSetting.Size = New System.Drawing.Size(361, 399)
        Me.grpCompareSetting.TabIndex = 57
        Me.grpCompareSetting.TextIdent = ""
        Me.grpCompareSetting.TitleColor = System.Drawing.Color.Black
        Me.grpCompareSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpCompareSetting.TitleText = "照合条件"
        Me.grpCompareSetting.TransparentBackground = False
        '
        'cmbVerifyFormatMode
        '
        Me.cmbVerifyFormatMode.DataIdent = "verifyFormatMode"
        Me.cmbVerifyFormatMode.DataType = FZ_CustomControl.DATATYPE.DATA_INT
        Me.cmbVerifyFormatMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVerifyFormatMode.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbVerifyFormatMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbVerifyFormatMode.Items.AddRange(New Object() {"##generateVerifyString", "##useStringFormatSetting"})
        Me.cmbVerifyFormatMode.Location = New System.Drawing.Point(104, 25)
        Me.cmbVerifyFormatMode.Name = "cmbVerifyFormatMode"
        Me.cmbVerifyFormatMode.RefreshWindow = Nothing
        Me.cmbVerifyFormatMode.Size = New System.Drawing.Size(244, 21)
        Me.cmbVerifyFormatMode.TabIndex = 74
        Me.cmbVerifyFormatMode.UnitNo = -1
        '
        'lblVerifyFormatMode
        '
        Me.lblVerifyFormatMode.DataIdent = ""
        Me.lblVerifyFormatMode.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lblVerifyFormatMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblVerifyFormatMode.Location = New System.Drawing.Point(8, 27)
        Me.lblVerifyFormatMode.Name = "lblVerifyFormatMode"
        Me.lblVerifyFormatMode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblVerifyFormatMode.RefreshWindow = Nothing
        Me.lblVerifyFormatMode.Size = New System.Drawing.Size(110, 19)
        Me.lblVerifyFormatMode.StopChangeEvent = True
        Me.lblVerifyFormatMode.TabIndex = 74
        Me.lblVerifyFormatMode.Text = "フォーマット："
        Me.lblVerifyFormatMode.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblVerifyFormatMode.TextIdent = ""
        Me.lblVerifyFormatMode.TransparentBackground = True
        Me.lblVerifyFormatMode.UnitNo = -1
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
        Me.grpUnitSetting.Controls.Add(Me.cmbUnitSet)
        Me.grpUnitSetting.Controls.Add(Me.lblUnit)
        Me.grpUnitSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpUnitSetting.FrameWidth = 0
        Me.grpUnitSetting.Location = New System.Drawing.Point(6, 93)
        Me.grpUnitSetting.Name = "grpUnitSetting"
        Me.grpUnitSetting.Size = New System.Drawing.Size(342, 300)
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
        Me.lbl3Val.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lbl3Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbl3Val.Location = New System.Drawing.Point(128, 268)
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
        Me.lbl2Val.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lbl2Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbl2Val.Location = New System.Drawing.Point(128, 208)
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
        Me.lbl1Val.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lbl1Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbl1Val.Location = New System.Drawing.Point(128, 148)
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
        Me.lbl0Val.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lbl0Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbl0Val.Location = New System.Drawing.Point(128, 88)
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
        Me.lblCompared4.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lblCompared4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompared4.Location = New System.Drawing.Point(14, 268)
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
        Me.lblCompared3.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lblCompared3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompared3.Location = New System.Drawing.Point(14, 208)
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
        Me.lblCompared2.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lblCompared2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompared2.Location = New System.Drawing.Point(14, 148)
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
        Me.lblCompared1.DataType = FZ_CustomControl.DATATYPE.DATA_UNDEFINED
        Me.lblCompared1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompared1.Location = New System.Drawing.Point(14, 88)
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
        Me.LimCompare4.ArrayMode = FZ_CustomControl.ARRAYSTYLE.SELECT_HORIZON
        Me.LimCompare4.DataIdent = ""
        Me.LimCompare4.DataIdentLow = "unitCompareLow3"
        Me.LimCompare4.DataIdentUpp = "unitCompareUpp3"
        Me.LimCompare4.DataType = FZ_CustomControl.DATATYPE.DATA_INT
        Me.LimCompare4.DecimalDigits = 0
        Me.LimCompare4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.LimCompare4.Location = New System.Drawing.Point(149, 238)
        Me.LimCompare4.LowValue = 1.0R
        Me.LimCompare4.MaxValue = 3200.0R
        Me.LimCompare4.MinValue = 1.0R
        Me.LimCompare4.Name = "LimCompare4"
        Me.LimCompare4.RefreshWindow = Me.imgMain
        Me.LimCompare4.Size = New System.Drawing.Size(185, 20)
        Me.LimCompare4.StopChangeEvent = True
        Me.LimCompare4.TabIndex = 68
        Me.LimCompare4.Text = "LimitBox4"
        Me.LimCompare4.TextIdent = ""
        Me.LimCompare4.TransparentBackground = True
        Me.LimCompare4.UnitNo = -1
        Me.LimCompare4.UppValue = 3200.0R
        '
        'chkCompare4
        '
        Me.chkCompare4.DataIdent = "chkChoose4"
        Me.chkCompare4.DataType = FZ_CustomControl.DATATYPE.DATA_INT
        Me.chkCompare4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkCompare4.Location = New System.Drawing.Point(12, 238)
        Me.chkCompare4.Name = "chkCompare4"
        Me.chkCompare4.RefreshWindow = Me.imgMain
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
        Me.LimCompare3.ArrayMode = FZ_CustomControl.ARRAYSTYLE.SELECT_HORIZON
        Me.LimCompare3.DataIdent = ""
        Me.LimCompare3.DataIdentLow = "unitCompareLow2"
        Me.LimCompare3.DataIdentUpp = "unitCompareUpp2"
        Me.LimCompare3.DataType = FZ_CustomControl.DATATYPE.DATA_INT
        Me.LimCompare3.DecimalDigits = 0
        Me.LimCompare3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.LimCompare3.Location = New System.Drawing.Point(149, 178)
        Me.LimCompare3.LowValue = 1.0R
        Me.LimCompare3.MaxValue = 3200.0R
        Me.LimCompare3.MinValue = 1.0R
        Me.LimCompare3.Name = "LimCompare3"
        Me.LimCompare3.RefreshWindow = Me.imgMain
        Me.LimCompare3.Size = New System.Drawing.Size(185, 20)
        Me.LimCompare3.StopChangeEvent = True
    End Sub

End Class
