Option Strict Off
Option Explicit On

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region "初期化部"
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()


        Me.grpDicSetting.Controls.Add(Me.chkEnableDB27)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB26)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB25)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB24)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB23)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB22)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB21)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB20)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB19)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB18)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB17)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB16)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB15)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB14)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB13)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB12)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB11)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB10)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB9)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB8)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB7)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB6)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB5)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB4)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB3)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB2)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB1)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB0)
        Me.grpDicSetting.Controls.Add(Me.lblDicUnit)
        '
        'grpDicSetting
        '
        Me.grpDicSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDicSetting.FrameWidth = 2
        Me.grpDicSetting.Location = New System.Drawing.Point(13, 40)
        Me.grpDicSetting.Name = "grpDicSetting"
        Me.grpDicSetting.Size = New System.Drawing.Size(341, 518)
        Me.grpDicSetting.TabIndex = 56
        Me.grpDicSetting.TextIdent = "DicSetting"
        Me.grpDicSetting.TitleColor = System.Drawing.Color.Black
        Me.grpDicSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpDicSetting.TitleText = "辞書設定"
        Me.grpDicSetting.TransparentBackground = False
        '
        'chkEnableDB40
        '
        Me.chkEnableDB40.DataIdent = "enableDB40"
        Me.chkEnableDB40.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB40.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB40.Location = New System.Drawing.Point(237, 269)
        Me.chkEnableDB40.Name = "chkEnableDB40"
        Me.chkEnableDB40.RefreshWindow = Nothing
        Me.chkEnableDB40.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB40.TabIndex = 66
        Me.chkEnableDB40.Text = "+"
        Me.chkEnableDB40.TextIdent = ""
        Me.chkEnableDB40.UnitNo = -1
        Me.chkEnableDB40.ValueOff = 0
        Me.chkEnableDB40.ValueOn = 1
        '
        'cmbDicUnitNo
        '
        Me.cmbDicUnitNo.DataIdent = "dicUnit"
        Me.cmbDicUnitNo.DataType = FZ_CustomControl.DATATYPE.SHORT
        Me.cmbDicUnitNo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbDicUnitNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbDicUnitNo.Location = New System.Drawing.Point(110, 51)
        Me.cmbDicUnitNo.Name = "cmbDicUnitNo"
        Me.cmbDicUnitNo.RefreshWindow = Me.imgMain
        Me.cmbDicUnitNo.Size = New System.Drawing.Size(217, 21)
        Me.cmbDicUnitNo.TabIndex = 64
        Me.cmbDicUnitNo.UnitNo = -1
        '
        'cmbDicScene
        '
        Me.cmbDicScene.DataIdent = "dicScene"
        Me.cmbDicScene.DataType = FZ_CustomControl.DATATYPE.SHORT
        Me.cmbDicScene.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbDicScene.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbDicScene.Location = New System.Drawing.Point(110, 23)
        Me.cmbDicScene.Name = "cmbDicScene"
        Me.cmbDicScene.RefreshWindow = Nothing
        Me.cmbDicScene.Size = New System.Drawing.Size(217, 21)
        Me.cmbDicScene.TabIndex = 65
        Me.cmbDicScene.UnitNo = -1
        '
        'btnAllSymOFF
        '
        Me.btnAllSymOFF.BorderColor = System.Drawing.Color.Empty
        Me.btnAllSymOFF.ButtonStyle = FZ_CustomControl.ButtonStyle.TOGGLE_SWITCH
        Me.btnAllSymOFF.DataIdent = "allSymbolOFF"
        Me.btnAllSymOFF.DataType = FZ_CustomControl.DATATYPE.SHORT
        Me.btnAllSymOFF.DropDownMenu = Nothing
        Me.btnAllSymOFF.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnAllSymOFF.Icon = Nothing
        Me.btnAllSymOFF.IconDisabled = Nothing
        Me.btnAllSymOFF.ImageDisabled = Nothing
        Me.btnAllSymOFF.ImageEnabledOFF = Nothing
        Me.btnAllSymOFF.ImageEnabledON = Nothing
        Me.btnAllSymOFF.Location = New System.Drawing.Point(237, 125)
        Me.btnAllSymOFF.Name = "btnAllSymOFF"
        Me.btnAllSymOFF.RefreshWindow = Nothing
        Me.btnAllSymOFF.Size = New System.Drawing.Size(90, 30)
        Me.btnAllSymOFF.StopChangeEvent = True
        Me.btnAllSymOFF.TabIndex = 62
        Me.btnAllSymOFF.Text = "全記号OFF"
        Me.btnAllSymOFF.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAllSymOFF.TextIdent = "symbolOFF"
        Me.btnAllSymOFF.TransparentBackground = True
        Me.btnAllSymOFF.UnitNo = -1
        '
        'btnAllSymON
        '
        Me.btnAllSymON.BorderColor = System.Drawing.Color.Empty
        Me.btnAllSymON.ButtonStyle = FZ_CustomControl.ButtonStyle.TOGGLE_SWITCH
        Me.btnAllSymON.DataIdent = "allSymbolON"
        Me.btnAllSymON.DataType = FZ_CustomControl.DATATYPE.SHORT
        Me.btnAllSymON.DropDownMenu = Nothing
        Me.btnAllSymON.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnAllSymON.Icon = Nothing
        Me.btnAllSymON.IconDisabled = Nothing
        Me.btnAllSymON.ImageDisabled = Nothing
        Me.btnAllSymON.ImageEnabledOFF = Nothing
        Me.btnAllSymON.ImageEnabledON = Nothing
        Me.btnAllSymON.Location = New System.Drawing.Point(237, 90)
        Me.btnAllSymON.Name = "btnAllSymON"
        Me.btnAllSymON.RefreshWindow = Nothing
        Me.btnAllSymON.Size = New System.Drawing.Size(90, 30)
        Me.btnAllSymON.StopChangeEvent = True
        Me.btnAllSymON.TabIndex = 61
        Me.btnAllSymON.Text = "全記号ON"
        Me.btnAllSymON.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAllSymON.TextIdent = "symbolON"
        Me.btnAllSymON.TransparentBackground = True
        Me.btnAllSymON.UnitNo = -1
        '
        'chkEnableDB39
        '
        Me.chkEnableDB39.DataIdent = "enableDB39"
        Me.chkEnableDB39.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB39.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB39.Location = New System.Drawing.Point(237, 242)
        Me.chkEnableDB39.Name = "chkEnableDB39"
        Me.chkEnableDB39.RefreshWindow = Nothing
        Me.chkEnableDB39.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB39.TabIndex = 60
        Me.chkEnableDB39.Text = ")"
        Me.chkEnableDB39.TextIdent = ""
        Me.chkEnableDB39.UnitNo = -1
        Me.chkEnableDB39.ValueOff = 0
        Me.chkEnableDB39.ValueOn = 1
        '
        'chkEnableDB38
        '
        Me.chkEnableDB38.DataIdent = "enableDB38"
        Me.chkEnableDB38.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB38.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB38.Location = New System.Drawing.Point(237, 215)
        Me.chkEnableDB38.Name = "chkEnableDB38"
        Me.chkEnableDB38.RefreshWindow = Nothing
        Me.chkEnableDB38.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB38.TabIndex = 59
        Me.chkEnableDB38.Text = "("
        Me.chkEnableDB38.TextIdent = ""
        Me.chkEnableDB38.UnitNo = -1
        Me.chkEnableDB38.ValueOff = 0
        Me.chkEnableDB38.ValueOn = 1
        '
        'chkEnableDB37
        '
        Me.chkEnableDB37.DataIdent = "enableDB37"
        Me.chkEnableDB37.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB37.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB37.Location = New System.Drawing.Point(237, 188)
        Me.chkEnableDB37.Name = "chkEnableDB37"
        Me.chkEnableDB37.RefreshWindow = Nothing
        Me.chkEnableDB37.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB37.TabIndex = 58
        Me.chkEnableDB37.Text = ":"
        Me.chkEnableDB37.TextIdent = ""
        Me.chkEnableDB37.UnitNo = -1
        Me.chkEnableDB37.ValueOff = 0
        Me.chkEnableDB37.ValueOn = 1
        '
        'chkEnableDB36
        '
        Me.chkEnableDB36.DataIdent = "enableDB36"
        Me.chkEnableDB36.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB36.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB36.Location = New System.Drawing.Point(237, 161)
        Me.chkEnableDB36.Name = "chkEnableDB36"
        Me.chkEnableDB36.RefreshWindow = Nothing
        Me.chkEnableDB36.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB36.TabIndex = 57
        Me.chkEnableDB36.Text = "/"
        Me.chkEnableDB36.TextIdent = ""
        Me.chkEnableDB36.UnitNo = -1
        Me.chkEnableDB36.ValueOff = 0
        Me.chkEnableDB36.ValueOn = 1
        '
        'lblScene
        '
        Me.lblScene.DataIdent = ""
        Me.lblScene.DataType = FZ_CustomControl.DATATYPE.BOOL
        Me.lblScene.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblScene.Location = New System.Drawing.Point(8, 26)
        Me.lblScene.Name = "lblScene"
        Me.lblScene.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblScene.RefreshWindow = Nothing
        Me.lblScene.Size = New System.Drawing.Size(94, 19)
        Me.lblScene.StopChangeEvent = True
        Me.lblScene.TabIndex = 55
        Me.lblScene.Text = "シーン："
        Me.lblScene.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblScene.TextIdent = "Scene"
        Me.lblScene.TransparentBackground = True
        Me.lblScene.UnitNo = -1
        '
        'btnAllNumOFF
        '
        Me.btnAllNumOFF.BorderColor = System.Drawing.Color.Empty
        Me.btnAllNumOFF.ButtonStyle = FZ_CustomControl.ButtonStyle.TOGGLE_SWITCH
        Me.btnAllNumOFF.DataIdent = "allNumberOFF"
        Me.btnAllNumOFF.DataType = FZ_CustomControl.DATATYPE.SHORT
        Me.btnAllNumOFF.DropDownMenu = Nothing
        Me.btnAllNumOFF.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnAllNumOFF.Icon = Nothing
        Me.btnAllNumOFF.IconDisabled = Nothing
        Me.btnAllNumOFF.ImageDisabled = Nothing
        Me.btnAllNumOFF.ImageEnabledOFF = Nothing
        Me.btnAllNumOFF.ImageEnabledON = Nothing
        Me.btnAllNumOFF.Location = New System.Drawing.Point(13, 125)
        Me.btnAllNumOFF.Name = "btnAllNumOFF"
        Me.btnAllNumOFF.RefreshWindow = Nothing
        Me.btnAllNumOFF.Size = New System.Drawing.Size(90, 30)
        Me.btnAllNumOFF.StopChangeEvent = True
        Me.btnAllNumOFF.TabIndex = 54
        Me.btnAllNumOFF.Text = "全数字OFF"
        Me.btnAllNumOFF.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAllNumOFF.TextIdent = "NumOFF"
        Me.btnAllNumOFF.TransparentBackground = True
        Me.btnAllNumOFF.UnitNo = -1
        '
        'btnAllNumON
        '
        Me.btnAllNumON.BorderColor = System.Drawing.Color.Empty
        Me.btnAllNumON.ButtonStyle = FZ_CustomControl.ButtonStyle.TOGGLE_SWITCH
        Me.btnAllNumON.DataIdent = "allNumberON"
        Me.btnAllNumON.DataType = FZ_CustomControl.DATATYPE.SHORT
        Me.btnAllNumON.DropDownMenu = Nothing
        Me.btnAllNumON.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnAllNumON.Icon = Nothing
        Me.btnAllNumON.IconDisabled = Nothing
        Me.btnAllNumON.ImageDisabled = Nothing
        Me.btnAllNumON.ImageEnabledOFF = Nothing
        Me.btnAllNumON.ImageEnabledON = Nothing
        Me.btnAllNumON.Location = New System.Drawing.Point(13, 90)
        Me.btnAllNumON.Name = "btnAllNumON"
        Me.btnAllNumON.RefreshWindow = Nothing
        Me.btnAllNumON.Size = New System.Drawing.Size(90, 30)
        Me.btnAllNumON.StopChangeEvent = True
        Me.btnAllNumON.TabIndex = 53
        Me.btnAllNumON.Text = "全数字ON"
        Me.btnAllNumON.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAllNumON.TextIdent = "NumON"
        Me.btnAllNumON.TransparentBackground = True
        Me.btnAllNumON.UnitNo = -1
        '
        'btnAllAlpOFF
        '
        Me.btnAllAlpOFF.BorderColor = System.Drawing.Color.Empty
        Me.btnAllAlpOFF.ButtonStyle = FZ_CustomControl.ButtonStyle.TOGGLE_SWITCH
        Me.btnAllAlpOFF.DataIdent = "allLetterOFF"
        Me.btnAllAlpOFF.DataType = FZ_CustomControl.DATATYPE.SHORT
        Me.btnAllAlpOFF.DropDownMenu = Nothing
        Me.btnAllAlpOFF.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnAllAlpOFF.Icon = Nothing
        Me.btnAllAlpOFF.IconDisabled = Nothing
        Me.btnAllAlpOFF.ImageDisabled = Nothing
        Me.btnAllAlpOFF.ImageEnabledOFF = Nothing
        Me.btnAllAlpOFF.ImageEnabledON = Nothing
        Me.btnAllAlpOFF.Location = New System.Drawing.Point(125, 125)
        Me.btnAllAlpOFF.Name = "btnAllAlpOFF"
        Me.btnAllAlpOFF.RefreshWindow = Nothing
        Me.btnAllAlpOFF.Size = New System.Drawing.Size(90, 30)
        Me.btnAllAlpOFF.StopChangeEvent = True
        Me.btnAllAlpOFF.TabIndex = 52
        Me.btnAllAlpOFF.Text = "全英字OFF"
        Me.btnAllAlpOFF.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAllAlpOFF.TextIdent = "LetterOFF"
        Me.btnAllAlpOFF.TransparentBackground = True
        Me.btnAllAlpOFF.UnitNo = -1
        '
        'btnAllAlpON
        '
        Me.btnAllAlpON.BorderColor = System.Drawing.Color.Empty
        Me.btnAllAlpON.ButtonStyle = FZ_CustomControl.ButtonStyle.TOGGLE_SWITCH
        Me.btnAllAlpON.DataIdent = "allLetterON"
        Me.btnAllAlpON.DataType = FZ_CustomControl.DATATYPE.SHORT
        Me.btnAllAlpON.DropDownMenu = Nothing
        Me.btnAllAlpON.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnAllAlpON.Icon = Nothing
        Me.btnAllAlpON.IconDisabled = Nothing
        Me.btnAllAlpON.ImageDisabled = Nothing
        Me.btnAllAlpON.ImageEnabledOFF = Nothing
        Me.btnAllAlpON.ImageEnabledON = Nothing
        Me.btnAllAlpON.Location = New System.Drawing.Point(125, 90)
        Me.btnAllAlpON.Name = "btnAllAlpON"
        Me.btnAllAlpON.RefreshWindow = Nothing
        Me.btnAllAlpON.Size = New System.Drawing.Size(90, 30)
        Me.btnAllAlpON.StopChangeEvent = True
        Me.btnAllAlpON.TabIndex = 51
        Me.btnAllAlpON.Text = "全英字ON"
        Me.btnAllAlpON.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAllAlpON.TextIdent = "LetterON"
        Me.btnAllAlpON.TransparentBackground = True
        Me.btnAllAlpON.UnitNo = -1
        '
        'chkEnableDB35
        '
        Me.chkEnableDB35.DataIdent = "enableDB35"
        Me.chkEnableDB35.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB35.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB35.Location = New System.Drawing.Point(171, 485)
        Me.chkEnableDB35.Name = "chkEnableDB35"
        Me.chkEnableDB35.RefreshWindow = Nothing
        Me.chkEnableDB35.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB35.TabIndex = 48
        Me.chkEnableDB35.Text = "Z"
        Me.chkEnableDB35.TextIdent = ""
        Me.chkEnableDB35.UnitNo = -1
        Me.chkEnableDB35.ValueOff = 0
        Me.chkEnableDB35.ValueOn = 1
        '
        'chkEnableDB34
        '
        Me.chkEnableDB34.DataIdent = "enableDB34"
        Me.chkEnableDB34.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB34.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB34.Location = New System.Drawing.Point(171, 458)
        Me.chkEnableDB34.Name = "chkEnableDB34"
        Me.chkEnableDB34.RefreshWindow = Nothing
        Me.chkEnableDB34.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB34.TabIndex = 47
        Me.chkEnableDB34.Text = "Y"
        Me.chkEnableDB34.TextIdent = ""
        Me.chkEnableDB34.UnitNo = -1
        Me.chkEnableDB34.ValueOff = 0
        Me.chkEnableDB34.ValueOn = 1
        '
        'chkEnableDB33
        '
        Me.chkEnableDB33.DataIdent = "enableDB33"
        Me.chkEnableDB33.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB33.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB33.Location = New System.Drawing.Point(171, 431)
        Me.chkEnableDB33.Name = "chkEnableDB33"
        Me.chkEnableDB33.RefreshWindow = Nothing
        Me.chkEnableDB33.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB33.TabIndex = 46
        Me.chkEnableDB33.Text = "X"
        Me.chkEnableDB33.TextIdent = ""
        Me.chkEnableDB33.UnitNo = -1
        Me.chkEnableDB33.ValueOff = 0
        Me.chkEnableDB33.ValueOn = 1
        '
        'chkEnableDB32
        '
        Me.chkEnableDB32.DataIdent = "enableDB32"
        Me.chkEnableDB32.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB32.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB32.Location = New System.Drawing.Point(171, 404)
        Me.chkEnableDB32.Name = "chkEnableDB32"
        Me.chkEnableDB32.RefreshWindow = Nothing
        Me.chkEnableDB32.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB32.TabIndex = 45
        Me.chkEnableDB32.Text = "W"
        Me.chkEnableDB32.TextIdent = ""
        Me.chkEnableDB32.UnitNo = -1
        Me.chkEnableDB32.ValueOff = 0
        Me.chkEnableDB32.ValueOn = 1
        '
        'chkEnableDB31
        '
        Me.chkEnableDB31.DataIdent = "enableDB31"
        Me.chkEnableDB31.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB31.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB31.Location = New System.Drawing.Point(171, 377)
        Me.chkEnableDB31.Name = "chkEnableDB31"
        Me.chkEnableDB31.RefreshWindow = Nothing
        Me.chkEnableDB31.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB31.TabIndex = 44
        Me.chkEnableDB31.Text = "V"
        Me.chkEnableDB31.TextIdent = ""
        Me.chkEnableDB31.UnitNo = -1
        Me.chkEnableDB31.ValueOff = 0
        Me.chkEnableDB31.ValueOn = 1
        '
        'chkEnableDB30
        '
        Me.chkEnableDB30.DataIdent = "enableDB30"
        Me.chkEnableDB30.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB30.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB30.Location = New System.Drawing.Point(171, 350)
        Me.chkEnableDB30.Name = "chkEnableDB30"
        Me.chkEnableDB30.RefreshWindow = Nothing
        Me.chkEnableDB30.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB30.TabIndex = 43
        Me.chkEnableDB30.Text = "U"
        Me.chkEnableDB30.TextIdent = ""
        Me.chkEnableDB30.UnitNo = -1
        Me.chkEnableDB30.ValueOff = 0
        Me.chkEnableDB30.ValueOn = 1
        '
        'chkEnableDB29
        '
        Me.chkEnableDB29.DataIdent = "enableDB29"
        Me.chkEnableDB29.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB29.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB29.Location = New System.Drawing.Point(171, 323)
        Me.chkEnableDB29.Name = "chkEnableDB29"
        Me.chkEnableDB29.RefreshWindow = Nothing
        Me.chkEnableDB29.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB29.TabIndex = 42
        Me.chkEnableDB29.Text = "T"
        Me.chkEnableDB29.TextIdent = ""
        Me.chkEnableDB29.UnitNo = -1
        Me.chkEnableDB29.ValueOff = 0
        Me.chkEnableDB29.ValueOn = 1
        '
        'chkEnableDB28
        '
        Me.chkEnableDB28.DataIdent = "enableDB28"
        Me.chkEnableDB28.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB28.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB28.Location = New System.Drawing.Point(171, 296)
        Me.chkEnableDB28.Name = "chkEnableDB28"
        Me.chkEnableDB28.RefreshWindow = Nothing
        Me.chkEnableDB28.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB28.TabIndex = 41
        Me.chkEnableDB28.Text = "S"
        Me.chkEnableDB28.TextIdent = ""
        Me.chkEnableDB28.UnitNo = -1
        Me.chkEnableDB28.ValueOff = 0
        Me.chkEnableDB28.ValueOn = 1
        '
        'chkEnableDB27
        '
        Me.chkEnableDB27.DataIdent = "enableDB27"
        Me.chkEnableDB27.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB27.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB27.Location = New System.Drawing.Point(171, 269)
        Me.chkEnableDB27.Name = "chkEnableDB27"
        Me.chkEnableDB27.RefreshWindow = Nothing
        Me.chkEnableDB27.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB27.TabIndex = 40
        Me.chkEnableDB27.Text = "R"
        Me.chkEnableDB27.TextIdent = ""
        Me.chkEnableDB27.UnitNo = -1
        Me.chkEnableDB27.ValueOff = 0
        Me.chkEnableDB27.ValueOn = 1
        '
        'chkEnableDB26
        '
        Me.chkEnableDB26.DataIdent = "enableDB26"
        Me.chkEnableDB26.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB26.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB26.Location = New System.Drawing.Point(171, 242)
        Me.chkEnableDB26.Name = "chkEnableDB26"
        Me.chkEnableDB26.RefreshWindow = Nothing
        Me.chkEnableDB26.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB26.TabIndex = 39
        Me.chkEnableDB26.Text = "Q"
        Me.chkEnableDB26.TextIdent = ""
        Me.chkEnableDB26.UnitNo = -1
        Me.chkEnableDB26.ValueOff = 0
        Me.chkEnableDB26.ValueOn = 1
        '
        'chkEnableDB25
        '
        Me.chkEnableDB25.DataIdent = "enableDB25"
        Me.chkEnableDB25.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB25.Location = New System.Drawing.Point(171, 215)
        Me.chkEnableDB25.Name = "chkEnableDB25"
        Me.chkEnableDB25.RefreshWindow = Nothing
        Me.chkEnableDB25.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB25.TabIndex = 38
        Me.chkEnableDB25.Text = "P"
        Me.chkEnableDB25.TextIdent = ""
        Me.chkEnableDB25.UnitNo = -1
        Me.chkEnableDB25.ValueOff = 0
        Me.chkEnableDB25.ValueOn = 1
        '
        'chkEnableDB24
        '
        Me.chkEnableDB24.DataIdent = "enableDB24"
        Me.chkEnableDB24.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB24.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB24.Location = New System.Drawing.Point(171, 188)
        Me.chkEnableDB24.Name = "chkEnableDB24"
        Me.chkEnableDB24.RefreshWindow = Nothing
        Me.chkEnableDB24.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB24.TabIndex = 37
        Me.chkEnableDB24.Text = "O"
        Me.chkEnableDB24.TextIdent = ""
        Me.chkEnableDB24.UnitNo = -1
        Me.chkEnableDB24.ValueOff = 0
        Me.chkEnableDB24.ValueOn = 1
        '
        'chkEnableDB23
        '
        Me.chkEnableDB23.DataIdent = "enableDB23"
        Me.chkEnableDB23.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB23.Location = New System.Drawing.Point(171, 161)
        Me.chkEnableDB23.Name = "chkEnableDB23"
        Me.chkEnableDB23.RefreshWindow = Nothing
        Me.chkEnableDB23.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB23.TabIndex = 36
        Me.chkEnableDB23.Text = "N"
        Me.chkEnableDB23.TextIdent = ""
        Me.chkEnableDB23.UnitNo = -1
        Me.chkEnableDB23.ValueOff = 0
        Me.chkEnableDB23.ValueOn = 1
        '
        'chkEnableDB22
        '
        Me.chkEnableDB22.DataIdent = "enableDB22"
        Me.chkEnableDB22.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB22.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB22.Location = New System.Drawing.Point(125, 485)
        Me.chkEnableDB22.Name = "chkEnableDB22"
        Me.chkEnableDB22.RefreshWindow = Nothing
        Me.chkEnableDB22.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB22.TabIndex = 35
        Me.chkEnableDB22.Text = "M"
        Me.chkEnableDB22.TextIdent = ""
        Me.chkEnableDB22.UnitNo = -1
        Me.chkEnableDB22.ValueOff = 0
        Me.chkEnableDB22.ValueOn = 1
        '
        'chkEnableDB21
        '
        Me.chkEnableDB21.DataIdent = "enableDB21"
        Me.chkEnableDB21.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB21.Location = New System.Drawing.Point(125, 458)
        Me.chkEnableDB21.Name = "chkEnableDB21"
        Me.chkEnableDB21.RefreshWindow = Nothing
        Me.chkEnableDB21.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB21.TabIndex = 34
        Me.chkEnableDB21.Text = "L"
        Me.chkEnableDB21.TextIdent = ""
        Me.chkEnableDB21.UnitNo = -1
        Me.chkEnableDB21.ValueOff = 0
        Me.chkEnableDB21.ValueOn = 1
        '
        'chkEnableDB20
        '
        Me.chkEnableDB20.DataIdent = "enableDB20"
        Me.chkEnableDB20.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB20.Location = New System.Drawing.Point(125, 431)
        Me.chkEnableDB20.Name = "chkEnableDB20"
        Me.chkEnableDB20.RefreshWindow = Nothing
        Me.chkEnableDB20.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB20.TabIndex = 33
        Me.chkEnableDB20.Text = "K"
        Me.chkEnableDB20.TextIdent = ""
        Me.chkEnableDB20.UnitNo = -1
        Me.chkEnableDB20.ValueOff = 0
        Me.chkEnableDB20.ValueOn = 1
        '
        'chkEnableDB19
        '
        Me.chkEnableDB19.DataIdent = "enableDB19"
        Me.chkEnableDB19.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB19.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB19.Location = New System.Drawing.Point(125, 404)
        Me.chkEnableDB19.Name = "chkEnableDB19"
        Me.chkEnableDB19.RefreshWindow = Nothing
        Me.chkEnableDB19.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB19.TabIndex = 32
        Me.chkEnableDB19.Text = "J"
        Me.chkEnableDB19.TextIdent = ""
        Me.chkEnableDB19.UnitNo = -1
        Me.chkEnableDB19.ValueOff = 0
        Me.chkEnableDB19.ValueOn = 1
        '
        'chkEnableDB18
        '
        Me.chkEnableDB18.DataIdent = "enableDB18"
        Me.chkEnableDB18.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB18.Location = New System.Drawing.Point(125, 377)
        Me.chkEnableDB18.Name = "chkEnableDB18"
        Me.chkEnableDB18.RefreshWindow = Nothing
        Me.chkEnableDB18.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB18.TabIndex = 31
        Me.chkEnableDB18.Text = "I"
        Me.chkEnableDB18.TextIdent = ""
        Me.chkEnableDB18.UnitNo = -1
        Me.chkEnableDB18.ValueOff = 0
        Me.chkEnableDB18.ValueOn = 1
        '
        'chkEnableDB17
        '
        Me.chkEnableDB17.DataIdent = "enableDB17"
        Me.chkEnableDB17.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB17.Location = New System.Drawing.Point(125, 350)
        Me.chkEnableDB17.Name = "chkEnableDB17"
        Me.chkEnableDB17.RefreshWindow = Nothing
        Me.chkEnableDB17.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB17.TabIndex = 30
        Me.chkEnableDB17.Text = "H"
        Me.chkEnableDB17.TextIdent = ""
        Me.chkEnableDB17.UnitNo = -1
        Me.chkEnableDB17.ValueOff = 0
        Me.chkEnableDB17.ValueOn = 1
        '
        'chkEnableDB16
        '
        Me.chkEnableDB16.DataIdent = "enableDB16"
        Me.chkEnableDB16.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB16.Location = New System.Drawing.Point(125, 323)
        Me.chkEnableDB16.Name = "chkEnableDB16"
        Me.chkEnableDB16.RefreshWindow = Nothing
        Me.chkEnableDB16.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB16.TabIndex = 29
        Me.chkEnableDB16.Text = "G"
        Me.chkEnableDB16.TextIdent = ""
        Me.chkEnableDB16.UnitNo = -1
        Me.chkEnableDB16.ValueOff = 0
        Me.chkEnableDB16.ValueOn = 1
        '
        'chkEnableDB15
        '
        Me.chkEnableDB15.DataIdent = "enableDB15"
        Me.chkEnableDB15.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB15.Location = New System.Drawing.Point(125, 296)
        Me.chkEnableDB15.Name = "chkEnableDB15"
        Me.chkEnableDB15.RefreshWindow = Nothing
        Me.chkEnableDB15.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB15.TabIndex = 28
        Me.chkEnableDB15.Text = "F"
        Me.chkEnableDB15.TextIdent = ""
        Me.chkEnableDB15.UnitNo = -1
        Me.chkEnableDB15.ValueOff = 0
        Me.chkEnableDB15.ValueOn = 1
        '
        'chkEnableDB14
        '
        Me.chkEnableDB14.DataIdent = "enableDB14"
        Me.chkEnableDB14.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB14.Location = New System.Drawing.Point(125, 269)
        Me.chkEnableDB14.Name = "chkEnableDB14"
        Me.chkEnableDB14.RefreshWindow = Nothing
        Me.chkEnableDB14.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB14.TabIndex = 27
        Me.chkEnableDB14.Text = "E"
        Me.chkEnableDB14.TextIdent = ""
        Me.chkEnableDB14.UnitNo = -1
        Me.chkEnableDB14.ValueOff = 0
        Me.chkEnableDB14.ValueOn = 1
        '
        'chkEnableDB13
        '
        Me.chkEnableDB13.DataIdent = "enableDB13"
        Me.chkEnableDB13.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB13.Location = New System.Drawing.Point(125, 242)
        Me.chkEnableDB13.Name = "chkEnableDB13"
        Me.chkEnableDB13.RefreshWindow = Nothing
        Me.chkEnableDB13.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB13.TabIndex = 26
        Me.chkEnableDB13.Text = "D"
        Me.chkEnableDB13.TextIdent = ""
        Me.chkEnableDB13.UnitNo = -1
        Me.chkEnableDB13.ValueOff = 0
        Me.chkEnableDB13.ValueOn = 1
        '
        'chkEnableDB12
        '
        Me.chkEnableDB12.DataIdent = "enableDB12"
        Me.chkEnableDB12.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB12.Location = New System.Drawing.Point(125, 215)
        Me.chkEnableDB12.Name = "chkEnableDB12"
        Me.chkEnableDB12.RefreshWindow = Nothing
        Me.chkEnableDB12.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB12.TabIndex = 25
        Me.chkEnableDB12.Text = "C"
        Me.chkEnableDB12.TextIdent = ""
        Me.chkEnableDB12.UnitNo = -1
        Me.chkEnableDB12.ValueOff = 0
        Me.chkEnableDB12.ValueOn = 1
        '
        'chkEnableDB11
        '
        Me.chkEnableDB11.DataIdent = "enableDB11"
        Me.chkEnableDB11.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB11.Location = New System.Drawing.Point(125, 188)
        Me.chkEnableDB11.Name = "chkEnableDB11"
        Me.chkEnableDB11.RefreshWindow = Nothing
        Me.chkEnableDB11.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB11.TabIndex = 24
        Me.chkEnableDB11.Text = "B"
        Me.chkEnableDB11.TextIdent = ""
        Me.chkEnableDB11.UnitNo = -1
        Me.chkEnableDB11.ValueOff = 0
        Me.chkEnableDB11.ValueOn = 1
        '
        'chkEnableDB10
        '
        Me.chkEnableDB10.DataIdent = "enableDB10"
        Me.chkEnableDB10.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB10.Location = New System.Drawing.Point(125, 161)
        Me.chkEnableDB10.Name = "chkEnableDB10"
        Me.chkEnableDB10.RefreshWindow = Nothing
        Me.chkEnableDB10.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB10.TabIndex = 23
        Me.chkEnableDB10.Text = "A"
        Me.chkEnableDB10.TextIdent = ""
        Me.chkEnableDB10.UnitNo = -1
        Me.chkEnableDB10.ValueOff = 0
        Me.chkEnableDB10.ValueOn = 1
        '
        'chkEnableDB9
        '
        Me.chkEnableDB9.DataIdent = "enableDB09"
        Me.chkEnableDB9.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB9.Location = New System.Drawing.Point(13, 404)
        Me.chkEnableDB9.Name = "chkEnableDB9"
        Me.chkEnableDB9.RefreshWindow = Nothing
        Me.chkEnableDB9.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB9.TabIndex = 22
        Me.chkEnableDB9.Text = "9"
        Me.chkEnableDB9.TextIdent = ""
        Me.chkEnableDB9.UnitNo = -1
        Me.chkEnableDB9.ValueOff = 0
        Me.chkEnableDB9.ValueOn = 1
        '
        'chkEnableDB8
        '
        Me.chkEnableDB8.DataIdent = "enableDB08"
        Me.chkEnableDB8.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB8.Location = New System.Drawing.Point(13, 377)
        Me.chkEnableDB8.Name = "chkEnableDB8"
        Me.chkEnableDB8.RefreshWindow = Nothing
        Me.chkEnableDB8.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB8.TabIndex = 21
        Me.chkEnableDB8.Text = "8"
        Me.chkEnableDB8.TextIdent = ""
        Me.chkEnableDB8.UnitNo = -1
        Me.chkEnableDB8.ValueOff = 0
        Me.chkEnableDB8.ValueOn = 1
        '
        'chkEnableDB7
        '
        Me.chkEnableDB7.DataIdent = "enableDB07"
        Me.chkEnableDB7.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB7.Location = New System.Drawing.Point(13, 350)
        Me.chkEnableDB7.Name = "chkEnableDB7"
        Me.chkEnableDB7.RefreshWindow = Nothing
        Me.chkEnableDB7.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB7.TabIndex = 20
        Me.chkEnableDB7.Text = "7"
        Me.chkEnableDB7.TextIdent = ""
        Me.chkEnableDB7.UnitNo = -1
        Me.chkEnableDB7.ValueOff = 0
        Me.chkEnableDB7.ValueOn = 1
        '
        'chkEnableDB6
        '
        Me.chkEnableDB6.DataIdent = "enableDB06"
        Me.chkEnableDB6.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB6.Location = New System.Drawing.Point(13, 323)
        Me.chkEnableDB6.Name = "chkEnableDB6"
        Me.chkEnableDB6.RefreshWindow = Nothing
        Me.chkEnableDB6.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB6.TabIndex = 19
        Me.chkEnableDB6.Text = "6"
        Me.chkEnableDB6.TextIdent = ""
        Me.chkEnableDB6.UnitNo = -1
        Me.chkEnableDB6.ValueOff = 0
        Me.chkEnableDB6.ValueOn = 1
        '
        'chkEnableDB5
        '
        Me.chkEnableDB5.DataIdent = "enableDB05"
        Me.chkEnableDB5.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB5.Location = New System.Drawing.Point(13, 296)
        Me.chkEnableDB5.Name = "chkEnableDB5"
        Me.chkEnableDB5.RefreshWindow = Nothing
        Me.chkEnableDB5.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB5.TabIndex = 18
        Me.chkEnableDB5.Text = "5"
        Me.chkEnableDB5.TextIdent = ""
        Me.chkEnableDB5.UnitNo = -1
        Me.chkEnableDB5.ValueOff = 0
        Me.chkEnableDB5.ValueOn = 1
        '
        'chkEnableDB4
        '
        Me.chkEnableDB4.DataIdent = "enableDB04"
        Me.chkEnableDB4.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB4.Location = New System.Drawing.Point(13, 269)
        Me.chkEnableDB4.Name = "chkEnableDB4"
        Me.chkEnableDB4.RefreshWindow = Nothing
        Me.chkEnableDB4.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB4.TabIndex = 17
        Me.chkEnableDB4.Text = "4"
        Me.chkEnableDB4.TextIdent = ""
        Me.chkEnableDB4.UnitNo = -1
        Me.chkEnableDB4.ValueOff = 0
        Me.chkEnableDB4.ValueOn = 1
        '
        'chkEnableDB3
        '
        Me.chkEnableDB3.DataIdent = "enableDB03"
        Me.chkEnableDB3.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB3.Location = New System.Drawing.Point(13, 242)
        Me.chkEnableDB3.Name = "chkEnableDB3"
        Me.chkEnableDB3.RefreshWindow = Nothing
        Me.chkEnableDB3.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB3.TabIndex = 16
        Me.chkEnableDB3.Text = "3"
        Me.chkEnableDB3.TextIdent = ""
        Me.chkEnableDB3.UnitNo = -1
        Me.chkEnableDB3.ValueOff = 0
        Me.chkEnableDB3.ValueOn = 1
        '
        'chkEnableDB2
        '
        Me.chkEnableDB2.DataIdent = "enableDB02"
        Me.chkEnableDB2.DataType = FZ_CustomControl.DATATYPE.SINT
        Me.chkEnableDB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB2.Location = New System.Drawing.Point(13, 215)
    End Sub
#End Region

End Class
