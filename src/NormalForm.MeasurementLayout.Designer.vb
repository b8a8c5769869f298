Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.lblLongCharaThreshold.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblLongCharaThreshold.Location = New System.Drawing.Point(8, 382)
        Me.lblLongCharaThreshold.Name = "lblLongCharaThreshold"
        Me.lblLongCharaThreshold.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblLongCharaThreshold.RefreshWindow = Nothing
        Me.lblLongCharaThreshold.Size = New System.Drawing.Size(194, 18)
        Me.lblLongCharaThreshold.StopChangeEvent = True
        Me.lblLongCharaThreshold.TabIndex = 43
        Me.lblLongCharaThreshold.Text = "最大縦横比："
        Me.lblLongCharaThreshold.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblLongCharaThreshold.TextIdent = "longCharaThreshold"
        Me.lblLongCharaThreshold.TransparentBackground = True
        Me.lblLongCharaThreshold.UnitNo = -1
        '
        'rdoFontDot
        '
        Me.rdoFontDot.DataIdent = "fontNo"
        Me.rdoFontDot.DataType = FZ_CustomControl.DATATYPE.DATATYPE_INT
        Me.rdoFontDot.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoFontDot.Location = New System.Drawing.Point(245, 28)
        Me.rdoFontDot.Name = "rdoFontDot"
        Me.rdoFontDot.RefreshWindow = Me.imgMain
        Me.rdoFontDot.Size = New System.Drawing.Size(110, 21)
        Me.rdoFontDot.TabIndex = 38
        Me.rdoFontDot.Text = "ドット"
        Me.rdoFontDot.TextIdent = "fontNo1"
        Me.rdoFontDot.TransparentBackground = True
        Me.rdoFontDot.UnitNo = -1
        Me.rdoFontDot.Value = 1
        '
        'sldDotPitchX
        '
        Me.sldDotPitchX.DataIdent = "dotPitchX"
        Me.sldDotPitchX.DataType = FZ_CustomControl.DATATYPE.DATATYPE_INT
        Me.sldDotPitchX.DecimalDigits = 0
        Me.sldDotPitchX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sldDotPitchX.Interval = 100
        Me.sldDotPitchX.LargeChange = 5.0R
        Me.sldDotPitchX.Location = New System.Drawing.Point(6, 105)
        Me.sldDotPitchX.MaxValue = 99.0R
        Me.sldDotPitchX.Measurement = 0.0R
        Me.sldDotPitchX.MinValue = 0.0R
        Me.sldDotPitchX.Name = "sldDotPitchX"
        Me.sldDotPitchX.PushMargin = 500
        Me.sldDotPitchX.RefreshWindow = Me.imgMain
        Me.sldDotPitchX.Size = New System.Drawing.Size(346, 45)
        Me.sldDotPitchX.SliderStyle = FZ_CustomControl.ARRAYSTYLE.ARRAY_ROWCOLUMN
        Me.sldDotPitchX.SmallChange = 1.0R
        Me.sldDotPitchX.StopChangeEvent = True
        Me.sldDotPitchX.TabIndex = 37
        Me.sldDotPitchX.TabStop = False
        Me.sldDotPitchX.TextIdent = "dotPitchX"
        Me.sldDotPitchX.TickFrequency = 10.0R
        Me.sldDotPitchX.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldDotPitchX.Title = "ドット間隔(横)："
        Me.sldDotPitchX.TrackBarOnly = False
        Me.sldDotPitchX.TransparentBackground = True
        Me.sldDotPitchX.UnitNo = -1
        '
        'rdoFontNormal
        '
        Me.rdoFontNormal.DataIdent = "fontNo"
        Me.rdoFontNormal.DataType = FZ_CustomControl.DATATYPE.DATATYPE_INT
        Me.rdoFontNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoFontNormal.Location = New System.Drawing.Point(135, 28)
        Me.rdoFontNormal.Name = "rdoFontNormal"
        Me.rdoFontNormal.RefreshWindow = Me.imgMain
        Me.rdoFontNormal.Size = New System.Drawing.Size(110, 21)
        Me.rdoFontNormal.TabIndex = 37
        Me.rdoFontNormal.Text = "捺印"
        Me.rdoFontNormal.TextIdent = "fontNo0"
        Me.rdoFontNormal.TransparentBackground = True
        Me.rdoFontNormal.UnitNo = -1
        Me.rdoFontNormal.Value = 0
        '
        'valLongCharaThreshold
        '
        Me.valLongCharaThreshold.AdjustMode = FZ_CustomControl.ARRAYSTYLE.ARRAY_ROWCOLUMN
        Me.valLongCharaThreshold.DataIdent = "longCharaThreshold"
        Me.valLongCharaThreshold.DataType = FZ_CustomControl.DATATYPE.DATATYPE_INT
        Me.valLongCharaThreshold.DecimalDigits = 0
        Me.valLongCharaThreshold.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valLongCharaThreshold.Interval = 100
        Me.valLongCharaThreshold.Location = New System.Drawing.Point(204, 376)
        Me.valLongCharaThreshold.MaxValue = 10.0R
        Me.valLongCharaThreshold.MinValue = 1.0R
        Me.valLongCharaThreshold.Name = "valLongCharaThreshold"
        Me.valLongCharaThreshold.PushChange = 1.0R
        Me.valLongCharaThreshold.PushMargin = 500
        Me.valLongCharaThreshold.RefreshWindow = Me.imgMain
        Me.valLongCharaThreshold.Size = New System.Drawing.Size(148, 25)
        Me.valLongCharaThreshold.StopChangeEvent = True
        Me.valLongCharaThreshold.TabIndex = 42
        Me.valLongCharaThreshold.Text = "ValueSetControl4"
        Me.valLongCharaThreshold.TextIdent = ""
        Me.valLongCharaThreshold.TransparentBackground = True
        Me.valLongCharaThreshold.UnitNo = -1
        Me.valLongCharaThreshold.Value = 3.0R
        '
        'grpMeasParameter
        '
        Me.grpMeasParameter.Controls.Add(Me.GroupPanel2)
        Me.grpMeasParameter.Controls.Add(Me.btnTeach)
        Me.grpMeasParameter.Controls.Add(Me.btnDetailSetParams)
        Me.grpMeasParameter.Controls.Add(Me.chkRotationRobust)
        Me.grpMeasParameter.Controls.Add(Me.rdoHighSpeed)
        Me.grpMeasParameter.Controls.Add(Me.rdoNormal)
        Me.grpMeasParameter.Controls.Add(Me.lblReadMode)
        Me.grpMeasParameter.Controls.Add(Me.chkDeleteFrame)
        Me.grpMeasParameter.Controls.Add(Me.chkItaricRobust)
        Me.grpMeasParameter.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpMeasParameter.FrameWidth = 2
        Me.grpMeasParameter.Location = New System.Drawing.Point(6, 5)
        Me.grpMeasParameter.Name = "grpMeasParameter"
        Me.grpMeasParameter.Size = New System.Drawing.Size(361, 200)
        Me.grpMeasParameter.TabIndex = 1
        Me.grpMeasParameter.Tag = ""
        Me.grpMeasParameter.TextIdent = "grpMeasureParamSettig"
        Me.grpMeasParameter.TitleColor = System.Drawing.Color.Black
        Me.grpMeasParameter.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpMeasParameter.TitleText = "計測パラメータ"
        Me.grpMeasParameter.TransparentBackground = False
        '
        'GroupPanel2
        '
        Me.GroupPanel2.Controls.Add(Me.rdoWhite)
        Me.GroupPanel2.Controls.Add(Me.rdoBlack)
        Me.GroupPanel2.Controls.Add(Me.lblCharacterColor)
        Me.GroupPanel2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel2.FrameWidth = 0
        Me.GroupPanel2.Location = New System.Drawing.Point(3, 21)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(355, 29)
        Me.GroupPanel2.TabIndex = 0
        Me.GroupPanel2.TextIdent = ""
        Me.GroupPanel2.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.GroupPanel2.TitleText = ""
        Me.GroupPanel2.TransparentBackground = False
        '
        'rdoWhite
        '
        Me.rdoWhite.DataIdent = "characterColor"
        Me.rdoWhite.DataType = FZ_CustomControl.DATATYPE.DATATYPE_INT
        Me.rdoWhite.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoWhite.Location = New System.Drawing.Point(242, 4)
        Me.rdoWhite.Name = "rdoWhite"
        Me.rdoWhite.RefreshWindow = Me.imgMain
        Me.rdoWhite.Size = New System.Drawing.Size(100, 21)
        Me.rdoWhite.TabIndex = 2
        Me.rdoWhite.Text = "白"
        Me.rdoWhite.TextIdent = "characterColor1"
        Me.rdoWhite.TransparentBackground = True
        Me.rdoWhite.UnitNo = -1
        Me.rdoWhite.Value = 1
        '
        'rdoBlack
        '
        Me.rdoBlack.DataIdent = "characterColor"
        Me.rdoBlack.DataType = FZ_CustomControl.DATATYPE.DATATYPE_INT
        Me.rdoBlack.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoBlack.Location = New System.Drawing.Point(132, 4)
        Me.rdoBlack.Name = "rdoBlack"
        Me.rdoBlack.RefreshWindow = Me.imgMain
        Me.rdoBlack.Size = New System.Drawing.Size(100, 21)
        Me.rdoBlack.TabIndex = 1
        Me.rdoBlack.Text = "黒"
        Me.rdoBlack.TextIdent = "characterColor0"
        Me.rdoBlack.TransparentBackground = True
        Me.rdoBlack.UnitNo = -1
        Me.rdoBlack.Value = 0
        '
        'lblCharacterColor
        '
        Me.lblCharacterColor.DataIdent = ""
        Me.lblCharacterColor.DataType = FZ_CustomControl.DATATYPE.DATATYPE_STRING
        Me.lblCharacterColor.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharacterColor.Location = New System.Drawing.Point(5, 6)
        Me.lblCharacterColor.Name = "lblCharacterColor"
        Me.lblCharacterColor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharacterColor.RefreshWindow = Nothing
        Me.lblCharacterColor.Size = New System.Drawing.Size(121, 17)
        Me.lblCharacterColor.StopChangeEvent = True
        Me.lblCharacterColor.TabIndex = 0
        Me.lblCharacterColor.Text = "文字色 :"
        Me.lblCharacterColor.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharacterColor.TextIdent = "characterColor"
        Me.lblCharacterColor.TransparentBackground = True
        Me.lblCharacterColor.UnitNo = -1
        '
        'btnTeach
        '
        Me.btnTeach.BorderColor = System.Drawing.Color.Empty
        Me.btnTeach.ButtonStyle = FZ_CustomControl.ButtonStyle.Text
        Me.btnTeach.DataIdent = "teaching"
        Me.btnTeach.DataType = FZ_CustomControl.DATATYPE.DATATYPE_BOOLEAN
        Me.btnTeach.DropDownMenu = Nothing
        Me.btnTeach.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnTeach.Icon = Nothing
        Me.btnTeach.IconDisabled = Nothing
        Me.btnTeach.ImageDisabled = Nothing
        Me.btnTeach.ImageEnabledOFF = Nothing
        Me.btnTeach.ImageEnabledON = Nothing
        Me.btnTeach.Location = New System.Drawing.Point(8, 167)
        Me.btnTeach.Name = "btnTeach"
        Me.btnTeach.RefreshWindow = Nothing
        Me.btnTeach.Size = New System.Drawing.Size(98, 23)
        Me.btnTeach.StopChangeEvent = True
        Me.btnTeach.TabIndex = 13
        Me.btnTeach.Text = "ティーチング"
        Me.btnTeach.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTeach.TextIdent = "btnTeach"
        Me.btnTeach.TransparentBackground = True
        Me.btnTeach.UnitNo = -1
        '
        'btnDetailSetParams
        '
        Me.btnDetailSetParams.BorderColor = System.Drawing.Color.Empty
        Me.btnDetailSetParams.ButtonStyle = FZ_CustomControl.ButtonStyle.Text
        Me.btnDetailSetParams.DataIdent = ""
        Me.btnDetailSetParams.DataType = FZ_CustomControl.DATATYPE.DATATYPE_STRING
        Me.btnDetailSetParams.DropDownMenu = Nothing
        Me.btnDetailSetParams.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnDetailSetParams.Icon = Nothing
        Me.btnDetailSetParams.IconDisabled = Nothing
        Me.btnDetailSetParams.ImageDisabled = Nothing
        Me.btnDetailSetParams.ImageEnabledOFF = Nothing
        Me.btnDetailSetParams.ImageEnabledON = Nothing
        Me.btnDetailSetParams.Location = New System.Drawing.Point(255, 167)
        Me.btnDetailSetParams.Name = "btnDetailSetParams"
        Me.btnDetailSetParams.RefreshWindow = Nothing
        Me.btnDetailSetParams.Size = New System.Drawing.Size(98, 23)
        Me.btnDetailSetParams.StopChangeEvent = True
        Me.btnDetailSetParams.TabIndex = 13
        Me.btnDetailSetParams.Text = "詳細設定"
        Me.btnDetailSetParams.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDetailSetParams.TextIdent = "btnDetaiSetting"
        Me.btnDetailSetParams.TransparentBackground = True
        Me.btnDetailSetParams.UnitNo = -1
        '
        'chkRotationRobust
        '
        Me.chkRotationRobust.DataIdent = "rotationRobust"
        Me.chkRotationRobust.DataType = FZ_CustomControl.DATATYPE.DATATYPE_INT
        Me.chkRotationRobust.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkRotationRobust.Location = New System.Drawing.Point(8, 140)
        Me.chkRotationRobust.Name = "chkRotationRobust"
        Me.chkRotationRobust.RefreshWindow = Me.imgMain
        Me.chkRotationRobust.Size = New System.Drawing.Size(324, 21)
        Me.chkRotationRobust.TabIndex = 8
        Me.chkRotationRobust.Text = "回転補正"
        Me.chkRotationRobust.TextIdent = "rotationRobust"
        Me.chkRotationRobust.UnitNo = -1
        Me.chkRotationRobust.ValueOff = 0
        Me.chkRotationRobust.ValueOn = 1
        '
        'rdoHighSpeed
        '
        Me.rdoHighSpeed.DataIdent = "readMode"
        Me.rdoHighSpeed.DataType = FZ_CustomControl.DATATYPE.DATATYPE_INT
        Me.rdoHighSpeed.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoHighSpeed.Location = New System.Drawing.Point(245, 58)
        Me.rdoHighSpeed.Name = "rdoHighSpeed"
        Me.rdoHighSpeed.RefreshWindow = Me.imgMain
        Me.rdoHighSpeed.Size = New System.Drawing.Size(110, 21)
        Me.rdoHighSpeed.TabIndex = 5
        Me.rdoHighSpeed.Text = "高速　"
        Me.rdoHighSpeed.TextIdent = "readmodeFast"
        Me.rdoHighSpeed.TransparentBackground = True
        Me.rdoHighSpeed.UnitNo = -1
        Me.rdoHighSpeed.Value = 1
        '
        'rdoNormal
        '
        Me.rdoNormal.DataIdent = "readMode"
        Me.rdoNormal.DataType = FZ_CustomControl.DATATYPE.DATATYPE_INT
        Me.rdoNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoNormal.Location = New System.Drawing.Point(135, 58)
        Me.rdoNormal.Name = "rdoNormal"
        Me.rdoNormal.RefreshWindow = Me.imgMain
        Me.rdoNormal.Size = New System.Drawing.Size(110, 21)
        Me.rdoNormal.TabIndex = 4
        Me.rdoNormal.Text = "標準　"
        Me.rdoNormal.TextIdent = "readmodeStandard"
        Me.rdoNormal.TransparentBackground = True
        Me.rdoNormal.UnitNo = -1
        Me.rdoNormal.Value = 0
        '
        'lblReadMode
        '
        Me.lblReadMode.DataIdent = ""
        Me.lblReadMode.DataType = FZ_CustomControl.DATATYPE.DATATYPE_STRING
        Me.lblReadMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblReadMode.Location = New System.Drawing.Point(8, 60)
        Me.lblReadMode.Name = "lblReadMode"
        Me.lblReadMode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblReadMode.RefreshWindow = Nothing
        Me.lblReadMode.Size = New System.Drawing.Size(121, 22)
        Me.lblReadMode.StopChangeEvent = True
        Me.lblReadMode.TabIndex = 3
        Me.lblReadMode.TabStop = False
        Me.lblReadMode.Text = "読取モード："
        Me.lblReadMode.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblReadMode.TextIdent = "readMode"
        Me.lblReadMode.TransparentBackground = True
        Me.lblReadMode.UnitNo = -1
        '
        'chkDeleteFrame
        '
        Me.chkDeleteFrame.DataIdent = "deleteFrame"
        Me.chkDeleteFrame.DataType = FZ_CustomControl.DATATYPE.DATATYPE_INT
        Me.chkDeleteFrame.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkDeleteFrame.Location = New System.Drawing.Point(8, 86)
        Me.chkDeleteFrame.Name = "chkDeleteFrame"
        Me.chkDeleteFrame.RefreshWindow = Me.imgMain
        Me.chkDeleteFrame.Size = New System.Drawing.Size(324, 21)
        Me.chkDeleteFrame.TabIndex = 7
        Me.chkDeleteFrame.Text = "ふち消し補正"
        Me.chkDeleteFrame.TextIdent = "deleteFrame"
        Me.chkDeleteFrame.UnitNo = -1
        Me.chkDeleteFrame.ValueOff = 0
        Me.chkDeleteFrame.ValueOn = 1
        '
        'chkItaricRobust
        '
        Me.chkItaricRobust.DataIdent = "italicRobust"
        Me.chkItaricRobust.DataType = FZ_CustomControl.DATATYPE.DATATYPE_INT
        Me.chkItaricRobust.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkItaricRobust.Location = New System.Drawing.Point(8, 113)
        Me.chkItaricRobust.Name = "chkItaricRobust"
        Me.chkItaricRobust.RefreshWindow = Me.imgMain
        Me.chkItaricRobust.Size = New System.Drawing.Size(324, 21)
        Me.chkItaricRobust.TabIndex = 9
        Me.chkItaricRobust.Text = "斜体補正"
        Me.chkItaricRobust.TextIdent = "italicRobust"
        Me.chkItaricRobust.UnitNo = -1
        Me.chkItaricRobust.ValueOff = 0
        Me.chkItaricRobust.ValueOn = 1
        '
        'grpOption
        '
        Me.grpOption.Controls.Add(Me.chkDispBinImage)
        Me.grpOption.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpOption.FrameWidth = 2
        Me.grpOption.Location = New System.Drawing.Point(696, 528)
        Me.grpOption.Name = "grpOption"
        Me.grpOption.Size = New System.Drawing.Size(250, 55)
        Me.grpOption.TabIndex = 2
        Me.grpOption.TextIdent = "dispsetting"
        Me.grpOption.TitleColor = System.Drawing.Color.Black
        Me.grpOption.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpOption.TitleText = "表示設定"
        Me.grpOption.TransparentBackground = False
        '
        'chkDispBinImage
        '
        Me.chkDispBinImage.DataIdent = "dispBinImage"
        Me.chkDispBinImage.DataType = FZ_CustomControl.DATATYPE.DATATYPE_BOOLEAN
        Me.chkDispBinImage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkDispBinImage.Location = New System.Drawing.Point(8, 23)
        Me.chkDispBinImage.Name = "chkDispBinImage"
        Me.chkDispBinImage.RefreshWindow = Me.imgMain
        Me.chkDispBinImage.Size = New System.Drawing.Size(235, 21)
        Me.chkDispBinImage.TabIndex = 1
        Me.chkDispBinImage.Text = "切り出し画像表示"
        Me.chkDispBinImage.TextIdent = "imageDisplay"
        Me.chkDispBinImage.UnitNo = -1
        Me.chkDispBinImage.ValueOff = 0
        Me.chkDispBinImage.ValueOn = 1
        '
        'grpFormat
        '
        Me.grpFormat.Controls.Add(Me.lblFormat3)
        Me.grpFormat.Controls.Add(Me.skbFormat3)
        Me.grpFormat.Controls.Add(Me.lblFormat2)
        Me.grpFormat.Controls.Add(Me.skbFormat2)
        Me.grpFormat.Controls.Add(Me.lblFormat1)
        Me.grpFormat.Controls.Add(Me.skbFormat1)
        Me.grpFormat.Controls.Add(Me.lblFormat0)
        Me.grpFormat.Controls.Add(Me.skbFormat0)
        Me.grpFormat.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpFormat.FrameWidth = 2
        Me.grpFormat.Location = New System.Drawing.Point(6, 483)
        Me.grpFormat.Name = "grpFormat"
        Me.grpFormat.Size = New System.Drawing.Size(361, 130)
        Me.grpFormat.TabIndex = 3
        Me.grpFormat.TextIdent = "stringFormat"
        Me.grpFormat.TitleColor = System.Drawing.Color.Black
        Me.grpFormat.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpFormat.TitleText = "文字列フォーマット"
        Me.grpFormat.TransparentBackground = False
        '
        'lblFormat3
        '
        Me.lblFormat3.DataIdent = ""
        Me.lblFormat3.DataType = FZ_CustomControl.DATATYPE.DATATYPE_STRING
        Me.lblFormat3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblFormat3.Location = New System.Drawing.Point(6, 103)
        Me.lblFormat3.Name = "lblFormat3"
        Me.lblFormat3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblFormat3.RefreshWindow = Nothing
        Me.lblFormat3.Size = New System.Drawing.Size(100, 19)
        Me.lblFormat3.StopChangeEvent = True
        Me.lblFormat3.TabIndex = 13
        Me.lblFormat3.Text = "4行目："
        Me.lblFormat3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblFormat3.TextIdent = "string4"
        Me.lblFormat3.TransparentBackground = True
        Me.lblFormat3.UnitNo = -1
        '
        'skbFormat3
        '
        Me.skbFormat3.Caption = " "
        Me.skbFormat3.DataIdent = "formatString3"
        Me.skbFormat3.DataType = FZ_CustomControl.DATATYPE.DATATYPE_INT
        Me.skbFormat3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.skbFormat3.ForFileName = False
        Me.skbFormat3.JapaneseEnabled = False
        Me.skbFormat3.Location = New System.Drawing.Point(112, 99)
        Me.skbFormat3.MaxLength = 32
        Me.skbFormat3.MinLength = 0
        Me.skbFormat3.MultiLine = False
        Me.skbFormat3.Name = "skbFormat3"
        Me.skbFormat3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.skbFormat3.ReadOnly = False
        Me.skbFormat3.RefreshWindow = Me.imgMain
        Me.skbFormat3.Size = New System.Drawing.Size(240, 20)
        Me.skbFormat3.StopChangeEvent = True
        Me.skbFormat3.TabIndex = 12
        Me.skbFormat3.Text = "SoftKeyboard3"
        Me.skbFormat3.TextIdent = "formatcaption"
        Me.skbFormat3.TextIdentCaption = "formatcaption"
        Me.skbFormat3.TextString = "SoftKeyboard"
        Me.skbFormat3.TransparentBackground = True
        Me.skbFormat3.UnitNo = -1
        '
        'lblFormat2
        '
        Me.lblFormat2.DataIdent = ""
        Me.lblFormat2.DataType = FZ_CustomControl.DATATYPE.DATATYPE_STRING
        Me.lblFormat2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblFormat2.Location = New System.Drawing.Point(6, 77)
        Me.lblFormat2.Name = "lblFormat2"
        Me.lblFormat2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblFormat2.RefreshWindow = Nothing
        Me.lblFormat2.Size = New System.Drawing.Size(100, 19)
        Me.lblFormat2.StopChangeEvent = True
        Me.lblFormat2.TabIndex = 11
        Me.lblFormat2.Text = "3行目："
        Me.lblFormat2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblFormat2.TextIdent = "string3"
        Me.lblFormat2.TransparentBackground = True
        Me.lblFormat2.UnitNo = -1
        '
        'skbFormat2
        '
        Me.skbFormat2.Caption = " "
        Me.skbFormat2.DataIdent = "formatString2"
        Me.skbFormat2.DataType = FZ_CustomControl.DATATYPE.DATATYPE_INT
        Me.skbFormat2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.skbFormat2.ForFileName = False
        Me.skbFormat2.JapaneseEnabled = False
        Me.skbFormat2.Location = New System.Drawing.Point(112, 73)
        Me.skbFormat2.MaxLength = 32
        Me.skbFormat2.MinLength = 0
        Me.skbFormat2.MultiLine = False
        Me.skbFormat2.Name = "skbFormat2"
        Me.skbFormat2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.skbFormat2.ReadOnly = False
        Me.skbFormat2.RefreshWindow = Me.imgMain
        Me.skbFormat2.Size = New System.Drawing.Size(240, 20)
        Me.skbFormat2.StopChangeEvent = True
        Me.skbFormat2.TabIndex = 10
        Me.skbFormat2.Text = "SoftKeyboard3"
        Me.skbFormat2.TextIdent = "formatcaption"
        Me.skbFormat2.TextIdentCaption = "formatcaption"
        Me.skbFormat2.TextString = "SoftKeyboard"
        Me.skbFormat2.TransparentBackground = True
        Me.skbFormat2.UnitNo = -1
        '
        'lblFormat1
        '
        Me.lblFormat1.DataIdent = ""
        Me.lblFormat1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_STRING
        Me.lblFormat1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblFormat1.Location = New System.Drawing.Point(6, 51)
        Me.lblFormat1.Name = "lblFormat1"
        Me.lblFormat1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblFormat1.RefreshWindow = Nothing
        Me.lblFormat1.Size = New System.Drawing.Size(100, 19)
        Me.lblFormat1.StopChangeEvent = True
        Me.lblFormat1.TabIndex = 9
        Me.lblFormat1.Text = "2行目："
        Me.lblFormat1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblFormat1.TextIdent = "string2"
        Me.lblFormat1.TransparentBackground = True
        Me.lblFormat1.UnitNo = -1
        '
        'skbFormat1
        '
        Me.skbFormat1.Caption = " "
        Me.skbFormat1.DataIdent = "formatString1"
        Me.skbFormat1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_INT
        Me.skbFormat1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.skbFormat1.ForFileName = False
        Me.skbFormat1.JapaneseEnabled = False
        Me.skbFormat1.Location = New System.Drawing.Point(112, 47)
        Me.skbFormat1.MaxLength = 32
        Me.skbFormat1.MinLength = 0
        Me.skbFormat1.MultiLine = False
        Me.skbFormat1.Name = "skbFormat1"
        Me.skbFormat1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.skbFormat1.ReadOnly = False
        Me.skbFormat1.RefreshWindow = Me.imgMain
        Me.skbFormat1.Size = New System.Drawing.Size(240, 20)
        Me.skbFormat1.StopChangeEvent = True
        Me.skbFormat1.TabIndex = 8
        Me.skbFormat1.Text = "SoftKeyboard2"
        Me.skbFormat1.TextIdent = "formatcaption"
        Me.skbFormat1.TextIdentCaption = "formatcaption"
        Me.skbFormat1.TextString = "SoftKeyboard"
        Me.skbFormat1.TransparentBackground = True
        Me.skbFormat1.UnitNo = -1
        '
        'lblFormat0
        '
        Me.lblFormat0.DataIdent = ""
        Me.lblFormat0.DataType = FZ_CustomControl.DATATYPE.DATATYPE_STRING
        Me.lblFormat0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblFormat0.Location = New System.Drawing.Point(6, 25)
        Me.lblFormat0.Name = "lblFormat0"
        Me.lblFormat0.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblFormat0.RefreshWindow = Nothing
        Me.lblFormat0.Size = New System.Drawing.Size(100, 19)
        Me.lblFormat0.StopChangeEvent = True
        Me.lblFormat0.TabIndex = 7
        Me.lblFormat0.Text = "1行目："
        Me.lblFormat0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblFormat0.TextIdent = "string1"
        Me.lblFormat0.TransparentBackground = True
        Me.lblFormat0.UnitNo = -1
        '
        'skbFormat0
        '
        Me.skbFormat0.Caption = " "
        Me.skbFormat0.DataIdent = "formatString0"
        Me.skbFormat0.DataType = FZ_CustomControl.DATATYPE.DATATYPE_INT
        Me.skbFormat0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.skbFormat0.ForFileName = False
        Me.skbFormat0.JapaneseEnabled = False
        Me.skbFormat0.Location = New System.Drawing.Point(112, 21)
        Me.skbFormat0.MaxLength = 32
        Me.skbFormat0.MinLength = 0
        Me.skbFormat0.MultiLine = False
        Me.skbFormat0.Name = "skbFormat0"
        Me.skbFormat0.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.skbFormat0.ReadOnly = False
        Me.skbFormat0.RefreshWindow = Me.imgMain
        Me.skbFormat0.Size = New System.Drawing.Size(240, 20)
        Me.skbFormat0.StopChangeEvent = True
        Me.skbFormat0.TabIndex = 6
        Me.skbFormat0.TextIdent = ""
        Me.skbFormat0.TextIdentCaption = "formatcaption"
        Me.skbFormat0.TextString = "SoftKeyboard"
        Me.skbFormat0.TransparentBackground = True
        Me.skbFormat0.UnitNo = -1
        '
        'tabMenu2
        '
        Me.tabMenu2.Controls.Add(Me.grpRespectiveSetting)
        Me.tabMenu2.Controls.Add(Me.lblMeassurement1)
        Me.tabMenu2.Controls.Add(Me.btnMeasJudge)
        Me.tabMenu2.Controls.Add(Me.grpCheckMode)
        Me.tabMenu2.Controls.Add(Me.grpJudgeSetting)
        Me.tabMenu2.Controls.Add(Me.grpCompareSetting)
        Me.tabMenu2.Location = New System.Drawing.Point(4, 23)
        Me.tabMenu2.Name = "tabMenu2"
        Me.tabMenu2.Size = New System.Drawing.Size(1016, 701)
        Me.tabMenu2.TabIndex = 2
        Me.tabMenu2.Text = "判定条件"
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
        Me.grpRespectiveSetting.Location = New System.Drawing.Point(360, 141)
        Me.grpRespectiveSetting.Name = "grpRespectiveSetting"
        Me.grpRespectiveSetting.Size = New System.Drawing.Size(361, 515)
        Me.grpRespectiveSetting.TabIndex = 0
        Me.grpRespectiveSetting.TextIdent = "IndividualJudgeCond"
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
        Me.listParam.Size = New System.Drawing.Size(335, 327)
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
        Me.btnDetailJudgeBack.ButtonStyle = FZ_CustomControl.ButtonStyle.Text
        Me.btnDetailJudgeBack.DataIdent = ""
        Me.btnDetailJudgeBack.DataType = FZ_CustomControl.DATATYPE.DATATYPE_STRING
        Me.btnDetailJudgeBack.DropDownMenu = Nothing
        Me.btnDetailJudgeBack.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnDetailJudgeBack.Icon = Nothing
        Me.btnDetailJudgeBack.IconDisabled = Nothing
        Me.btnDetailJudgeBack.ImageDisabled = Nothing
        Me.btnDetailJudgeBack.ImageEnabledOFF = Nothing
        Me.btnDetailJudgeBack.ImageEnabledON = Nothing
        Me.btnDetailJudgeBack.Location = New System.Drawing.Point(249, 477)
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
        Me.valRespectiveDiff.AdjustMode = FZ_CustomControl.ARRAYSTYLE.ARRAY_ROWCOLUMN
        Me.valRespectiveDiff.DataIdent = "lowerDiff0"
        Me.valRespectiveDiff.DataType = FZ_CustomControl.DATATYPE.DATATYPE_BOOLEAN
        Me.valRespectiveDiff.DecimalDigits = 0
        Me.valRespectiveDiff.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valRespectiveDiff.Interval = 100
        Me.valRespectiveDiff.Location = New System.Drawing.Point(197, 436)
        Me.valRespectiveDiff.MaxValue = 100.0R
        Me.valRespectiveDiff.MinValue = 0.0R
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
        Me.valRespectiveScore.AdjustMode = FZ_CustomControl.ARRAYSTYLE.ARRAY_ROWCOLUMN
        Me.valRespectiveScore.DataIdent = "lowerScore0"
        Me.valRespectiveScore.DataType = FZ_CustomControl.DATATYPE.DATATYPE_BOOLEAN
        Me.valRespectiveScore.DecimalDigits = 0
        Me.valRespectiveScore.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.valRespectiveScore.Interval = 100
        Me.valRespectiveScore.Location = New System.Drawing.Point(197, 405)
        Me.valRespectiveScore.MaxValue = 100.0R
        Me.valRespectiveScore.MinValue = 0.0R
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
        Me.lblRespectiveDiff.DataType = FZ_CustomControl.DATATYPE.DATATYPE_STRING
        Me.lblRespectiveDiff.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRespectiveDiff.Location = New System.Drawing.Point(12, 441)
        Me.lblRespectiveDiff.Name = "lblRespectiveDiff"
        Me.lblRespectiveDiff.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRespectiveDiff.RefreshWindow = Nothing
        Me.lblRespectiveDiff.Size = New System.Drawing.Size(159, 20)
        Me.lblRespectiveDiff.StopChangeEvent = True
        Me.lblRespectiveDiff.TabIndex = 3
        Me.lblRespectiveDiff.Text = "安定度下限値："
        Me.lblRespectiveDiff.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRespectiveDiff.TextIdent = "lowerStability"
        Me.lblRespectiveDiff.TransparentBackground = True
        Me.lblRespectiveDiff.UnitNo = -1
        '
        'lblRespectiveScore
        '
        Me.lblRespectiveScore.DataIdent = ""
        Me.lblRespectiveScore.DataType = FZ_CustomControl.DATATYPE.DATATYPE_STRING
        Me.lblRespectiveScore.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRespectiveScore.Location = New System.Drawing.Point(12, 410)
        Me.lblRespectiveScore.Name = "lblRespectiveScore"
        Me.lblRespectiveScore.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRespectiveScore.RefreshWindow = Nothing
        Me.lblRespectiveScore.Size = New System.Drawing.Size(159, 20)
        Me.lblRespectiveScore.StopChangeEvent = True
        Me.lblRespectiveScore.TabIndex = 2
        Me.lblRespectiveScore.Text = "類似度下限値："
        Me.lblRespectiveScore.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRespectiveScore.TextIdent = "lowerSim"
        Me.lblRespectiveScore.TransparentBackground = True
        Me.lblRespectiveScore.UnitNo = -1
        '
        'lblCharacter
        '
        Me.lblCharacter.DataIdent = ""
        Me.lblCharacter.DataType = FZ_CustomControl.DATATYPE.DATATYPE_STRING
        Me.lblCharacter.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCharacter.Location = New System.Drawing.Point(12, 383)
        Me.lblCharacter.Name = "lblCharacter"
        Me.lblCharacter.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharacter.RefreshWindow = Nothing
        Me.lblCharacter.Size = New System.Drawing.Size(75, 20)
        Me.lblCharacter.StopChangeEvent = True
        Me.lblCharacter.TabIndex = 1
        Me.lblCharacter.Text = "文字："
        Me.lblCharacter.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharacter.TextIdent = "Character"
        Me.lblCharacter.TransparentBackground = True
        Me.lblCharacter.UnitNo = -1
        Me.lblCharacter.Visible = False
        '
        'chkAllSet
        '
        Me.chkAllSet.Checked = True
        Me.chkAllSet.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAllSet.DataIdent = "allSetting"
        Me.chkAllSet.DataType = FZ_CustomControl.DATATYPE.DATATYPE_BOOLEAN
        Me.chkAllSet.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkAllSet.Location = New System.Drawing.Point(12, 24)
        Me.chkAllSet.Name = "chkAllSet"
        Me.chkAllSet.RefreshWindow = Nothing
        Me.chkAllSet.Size = New System.Drawing.Size(126, 21)
        Me.chkAllSet.TabIndex = 0
        Me.chkAllSet.Text = "一括で設定する　"
        Me.chkAllSet.TextIdent = "SettingAll"
        Me.chkAllSet.UnitNo = -1
        Me.chkAllSet.ValueOff = 0
        Me.chkAllSet.ValueOn = 1
        '
        'lblMeassurement1
        '
        Me.lblMeassurement1.DataIdent = ""
        Me.lblMeassurement1.DataType = FZ_CustomControl.DATATYPE.DATATYPE_STRING
        Me.lblMeassurement1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMeassurement1.Location = New System.Drawing.Point(21, 117)
        Me.lblMeassurement1.Name = "lblMeassurement1"
        Me.lblMeassurement1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeassurement1.RefreshWindow = Nothing
        Me.lblMeassurement1.Size = New System.Drawing.Size(224, 18)
        Me.lblMeassurement1.StopChangeEvent = True
        Me.lblMeassurement1.TabIndex = 54
        Me.lblMeassurement1.Text = "この処理項目をテスト計測する。"
        Me.lblMeassurement1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeassurement1.TextIdent = ""
        Me.lblMeassurement1.TransparentBackground = True
        Me.lblMeassurement1.UnitNo = -1
        '
        'btnMeasJudge
        '
        Me.btnMeasJudge.BorderColor = System.Drawing.Color.Empty
        Me.btnMeasJudge.ButtonStyle = FZ_CustomControl.ButtonStyle.Text
        Me.btnMeasJudge.DataIdent = "measure"
        Me.btnMeasJudge.DataType = FZ_CustomControl.DATATYPE.DATATYPE_BOOLEAN
        Me.btnMeasJudge.DropDownMenu = Nothing
        Me.btnMeasJudge.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnMeasJudge.Icon = Nothing
        Me.btnMeasJudge.IconDisabled = Nothing
        Me.btnMeasJudge.ImageDisabled = Nothing
        Me.btnMeasJudge.ImageEnabledOFF = Nothing
        Me.btnMeasJudge.ImageEnabledON = Nothing
        Me.btnMeasJudge.Location = New System.Drawing.Point(248, 114)
        Me.btnMeasJudge.Name = "btnMeasJudge"
        Me.btnMeasJudge.RefreshWindow = Nothing
        Me.btnMeasJudge.Size = New System.Drawing.Size(87, 21)
        Me.btnMeasJudge.StopChangeEvent = True
        Me.btnMeasJudge.TabIndex = 21
        Me.btnMeasJudge.Text = "計測"
        Me.btnMeasJudge.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMeasJudge.TextIdent = ""
        Me.btnMeasJudge.TransparentBackground = True
        Me.btnMeasJudge.UnitNo = -1
        '
        'grpCheckMode
        '
        Me.grpCheckMode.Controls.Add(Me.lblCheckMode)
    End Sub

End Class
