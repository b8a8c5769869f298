Imports FZFormBase
Imports FZ_CustomControl

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'chkEnableDB2
        '
        Me.chkEnableDB2.Name = "chkEnableDB2"
        Me.chkEnableDB2.RefreshWindow = Nothing
        Me.chkEnableDB2.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB2.TabIndex = 15
        Me.chkEnableDB2.Text = "2"
        Me.chkEnableDB2.TextIdent = ""
        Me.chkEnableDB2.UnitNo = -1
        Me.chkEnableDB2.ValueOff = 0
        Me.chkEnableDB2.ValueOn = 1
        Me.chkEnableDB1.DataIdent = "enableDB01"
        Me.chkEnableDB1.DataType = FZ_CustomControl.DATATYPE.LWORD
        Me.chkEnableDB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB1.Location = New System.Drawing.Point(13, 188)
        Me.chkEnableDB1.Name = "chkEnableDB1"
        Me.chkEnableDB1.RefreshWindow = Nothing
        Me.chkEnableDB1.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB1.TabIndex = 14
        Me.chkEnableDB1.Text = "1"
        Me.chkEnableDB1.TextIdent = ""
        Me.chkEnableDB1.UnitNo = -1
        Me.chkEnableDB1.ValueOff = 0
        Me.chkEnableDB1.ValueOn = 1
        Me.chkEnableDB0.DataIdent = "enableDB00"
        Me.chkEnableDB0.DataType = FZ_CustomControl.DATATYPE.LWORD
        Me.chkEnableDB0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkEnableDB0.Location = New System.Drawing.Point(13, 161)
        Me.chkEnableDB0.Name = "chkEnableDB0"
        Me.chkEnableDB0.RefreshWindow = Nothing
        Me.chkEnableDB0.Size = New System.Drawing.Size(40, 21)
        Me.chkEnableDB0.TabIndex = 13
        Me.chkEnableDB0.Text = "0"
        Me.chkEnableDB0.TextIdent = ""
        Me.chkEnableDB0.UnitNo = -1
        Me.chkEnableDB0.ValueOff = 0
        Me.chkEnableDB0.ValueOn = 1
        Me.lblDicUnit.DataIdent = ""
        Me.lblDicUnit.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblDicUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblDicUnit.Location = New System.Drawing.Point(8, 53)
        Me.lblDicUnit.Name = "lblDicUnit"
        Me.lblDicUnit.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDicUnit.RefreshWindow = Nothing
        Me.lblDicUnit.Size = New System.Drawing.Size(96, 19)
        Me.lblDicUnit.StopChangeEvent = True
        Me.lblDicUnit.TabIndex = 7
        Me.lblDicUnit.Text = "辞書ユニット："
        Me.lblDicUnit.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDicUnit.TextIdent = "DicUnit"
        Me.lblDicUnit.TransparentBackground = True
        Me.lblDicUnit.UnitNo = -1
        '
        'tabMenu4
        '
        Me.tabMenu4.Controls.Add(Me.lblMessage2)
        Me.tabMenu4.Controls.Add(Me.lblMessage)
        Me.tabMenu4.Controls.Add(Me.grpDicRegist)
        Me.tabMenu4.Location = New System.Drawing.Point(4, 23)
        Me.tabMenu4.Name = "tabMenu4"
        Me.tabMenu4.Size = New System.Drawing.Size(1016, 701)
        Me.tabMenu4.TabIndex = 4
        Me.tabMenu4.Text = "辞書登録"
        '
        'lblMessage2
        '
        Me.lblMessage2.DataIdent = ""
        Me.lblMessage2.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblMessage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMessage2.Location = New System.Drawing.Point(14, 150)
        Me.lblMessage2.Name = "lblMessage2"
        Me.lblMessage2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMessage2.RefreshWindow = Nothing
        Me.lblMessage2.Size = New System.Drawing.Size(340, 23)
        Me.lblMessage2.StopChangeEvent = True
        Me.lblMessage2.TabIndex = 2
        Me.lblMessage2.Text = "画面上で登録要否とコードを編集できます"
        Me.lblMessage2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMessage2.TextIdent = "lblMessage2"
        Me.lblMessage2.TransparentBackground = True
        Me.lblMessage2.UnitNo = -1
        '
        'lblMessage
        '
        Me.lblMessage.DataIdent = ""
        Me.lblMessage.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMessage.Location = New System.Drawing.Point(13, 125)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMessage.RefreshWindow = Nothing
        Me.lblMessage.Size = New System.Drawing.Size(341, 23)
        Me.lblMessage.StopChangeEvent = True
        Me.lblMessage.TabIndex = 1
        Me.lblMessage.Text = "確認計測してください"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMessage.TextIdent = "lblMessage"
        Me.lblMessage.TransparentBackground = True
        Me.lblMessage.UnitNo = -1
        '
        'grpDicRegist
        '
        Me.grpDicRegist.Controls.Add(Me.chbIsRegistAll)
        Me.grpDicRegist.Controls.Add(Me.btnRegister)
        Me.grpDicRegist.Controls.Add(Me.btnMeasDicRegist)
        Me.grpDicRegist.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDicRegist.FrameWidth = 2
        Me.grpDicRegist.Location = New System.Drawing.Point(13, 5)
        Me.grpDicRegist.Name = "grpDicRegist"
        Me.grpDicRegist.Size = New System.Drawing.Size(341, 111)
        Me.grpDicRegist.TabIndex = 3
        Me.grpDicRegist.TextIdent = "DicRegist"
        Me.grpDicRegist.TitleColor = System.Drawing.Color.Black
        Me.grpDicRegist.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpDicRegist.TitleText = "辞書登録"
        Me.grpDicRegist.TransparentBackground = False
        '
        'chbIsRegistAll
        '
        Me.chbIsRegistAll.DataIdent = "isRegisterAll"
        Me.chbIsRegistAll.DataType = FZ_CustomControl.DATATYPE.LWORD
        Me.chbIsRegistAll.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chbIsRegistAll.Location = New System.Drawing.Point(10, 82)
        Me.chbIsRegistAll.Name = "chbIsRegistAll"
        Me.chbIsRegistAll.RefreshWindow = Nothing
        Me.chbIsRegistAll.Size = New System.Drawing.Size(325, 21)
        Me.chbIsRegistAll.TabIndex = 56
        Me.chbIsRegistAll.Text = "文字登録可否の初期状態が登録になる"
        Me.chbIsRegistAll.TextIdent = "isRegisterAll"
        Me.chbIsRegistAll.UnitNo = -1
        Me.chbIsRegistAll.ValueOff = 0
        Me.chbIsRegistAll.ValueOn = 1
        '
        'btnRegister
        '
        Me.btnRegister.BorderColor = System.Drawing.Color.Empty
        Me.btnRegister.ButtonStyle = FZ_CustomControl.ButtonStyle.Default
        Me.btnRegister.DataIdent = "DicRegister"
        Me.btnRegister.DataType = FZ_CustomControl.DATATYPE.BUTTON
        Me.btnRegister.DropDownMenu = Nothing
        Me.btnRegister.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnRegister.Icon = Nothing
        Me.btnRegister.IconDisabled = Nothing
        Me.btnRegister.ImageDisabled = Nothing
        Me.btnRegister.ImageEnabledOFF = Nothing
        Me.btnRegister.ImageEnabledON = Nothing
        Me.btnRegister.Location = New System.Drawing.Point(189, 36)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.RefreshWindow = Nothing
        Me.btnRegister.Size = New System.Drawing.Size(100, 40)
        Me.btnRegister.StopChangeEvent = True
        Me.btnRegister.TabIndex = 55
        Me.btnRegister.Text = "文字登録"
        Me.btnRegister.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRegister.TextIdent = "btnRegister"
        Me.btnRegister.TransparentBackground = True
        Me.btnRegister.UnitNo = -1
        '
        'btnMeasDicRegist
        '
        Me.btnMeasDicRegist.BorderColor = System.Drawing.Color.Empty
        Me.btnMeasDicRegist.ButtonStyle = FZ_CustomControl.ButtonStyle.Default
        Me.btnMeasDicRegist.DataIdent = "measDicRegister"
        Me.btnMeasDicRegist.DataType = FZ_CustomControl.DATATYPE.BUTTON
        Me.btnMeasDicRegist.DropDownMenu = Nothing
        Me.btnMeasDicRegist.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnMeasDicRegist.Icon = Nothing
        Me.btnMeasDicRegist.IconDisabled = Nothing
        Me.btnMeasDicRegist.ImageDisabled = Nothing
        Me.btnMeasDicRegist.ImageEnabledOFF = Nothing
        Me.btnMeasDicRegist.ImageEnabledON = Nothing
        Me.btnMeasDicRegist.Location = New System.Drawing.Point(50, 36)
        Me.btnMeasDicRegist.Name = "btnMeasDicRegist"
        Me.btnMeasDicRegist.RefreshWindow = Nothing
        Me.btnMeasDicRegist.Size = New System.Drawing.Size(100, 40)
        Me.btnMeasDicRegist.StopChangeEvent = True
        Me.btnMeasDicRegist.TabIndex = 54
        Me.btnMeasDicRegist.Text = "確認計測"
        Me.btnMeasDicRegist.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMeasDicRegist.TextIdent = "btnMeasure"
        Me.btnMeasDicRegist.TransparentBackground = True
        Me.btnMeasDicRegist.UnitNo = -1
        '
        'tabMenu5
        '
        Me.tabMenu5.Controls.Add(Me.btnUpdate)
        Me.tabMenu5.Controls.Add(Me.pnlTerm)
        Me.tabMenu5.Controls.Add(Me.pnlMargin)
        Me.tabMenu5.Controls.Add(Me.GroupPanel7)
        Me.tabMenu5.Controls.Add(Me.pnlDate)
        Me.tabMenu5.Location = New System.Drawing.Point(4, 23)
        Me.tabMenu5.Name = "tabMenu5"
        Me.tabMenu5.Size = New System.Drawing.Size(1016, 701)
        Me.tabMenu5.TabIndex = 5
        Me.tabMenu5.Text = "日付パラメータ"
        '
        'btnUpdate
        '
        Me.btnUpdate.BorderColor = System.Drawing.Color.Empty
        Me.btnUpdate.ButtonStyle = FZ_CustomControl.ButtonStyle.Default
        Me.btnUpdate.DataIdent = "dateUpdate"
        Me.btnUpdate.DataType = FZ_CustomControl.DATATYPE.BUTTON
        Me.btnUpdate.DropDownMenu = Nothing
        Me.btnUpdate.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnUpdate.Icon = Nothing
        Me.btnUpdate.IconDisabled = Nothing
        Me.btnUpdate.ImageDisabled = Nothing
        Me.btnUpdate.ImageEnabledOFF = Nothing
        Me.btnUpdate.ImageEnabledON = Nothing
        Me.btnUpdate.Location = New System.Drawing.Point(247, 584)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.RefreshWindow = Nothing
        Me.btnUpdate.Size = New System.Drawing.Size(120, 40)
        Me.btnUpdate.StopChangeEvent = True
        Me.btnUpdate.TabIndex = 12
        Me.btnUpdate.Text = "日付更新"
        Me.btnUpdate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUpdate.TextIdent = "btnUpdate"
        Me.btnUpdate.TransparentBackground = False
        Me.btnUpdate.UnitNo = -1
        '
        'pnlTerm
        '
        Me.pnlTerm.Controls.Add(Me.vsTermDay)
        Me.pnlTerm.Controls.Add(Me.lblTermDay)
        Me.pnlTerm.Controls.Add(Me.vsTermMonth)
        Me.pnlTerm.Controls.Add(Me.lblTermMonth)
        Me.pnlTerm.Controls.Add(Me.vsTermYear)
        Me.pnlTerm.Controls.Add(Me.lblTermYear)
        Me.pnlTerm.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlTerm.FrameWidth = 2
        Me.pnlTerm.Location = New System.Drawing.Point(13, 66)
        Me.pnlTerm.Name = "pnlTerm"
        Me.pnlTerm.Size = New System.Drawing.Size(354, 104)
        Me.pnlTerm.TabIndex = 13
        Me.pnlTerm.TextIdent = "pnlTerm"
        Me.pnlTerm.TitleColor = System.Drawing.Color.Black
        Me.pnlTerm.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.pnlTerm.TitleText = "使用期間設定"
        Me.pnlTerm.TransparentBackground = False
        '
        'vsTermDay
        '
        Me.vsTermDay.AdjustMode = FZ_CustomControl.ARRAYSTYLE.NONADJUST
        Me.vsTermDay.DataIdent = "termDay0"
        Me.vsTermDay.DataType = FZ_CustomControl.DATATYPE.BUTTON
        Me.vsTermDay.DecimalDigits = 0
        Me.vsTermDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.vsTermDay.Interval = 100
        Me.vsTermDay.Location = New System.Drawing.Point(146, 72)
        Me.vsTermDay.MaxValue = 999.0R
        Me.vsTermDay.MinValue = -999.0R
        Me.vsTermDay.Name = "vsTermDay"
        Me.vsTermDay.PushChange = 1.0R
        Me.vsTermDay.PushMargin = 500
        Me.vsTermDay.RefreshWindow = Nothing
        Me.vsTermDay.Size = New System.Drawing.Size(200, 25)
        Me.vsTermDay.StopChangeEvent = True
        Me.vsTermDay.TabIndex = 5
        Me.vsTermDay.Text = "ValueSetControl1"
        Me.vsTermDay.TextIdent = ""
        Me.vsTermDay.TransparentBackground = True
        Me.vsTermDay.UnitNo = -1
        Me.vsTermDay.Value = 0
        '
        'lblTermDay
        '
        Me.lblTermDay.DataIdent = ""
        Me.lblTermDay.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblTermDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblTermDay.Location = New System.Drawing.Point(8, 77)
        Me.lblTermDay.Name = "lblTermDay"
        Me.lblTermDay.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTermDay.RefreshWindow = Nothing
        Me.lblTermDay.Size = New System.Drawing.Size(129, 14)
        Me.lblTermDay.StopChangeEvent = True
        Me.lblTermDay.TabIndex = 4
        Me.lblTermDay.Text = "日:"
        Me.lblTermDay.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTermDay.TextIdent = "lblTermDay"
        Me.lblTermDay.TransparentBackground = True
        Me.lblTermDay.UnitNo = -1
        '
        'vsTermMonth
        '
        Me.vsTermMonth.AdjustMode = FZ_CustomControl.ARRAYSTYLE.NONADJUST
        Me.vsTermMonth.DataIdent = "termMonth0"
        Me.vsTermMonth.DataType = FZ_CustomControl.DATATYPE.BUTTON
        Me.vsTermMonth.DecimalDigits = 0
        Me.vsTermMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.vsTermMonth.Interval = 100
        Me.vsTermMonth.Location = New System.Drawing.Point(146, 46)
        Me.vsTermMonth.MaxValue = 99.0R
        Me.vsTermMonth.MinValue = 0.0R
        Me.vsTermMonth.Name = "vsTermMonth"
        Me.vsTermMonth.PushChange = 1.0R
        Me.vsTermMonth.PushMargin = 500
        Me.vsTermMonth.RefreshWindow = Nothing
        Me.vsTermMonth.Size = New System.Drawing.Size(200, 25)
        Me.vsTermMonth.StopChangeEvent = True
        Me.vsTermMonth.TabIndex = 3
        Me.vsTermMonth.Text = "ValueSetControl1"
        Me.vsTermMonth.TextIdent = ""
        Me.vsTermMonth.TransparentBackground = True
        Me.vsTermMonth.UnitNo = -1
        Me.vsTermMonth.Value = 0
        '
        'lblTermMonth
        '
        Me.lblTermMonth.DataIdent = ""
        Me.lblTermMonth.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblTermMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblTermMonth.Location = New System.Drawing.Point(8, 51)
        Me.lblTermMonth.Name = "lblTermMonth"
        Me.lblTermMonth.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTermMonth.RefreshWindow = Nothing
        Me.lblTermMonth.Size = New System.Drawing.Size(129, 16)
        Me.lblTermMonth.StopChangeEvent = True
        Me.lblTermMonth.TabIndex = 2
        Me.lblTermMonth.Text = "月:"
        Me.lblTermMonth.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTermMonth.TextIdent = "lblTermMonth"
        Me.lblTermMonth.TransparentBackground = True
        Me.lblTermMonth.UnitNo = -1
        '
        'vsTermYear
        '
        Me.vsTermYear.AdjustMode = FZ_CustomControl.ARRAYSTYLE.NONADJUST
        Me.vsTermYear.DataIdent = "termYear0"
        Me.vsTermYear.DataType = FZ_CustomControl.DATATYPE.BUTTON
        Me.vsTermYear.DecimalDigits = 0
        Me.vsTermYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.vsTermYear.Interval = 100
        Me.vsTermYear.Location = New System.Drawing.Point(146, 18)
        Me.vsTermYear.MaxValue = 99.0R
        Me.vsTermYear.MinValue = 0.0R
        Me.vsTermYear.Name = "vsTermYear"
        Me.vsTermYear.PushChange = 1.0R
        Me.vsTermYear.PushMargin = 500
        Me.vsTermYear.RefreshWindow = Nothing
        Me.vsTermYear.Size = New System.Drawing.Size(200, 25)
        Me.vsTermYear.StopChangeEvent = True
        Me.vsTermYear.TabIndex = 1
        Me.vsTermYear.Text = "ValueSetControl1"
        Me.vsTermYear.TextIdent = ""
        Me.vsTermYear.TransparentBackground = True
        Me.vsTermYear.UnitNo = -1
        Me.vsTermYear.Value = 0
        '
        'lblTermYear
        '
        Me.lblTermYear.DataIdent = ""
        Me.lblTermYear.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblTermYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblTermYear.Location = New System.Drawing.Point(8, 23)
        Me.lblTermYear.Name = "lblTermYear"
        Me.lblTermYear.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTermYear.RefreshWindow = Nothing
        Me.lblTermYear.Size = New System.Drawing.Size(129, 15)
        Me.lblTermYear.StopChangeEvent = True
        Me.lblTermYear.TabIndex = 0
        Me.lblTermYear.Text = "年:"
        Me.lblTermYear.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTermYear.TextIdent = "lblTermYear"
        Me.lblTermYear.TransparentBackground = True
        Me.lblTermYear.UnitNo = -1
        '
        'pnlMargin
        '
        Me.pnlMargin.Controls.Add(Me.GroupPanel6)
        Me.pnlMargin.Controls.Add(Me.lblAutoUpdate)
        Me.pnlMargin.Controls.Add(Me.vsBackMargin)
        Me.pnlMargin.Controls.Add(Me.lblBack)
        Me.pnlMargin.Controls.Add(Me.vsForwardMargin)
        Me.pnlMargin.Controls.Add(Me.lblFoward)
        Me.pnlMargin.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlMargin.FrameWidth = 2
        Me.pnlMargin.Location = New System.Drawing.Point(13, 413)
        Me.pnlMargin.Name = "pnlMargin"
        Me.pnlMargin.Size = New System.Drawing.Size(354, 165)
        Me.pnlMargin.TabIndex = 14
        Me.pnlMargin.TextIdent = "commonSetting"
        Me.pnlMargin.TitleColor = System.Drawing.Color.Black
        Me.pnlMargin.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.pnlMargin.TitleText = "共通設定"
        Me.pnlMargin.TransparentBackground = False
        '
        'GroupPanel6
        '
        Me.GroupPanel6.Controls.Add(Me.rbUpdate2)
        Me.GroupPanel6.Controls.Add(Me.rbUpdate1)
        Me.GroupPanel6.Controls.Add(Me.rbUpdate0)
        Me.GroupPanel6.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel6.FrameWidth = 0
        Me.GroupPanel6.Location = New System.Drawing.Point(131, 16)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(212, 78)
        Me.GroupPanel6.TabIndex = 0
        Me.GroupPanel6.TextIdent = ""
        Me.GroupPanel6.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel6.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.GroupPanel6.TitleText = ""
        Me.GroupPanel6.TransparentBackground = False
        '
        'rbUpdate2
        '
        Me.rbUpdate2.DataIdent = "autoUpdate"
        Me.rbUpdate2.DataType = FZ_CustomControl.DATATYPE.LWORD
        Me.rbUpdate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbUpdate2.Location = New System.Drawing.Point(14, 52)
        Me.rbUpdate2.Name = "rbUpdate2"
        Me.rbUpdate2.RefreshWindow = Nothing
        Me.rbUpdate2.Size = New System.Drawing.Size(160, 22)
        Me.rbUpdate2.TabIndex = 2
        Me.rbUpdate2.Text = "常時更新"
        Me.rbUpdate2.TextIdent = "rbUpdate2"
        Me.rbUpdate2.TransparentBackground = True
        Me.rbUpdate2.UnitNo = -1
        Me.rbUpdate2.Value = 2
        '
        'rbUpdate1
        '
        Me.rbUpdate1.DataIdent = "autoUpdate"
        Me.rbUpdate1.DataType = FZ_CustomControl.DATATYPE.LWORD
        Me.rbUpdate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbUpdate1.Location = New System.Drawing.Point(14, 28)
        Me.rbUpdate1.Name = "rbUpdate1"
        Me.rbUpdate1.RefreshWindow = Nothing
        Me.rbUpdate1.Size = New System.Drawing.Size(170, 22)
        Me.rbUpdate1.TabIndex = 1
        Me.rbUpdate1.Text = "起動後１回目の計測"
        Me.rbUpdate1.TextIdent = "rbUpdate1"
        Me.rbUpdate1.TransparentBackground = True
        Me.rbUpdate1.UnitNo = -1
        Me.rbUpdate1.Value = 1
        '
        'rbUpdate0
        '
        Me.rbUpdate0.DataIdent = "autoUpdate"
        Me.rbUpdate0.DataType = FZ_CustomControl.DATATYPE.LWORD
        Me.rbUpdate0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbUpdate0.Location = New System.Drawing.Point(14, 4)
        Me.rbUpdate0.Name = "rbUpdate0"
        Me.rbUpdate0.RefreshWindow = Nothing
        Me.rbUpdate0.Size = New System.Drawing.Size(170, 22)
        Me.rbUpdate0.TabIndex = 0
        Me.rbUpdate0.Text = "更新しない"
        Me.rbUpdate0.TextIdent = "rbUpdate0"
        Me.rbUpdate0.TransparentBackground = True
        Me.rbUpdate0.UnitNo = -1
        Me.rbUpdate0.Value = 0
        '
        'lblAutoUpdate
        '
        Me.lblAutoUpdate.DataIdent = ""
        Me.lblAutoUpdate.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblAutoUpdate.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblAutoUpdate.Location = New System.Drawing.Point(8, 23)
        Me.lblAutoUpdate.Name = "lblAutoUpdate"
        Me.lblAutoUpdate.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAutoUpdate.RefreshWindow = Nothing
        Me.lblAutoUpdate.Size = New System.Drawing.Size(118, 20)
        Me.lblAutoUpdate.StopChangeEvent = True
        Me.lblAutoUpdate.TabIndex = 5
        Me.lblAutoUpdate.Text = "自動更新:"
        Me.lblAutoUpdate.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAutoUpdate.TextIdent = "lblAutoUpdate"
        Me.lblAutoUpdate.TransparentBackground = True
        Me.lblAutoUpdate.UnitNo = -1
        '
        'vsBackMargin
        '
        Me.vsBackMargin.AdjustMode = FZ_CustomControl.ARRAYSTYLE.NONADJUST
        Me.vsBackMargin.DataIdent = "backMargin"
        Me.vsBackMargin.DataType = FZ_CustomControl.DATATYPE.LWORD
        Me.vsBackMargin.DecimalDigits = 0
        Me.vsBackMargin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.vsBackMargin.Interval = 100
        Me.vsBackMargin.Location = New System.Drawing.Point(156, 131)
        Me.vsBackMargin.MaxValue = 99.0R
        Me.vsBackMargin.MinValue = 0.0R
        Me.vsBackMargin.Name = "vsBackMargin"
        Me.vsBackMargin.PushChange = 1.0R
        Me.vsBackMargin.PushMargin = 500
        Me.vsBackMargin.RefreshWindow = Nothing
        Me.vsBackMargin.Size = New System.Drawing.Size(180, 25)
        Me.vsBackMargin.StopChangeEvent = True
        Me.vsBackMargin.TabIndex = 3
        Me.vsBackMargin.Text = "ValueSetControl1"
        Me.vsBackMargin.TextIdent = ""
        Me.vsBackMargin.TransparentBackground = True
        Me.vsBackMargin.UnitNo = -1
        Me.vsBackMargin.Value = 0
        '
        'lblBack
        '
        Me.lblBack.DataIdent = ""
        Me.lblBack.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblBack.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblBack.Location = New System.Drawing.Point(8, 136)
        Me.lblBack.Name = "lblBack"
        Me.lblBack.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblBack.RefreshWindow = Nothing
        Me.lblBack.Size = New System.Drawing.Size(132, 20)
        Me.lblBack.StopChangeEvent = True
        Me.lblBack.TabIndex = 2
        Me.lblBack.Text = "後マージン:"
        Me.lblBack.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblBack.TextIdent = "lblBack"
        Me.lblBack.TransparentBackground = True
        Me.lblBack.UnitNo = -1
        '
        'vsForwardMargin
        '
        Me.vsForwardMargin.AdjustMode = FZ_CustomControl.ARRAYSTYLE.NONADJUST
        Me.vsForwardMargin.DataIdent = "forwardMargin"
        Me.vsForwardMargin.DataType = FZ_CustomControl.DATATYPE.LWORD
        Me.vsForwardMargin.DecimalDigits = 0
        Me.vsForwardMargin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.vsForwardMargin.Interval = 100
        Me.vsForwardMargin.Location = New System.Drawing.Point(156, 100)
        Me.vsForwardMargin.MaxValue = 99.0R
        Me.vsForwardMargin.MinValue = 0.0R
        Me.vsForwardMargin.Name = "vsForwardMargin"
        Me.vsForwardMargin.PushChange = 1.0R
        Me.vsForwardMargin.PushMargin = 500
        Me.vsForwardMargin.RefreshWindow = Nothing
        Me.vsForwardMargin.Size = New System.Drawing.Size(180, 25)
        Me.vsForwardMargin.StopChangeEvent = True
        Me.vsForwardMargin.TabIndex = 1
        Me.vsForwardMargin.Text = "ValueSetControl1"
        Me.vsForwardMargin.TextIdent = ""
        Me.vsForwardMargin.TransparentBackground = True
        Me.vsForwardMargin.UnitNo = -1
        Me.vsForwardMargin.Value = 0
        '
        'lblFoward
        '
        Me.lblFoward.DataIdent = ""
        Me.lblFoward.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblFoward.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblFoward.Location = New System.Drawing.Point(8, 105)
        Me.lblFoward.Name = "lblFoward"
        Me.lblFoward.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblFoward.RefreshWindow = Nothing
        Me.lblFoward.Size = New System.Drawing.Size(132, 20)
        Me.lblFoward.StopChangeEvent = True
        Me.lblFoward.TabIndex = 0
        Me.lblFoward.Text = "前マージン:"
        Me.lblFoward.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblFoward.TextIdent = "lblFoward"
        Me.lblFoward.TransparentBackground = True
        Me.lblFoward.UnitNo = -1
        '
        'GroupPanel7
        '
        Me.GroupPanel7.Controls.Add(Me.rdoLineNo3)
        Me.GroupPanel7.Controls.Add(Me.rdoLineNo2)
        Me.GroupPanel7.Controls.Add(Me.rdoLineNo1)
        Me.GroupPanel7.Controls.Add(Me.rdoLineNo0)
        Me.GroupPanel7.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel7.FrameWidth = 2
        Me.GroupPanel7.Location = New System.Drawing.Point(13, 5)
        Me.GroupPanel7.Name = "GroupPanel7"
        Me.GroupPanel7.Size = New System.Drawing.Size(354, 55)
        Me.GroupPanel7.TabIndex = 15
        Me.GroupPanel7.TextIdent = "selectLine"
        Me.GroupPanel7.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel7.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.GroupPanel7.TitleText = "行目選択"
        Me.GroupPanel7.TransparentBackground = False
        '
        'rdoLineNo3
        '
        Me.rdoLineNo3.DataIdent = "operateLineNo"
        Me.rdoLineNo3.DataType = FZ_CustomControl.DATATYPE.BUTTON
        Me.rdoLineNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoLineNo3.Location = New System.Drawing.Point(266, 23)
        Me.rdoLineNo3.Name = "rdoLineNo3"
        Me.rdoLineNo3.RefreshWindow = Nothing
        Me.rdoLineNo3.Size = New System.Drawing.Size(80, 21)
        Me.rdoLineNo3.TabIndex = 3
        Me.rdoLineNo3.Text = "４行目"
        Me.rdoLineNo3.TextIdent = "line4"
        Me.rdoLineNo3.TransparentBackground = True
        Me.rdoLineNo3.UnitNo = -1
        Me.rdoLineNo3.Value = 3
        '
        'rdoLineNo2
        '
        Me.rdoLineNo2.DataIdent = "operateLineNo"
        Me.rdoLineNo2.DataType = FZ_CustomControl.DATATYPE.BUTTON
        Me.rdoLineNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoLineNo2.Location = New System.Drawing.Point(180, 23)
        Me.rdoLineNo2.Name = "rdoLineNo2"
        Me.rdoLineNo2.RefreshWindow = Nothing
        Me.rdoLineNo2.Size = New System.Drawing.Size(80, 21)
        Me.rdoLineNo2.TabIndex = 2
        Me.rdoLineNo2.Text = "３行目"
        Me.rdoLineNo2.TextIdent = "line3"
        Me.rdoLineNo2.TransparentBackground = True
        Me.rdoLineNo2.UnitNo = -1
        Me.rdoLineNo2.Value = 2
        '
        'rdoLineNo1
        '
        Me.rdoLineNo1.DataIdent = "operateLineNo"
        Me.rdoLineNo1.DataType = FZ_CustomControl.DATATYPE.BUTTON
        Me.rdoLineNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoLineNo1.Location = New System.Drawing.Point(94, 23)
        Me.rdoLineNo1.Name = "rdoLineNo1"
        Me.rdoLineNo1.RefreshWindow = Nothing
        Me.rdoLineNo1.Size = New System.Drawing.Size(80, 21)
        Me.rdoLineNo1.TabIndex = 1
        Me.rdoLineNo1.Text = "２行目"
        Me.rdoLineNo1.TextIdent = "line2"
        Me.rdoLineNo1.TransparentBackground = True
        Me.rdoLineNo1.UnitNo = -1
        Me.rdoLineNo1.Value = 1
        '
        'rdoLineNo0
        '
        Me.rdoLineNo0.Checked = True
        Me.rdoLineNo0.DataIdent = "operateLineNo"
        Me.rdoLineNo0.DataType = FZ_CustomControl.DATATYPE.BUTTON
        Me.rdoLineNo0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoLineNo0.Location = New System.Drawing.Point(8, 23)
        Me.rdoLineNo0.Name = "rdoLineNo0"
        Me.rdoLineNo0.RefreshWindow = Nothing
        Me.rdoLineNo0.Size = New System.Drawing.Size(80, 21)
        Me.rdoLineNo0.TabIndex = 0
        Me.rdoLineNo0.TabStop = True
        Me.rdoLineNo0.Text = "１行目　"
        Me.rdoLineNo0.TextIdent = "line1"
        Me.rdoLineNo0.TransparentBackground = True
        Me.rdoLineNo0.UnitNo = -1
        Me.rdoLineNo0.Value = 0
        '
        'pnlDate
        '
        Me.pnlDate.Controls.Add(Me.pnlConvertADintoJpnEra)
        Me.pnlDate.Controls.Add(Me.lblOrderMonthDay)
        Me.pnlDate.Controls.Add(Me.GroupPanel4)
        Me.pnlDate.Controls.Add(Me.GroupPanel3)
        Me.pnlDate.Controls.Add(Me.GroupPanel5)
        Me.pnlDate.Controls.Add(Me.lblAdjustMonthEnd)
        Me.pnlDate.Controls.Add(Me.lblZeroSuppress)
        Me.pnlDate.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlDate.FrameWidth = 2
        Me.pnlDate.Location = New System.Drawing.Point(13, 176)
        Me.pnlDate.Name = "pnlDate"
        Me.pnlDate.Size = New System.Drawing.Size(354, 231)
        Me.pnlDate.TabIndex = 16
        Me.pnlDate.TextIdent = "pnlDate"
        Me.pnlDate.TitleColor = System.Drawing.Color.Black
        Me.pnlDate.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.pnlDate.TitleText = "日付設定"
        Me.pnlDate.TransparentBackground = False
        '
        'pnlConvertADintoJpnEra
        '
        Me.pnlConvertADintoJpnEra.Controls.Add(Me.lblFirstYearJpnEra)
        Me.pnlConvertADintoJpnEra.Controls.Add(Me.vsFirstYearJpnEra)
        Me.pnlConvertADintoJpnEra.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlConvertADintoJpnEra.FrameWidth = 2
        Me.pnlConvertADintoJpnEra.Location = New System.Drawing.Point(7, 164)
        Me.pnlConvertADintoJpnEra.Name = "pnlConvertADintoJpnEra"
        Me.pnlConvertADintoJpnEra.Size = New System.Drawing.Size(339, 58)
        Me.pnlConvertADintoJpnEra.TabIndex = 0
        Me.pnlConvertADintoJpnEra.TextIdent = "pnlConvertADintoJpnEra"
        Me.pnlConvertADintoJpnEra.TitleColor = System.Drawing.Color.Black
        Me.pnlConvertADintoJpnEra.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.pnlConvertADintoJpnEra.TitleText = "西暦から元号への変換設定"
        Me.pnlConvertADintoJpnEra.TransparentBackground = False
        '
        'lblFirstYearJpnEra
        '
        Me.lblFirstYearJpnEra.DataIdent = ""
        Me.lblFirstYearJpnEra.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblFirstYearJpnEra.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblFirstYearJpnEra.Location = New System.Drawing.Point(7, 30)
        Me.lblFirstYearJpnEra.Name = "lblFirstYearJpnEra"
        Me.lblFirstYearJpnEra.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblFirstYearJpnEra.RefreshWindow = Nothing
        Me.lblFirstYearJpnEra.Size = New System.Drawing.Size(138, 20)
        Me.lblFirstYearJpnEra.StopChangeEvent = True
        Me.lblFirstYearJpnEra.TabIndex = 15
        Me.lblFirstYearJpnEra.Text = "元号の元年："
        Me.lblFirstYearJpnEra.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblFirstYearJpnEra.TextIdent = "lblFirstYearJpnEra"
        Me.lblFirstYearJpnEra.TransparentBackground = True
        Me.lblFirstYearJpnEra.UnitNo = -1
        '
        'vsFirstYearJpnEra
        '
        Me.vsFirstYearJpnEra.AdjustMode = FZ_CustomControl.ARRAYSTYLE.NONADJUST
        Me.vsFirstYearJpnEra.DataIdent = "FirstYearJpnEra0"
        Me.vsFirstYearJpnEra.DataType = FZ_CustomControl.DATATYPE.BUTTON
        Me.vsFirstYearJpnEra.DecimalDigits = 0
        Me.vsFirstYearJpnEra.Interval = 100
        Me.vsFirstYearJpnEra.Location = New System.Drawing.Point(148, 25)
        Me.vsFirstYearJpnEra.MaxValue = 9999.0R
        Me.vsFirstYearJpnEra.MinValue = 0.0R
        Me.vsFirstYearJpnEra.Name = "vsFirstYearJpnEra"
        Me.vsFirstYearJpnEra.PushChange = 1.0R
        Me.vsFirstYearJpnEra.PushMargin = 500
        Me.vsFirstYearJpnEra.RefreshWindow = Nothing
        Me.vsFirstYearJpnEra.Size = New System.Drawing.Size(180, 25)
        Me.vsFirstYearJpnEra.StopChangeEvent = True
        Me.vsFirstYearJpnEra.TabIndex = 10
        Me.vsFirstYearJpnEra.Text = "ValueSetControl1"
        Me.vsFirstYearJpnEra.TextIdent = ""
        Me.vsFirstYearJpnEra.TransparentBackground = True
        Me.vsFirstYearJpnEra.UnitNo = -1
        Me.vsFirstYearJpnEra.Value = 2019.0R
        '
        'lblOrderMonthDay
        '
        Me.lblOrderMonthDay.DataIdent = ""
        Me.lblOrderMonthDay.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblOrderMonthDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblOrderMonthDay.Location = New System.Drawing.Point(8, 57)
        Me.lblOrderMonthDay.Name = "lblOrderMonthDay"
        Me.lblOrderMonthDay.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblOrderMonthDay.RefreshWindow = Nothing
        Me.lblOrderMonthDay.Size = New System.Drawing.Size(117, 20)
        Me.lblOrderMonthDay.StopChangeEvent = True
        Me.lblOrderMonthDay.TabIndex = 4
        Me.lblOrderMonthDay.Text = "月日計算順序:"
        Me.lblOrderMonthDay.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblOrderMonthDay.TextIdent = "lblOrderMonthDay"
        Me.lblOrderMonthDay.TransparentBackground = True
        Me.lblOrderMonthDay.UnitNo = -1
        '
        'GroupPanel4
        '
        Me.GroupPanel4.Controls.Add(Me.rbAdjust2)
        Me.GroupPanel4.Controls.Add(Me.rbAdjust1)
        Me.GroupPanel4.Controls.Add(Me.rbAdjust0)
        Me.GroupPanel4.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel4.FrameWidth = 0
        Me.GroupPanel4.Location = New System.Drawing.Point(131, 82)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(212, 75)
        Me.GroupPanel4.TabIndex = 5
        Me.GroupPanel4.TextIdent = ""
        Me.GroupPanel4.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel4.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.GroupPanel4.TitleText = ""
        Me.GroupPanel4.TransparentBackground = False
        '
        'rbAdjust2
        '
        Me.rbAdjust2.DataIdent = "adjustMonthEnd0"
        Me.rbAdjust2.DataType = FZ_CustomControl.DATATYPE.BUTTON
        Me.rbAdjust2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbAdjust2.ForeColor = System.Drawing.Color.Black
        Me.rbAdjust2.Location = New System.Drawing.Point(14, 52)
        Me.rbAdjust2.Name = "rbAdjust2"
        Me.rbAdjust2.RefreshWindow = Nothing
        Me.rbAdjust2.Size = New System.Drawing.Size(196, 22)
        Me.rbAdjust2.TabIndex = 4
        Me.rbAdjust2.Text = "次の月の日数分ずれ"
        Me.rbAdjust2.TextIdent = "rbAdjust2"
        Me.rbAdjust2.TransparentBackground = True
        Me.rbAdjust2.UnitNo = -1
        Me.rbAdjust2.Value = 2
        '
        'rbAdjust1
        '
        Me.rbAdjust1.DataIdent = "adjustMonthEnd0"
        Me.rbAdjust1.DataType = FZ_CustomControl.DATATYPE.BUTTON
        Me.rbAdjust1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbAdjust1.ForeColor = System.Drawing.Color.Black
        Me.rbAdjust1.Location = New System.Drawing.Point(14, 28)
        Me.rbAdjust1.Name = "rbAdjust1"
        Me.rbAdjust1.RefreshWindow = Nothing
        Me.rbAdjust1.Size = New System.Drawing.Size(196, 22)
        Me.rbAdjust1.TabIndex = 3
        Me.rbAdjust1.Text = "次の月の開始日"
        Me.rbAdjust1.TextIdent = "rbAdjust1"
        Me.rbAdjust1.TransparentBackground = True
        Me.rbAdjust1.UnitNo = -1
        Me.rbAdjust1.Value = 1
        '
        'rbAdjust0
        '
        Me.rbAdjust0.DataIdent = "adjustMonthEnd0"
        Me.rbAdjust0.DataType = FZ_CustomControl.DATATYPE.BUTTON
        Me.rbAdjust0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbAdjust0.ForeColor = System.Drawing.Color.Black
        Me.rbAdjust0.Location = New System.Drawing.Point(14, 4)
        Me.rbAdjust0.Name = "rbAdjust0"
        Me.rbAdjust0.RefreshWindow = Nothing
        Me.rbAdjust0.Size = New System.Drawing.Size(196, 22)
        Me.rbAdjust0.TabIndex = 2
        Me.rbAdjust0.Text = "現在の月の最終日"
        Me.rbAdjust0.TextIdent = "rbAdjust0"
        Me.rbAdjust0.TransparentBackground = True
        Me.rbAdjust0.UnitNo = -1
        Me.rbAdjust0.Value = 0
        '
        'GroupPanel3
        '
        Me.GroupPanel3.Controls.Add(Me.rbOrder0)
        Me.GroupPanel3.Controls.Add(Me.rbOrder1)
        Me.GroupPanel3.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel3.FrameWidth = 0
        Me.GroupPanel3.Location = New System.Drawing.Point(131, 48)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(212, 30)
        Me.GroupPanel3.TabIndex = 6
        Me.GroupPanel3.TextIdent = ""
        Me.GroupPanel3.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel3.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.GroupPanel3.TitleText = ""
        Me.GroupPanel3.TransparentBackground = False
        '
        'rbOrder0
        '
        Me.rbOrder0.DataIdent = "orderMonthDay0"
        Me.rbOrder0.DataType = FZ_CustomControl.DATATYPE.BUTTON
        Me.rbOrder0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbOrder0.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
