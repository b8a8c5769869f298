Option Strict Off
Option Explicit On

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm
#Region "Windows フォーム デザイナのサポートに必要なメソッドです。コード エディタを使って変更しないでください。"
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.
        'Do not modify it using the code editor.
        Me.rbOrder0.Location = New System.Drawing.Point(14, 4)
        Me.rbOrder0.Name = "rbOrder0"
        Me.rbOrder0.RefreshWindow = Nothing
        Me.rbOrder0.Size = New System.Drawing.Size(94, 22)
        Me.rbOrder0.TabIndex = 2
        Me.rbOrder0.Text = "月→日"
        Me.rbOrder0.TextIdent = "rbOrder0"
        Me.rbOrder0.TransparentBackground = True
        Me.rbOrder0.UnitNo = -1
        Me.rbOrder0.Value = 0
        '
        'rbOrder1
        '
        Me.rbOrder1.DataIdent = "orderMonthDay0"
        Me.rbOrder1.DataType = FZ_CustomControl.DATATYPE.TYPE_INT
        Me.rbOrder1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbOrder1.Location = New System.Drawing.Point(114, 4)
        Me.rbOrder1.Name = "rbOrder1"
        Me.rbOrder1.RefreshWindow = Nothing
        Me.rbOrder1.Size = New System.Drawing.Size(96, 22)
        Me.rbOrder1.TabIndex = 1
        Me.rbOrder1.Text = "日→月"
        Me.rbOrder1.TextIdent = "rbOrder1"
        Me.rbOrder1.TransparentBackground = True
        Me.rbOrder1.UnitNo = -1
        Me.rbOrder1.Value = 1
        '
        'GroupPanel5
        '
        Me.GroupPanel5.Controls.Add(Me.rbZero0)
        Me.GroupPanel5.Controls.Add(Me.rbZero1)
        Me.GroupPanel5.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel5.FrameWidth = 0
        Me.GroupPanel5.Location = New System.Drawing.Point(131, 15)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(212, 30)
        Me.GroupPanel5.TabIndex = 7
        Me.GroupPanel5.TextIdent = ""
        Me.GroupPanel5.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel5.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.GroupPanel5.TitleText = ""
        Me.GroupPanel5.TransparentBackground = False
        '
        'rbZero0
        '
        Me.rbZero0.DataIdent = "zeroSuppress0"
        Me.rbZero0.DataType = FZ_CustomControl.DATATYPE.TYPE_INT
        Me.rbZero0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbZero0.Location = New System.Drawing.Point(14, 4)
        Me.rbZero0.Name = "rbZero0"
        Me.rbZero0.RefreshWindow = Nothing
        Me.rbZero0.Size = New System.Drawing.Size(94, 22)
        Me.rbZero0.TabIndex = 2
        Me.rbZero0.Text = "0"
        Me.rbZero0.TextIdent = "rbZero0"
        Me.rbZero0.TransparentBackground = True
        Me.rbZero0.UnitNo = -1
        Me.rbZero0.Value = 0
        '
        'rbZero1
        '
        Me.rbZero1.DataIdent = "zeroSuppress0"
        Me.rbZero1.DataType = FZ_CustomControl.DATATYPE.TYPE_INT
        Me.rbZero1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbZero1.Location = New System.Drawing.Point(114, 4)
        Me.rbZero1.Name = "rbZero1"
        Me.rbZero1.RefreshWindow = Nothing
        Me.rbZero1.Size = New System.Drawing.Size(96, 22)
        Me.rbZero1.TabIndex = 1
        Me.rbZero1.Text = "空白"
        Me.rbZero1.TextIdent = "rbZero1"
        Me.rbZero1.TransparentBackground = True
        Me.rbZero1.UnitNo = -1
        Me.rbZero1.Value = 1
        '
        'lblAdjustMonthEnd
        '
        Me.lblAdjustMonthEnd.DataIdent = ""
        Me.lblAdjustMonthEnd.DataType = FZ_CustomControl.DATATYPE.TYPE_STRING
        Me.lblAdjustMonthEnd.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblAdjustMonthEnd.Location = New System.Drawing.Point(8, 91)
        Me.lblAdjustMonthEnd.Name = "lblAdjustMonthEnd"
        Me.lblAdjustMonthEnd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAdjustMonthEnd.RefreshWindow = Nothing
        Me.lblAdjustMonthEnd.Size = New System.Drawing.Size(118, 20)
        Me.lblAdjustMonthEnd.StopChangeEvent = True
        Me.lblAdjustMonthEnd.TabIndex = 5
        Me.lblAdjustMonthEnd.Text = "月末調整:"
        Me.lblAdjustMonthEnd.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAdjustMonthEnd.TextIdent = "lblAdjustMonthEnd"
        Me.lblAdjustMonthEnd.TransparentBackground = True
        Me.lblAdjustMonthEnd.UnitNo = -1
        '
        'lblZeroSuppress
        '
        Me.lblZeroSuppress.DataIdent = ""
        Me.lblZeroSuppress.DataType = FZ_CustomControl.DATATYPE.TYPE_STRING
        Me.lblZeroSuppress.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblZeroSuppress.Location = New System.Drawing.Point(8, 23)
        Me.lblZeroSuppress.Name = "lblZeroSuppress"
        Me.lblZeroSuppress.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblZeroSuppress.RefreshWindow = Nothing
        Me.lblZeroSuppress.Size = New System.Drawing.Size(118, 20)
        Me.lblZeroSuppress.StopChangeEvent = True
        Me.lblZeroSuppress.TabIndex = 2
        Me.lblZeroSuppress.Text = "十の位表示:"
        Me.lblZeroSuppress.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblZeroSuppress.TextIdent = "lblZeroSuppress"
        Me.lblZeroSuppress.TransparentBackground = True
        Me.lblZeroSuppress.UnitNo = -1
        '
        'tabMenu6
        '
        Me.tabMenu6.Controls.Add(Me.pnlFile)
        Me.tabMenu6.Controls.Add(Me.pnlDetailString)
        Me.tabMenu6.Controls.Add(Me.pnlString)
        Me.tabMenu6.Location = New System.Drawing.Point(4, 23)
        Me.tabMenu6.Name = "tabMenu6"
        Me.tabMenu6.Size = New System.Drawing.Size(1016, 701)
        Me.tabMenu6.TabIndex = 6
        Me.tabMenu6.Text = "暗号パラメータ"
        '
        'pnlFile
        '
        Me.pnlFile.Controls.Add(Me.btnLoadFile)
        Me.pnlFile.Controls.Add(Me.btnSaveFile)
        Me.pnlFile.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlFile.FrameWidth = 2
        Me.pnlFile.Location = New System.Drawing.Point(13, 306)
        Me.pnlFile.Name = "pnlFile"
        Me.pnlFile.Size = New System.Drawing.Size(186, 125)
        Me.pnlFile.TabIndex = 0
        Me.pnlFile.TextIdent = "pnlFile"
        Me.pnlFile.TitleColor = System.Drawing.Color.Black
        Me.pnlFile.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.pnlFile.TitleText = "暗号ファイル"
        Me.pnlFile.TransparentBackground = False
        '
        'btnLoadFile
        '
        Me.btnLoadFile.BorderColor = System.Drawing.Color.Empty
        Me.btnLoadFile.ButtonStyle = FZ_CustomControl.ButtonStyle.Normal
        Me.btnLoadFile.DataIdent = "loadfile"
        Me.btnLoadFile.DataType = FZ_CustomControl.DATATYPE.TYPE_INT
        Me.btnLoadFile.DropDownMenu = Nothing
        Me.btnLoadFile.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnLoadFile.Icon = Nothing
        Me.btnLoadFile.IconDisabled = Nothing
        Me.btnLoadFile.ImageDisabled = Nothing
        Me.btnLoadFile.ImageEnabledOFF = Nothing
        Me.btnLoadFile.ImageEnabledON = Nothing
        Me.btnLoadFile.Location = New System.Drawing.Point(28, 25)
        Me.btnLoadFile.Name = "btnLoadFile"
        Me.btnLoadFile.RefreshWindow = Nothing
        Me.btnLoadFile.Size = New System.Drawing.Size(130, 40)
        Me.btnLoadFile.StopChangeEvent = True
        Me.btnLoadFile.TabIndex = 10
        Me.btnLoadFile.Text = "暗号ファイル読込"
        Me.btnLoadFile.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLoadFile.TextIdent = "loadString"
        Me.btnLoadFile.TransparentBackground = False
        Me.btnLoadFile.UnitNo = -1
        '
        'btnSaveFile
        '
        Me.btnSaveFile.BorderColor = System.Drawing.Color.Empty
        Me.btnSaveFile.ButtonStyle = FZ_CustomControl.ButtonStyle.Normal
        Me.btnSaveFile.DataIdent = "savefile"
        Me.btnSaveFile.DataType = FZ_CustomControl.DATATYPE.TYPE_INT
        Me.btnSaveFile.DropDownMenu = Nothing
        Me.btnSaveFile.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSaveFile.Icon = Nothing
        Me.btnSaveFile.IconDisabled = Nothing
        Me.btnSaveFile.ImageDisabled = Nothing
        Me.btnSaveFile.ImageEnabledOFF = Nothing
        Me.btnSaveFile.ImageEnabledON = Nothing
        Me.btnSaveFile.Location = New System.Drawing.Point(28, 71)
        Me.btnSaveFile.Name = "btnSaveFile"
        Me.btnSaveFile.RefreshWindow = Nothing
        Me.btnSaveFile.Size = New System.Drawing.Size(130, 40)
        Me.btnSaveFile.StopChangeEvent = True
        Me.btnSaveFile.TabIndex = 11
        Me.btnSaveFile.Text = "暗号ファイル保存"
        Me.btnSaveFile.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSaveFile.TextIdent = "saveString"
        Me.btnSaveFile.TransparentBackground = False
        Me.btnSaveFile.UnitNo = -1
        '
        'pnlDetailString
        '
        Me.pnlDetailString.Controls.Add(Me.rbMinute2)
        Me.pnlDetailString.Controls.Add(Me.rbMinute1)
        Me.pnlDetailString.Controls.Add(Me.rbHour2)
        Me.pnlDetailString.Controls.Add(Me.rbHour1)
        Me.pnlDetailString.Controls.Add(Me.rbDay2)
        Me.pnlDetailString.Controls.Add(Me.rbDay1)
        Me.pnlDetailString.Controls.Add(Me.rbMonth2)
        Me.pnlDetailString.Controls.Add(Me.rbMonth1)
        Me.pnlDetailString.Controls.Add(Me.rbYear2)
        Me.pnlDetailString.Controls.Add(Me.rbYear1)
        Me.pnlDetailString.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlDetailString.FrameWidth = 2
        Me.pnlDetailString.Location = New System.Drawing.Point(205, 15)
        Me.pnlDetailString.Name = "pnlDetailString"
        Me.pnlDetailString.Size = New System.Drawing.Size(808, 638)
        Me.pnlDetailString.TabIndex = 1
        Me.pnlDetailString.TextIdent = "pnlDetailString"
        Me.pnlDetailString.TitleColor = System.Drawing.Color.Black
        Me.pnlDetailString.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.pnlDetailString.TitleText = "暗号詳細設定"
        Me.pnlDetailString.TransparentBackground = False
        '
        'rbMinute2
        '
        Me.rbMinute2.DataIdent = "minute2"
        Me.rbMinute2.DataType = FZ_CustomControl.DATATYPE.TYPE_INT
        Me.rbMinute2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbMinute2.Location = New System.Drawing.Point(369, 53)
        Me.rbMinute2.Name = "rbMinute2"
        Me.rbMinute2.RefreshWindow = Nothing
        Me.rbMinute2.Size = New System.Drawing.Size(114, 22)
        Me.rbMinute2.TabIndex = 9
        Me.rbMinute2.Text = "暗号分2"
        Me.rbMinute2.TextIdent = "rbMinute2"
        Me.rbMinute2.TransparentBackground = True
        Me.rbMinute2.UnitNo = -1
        Me.rbMinute2.Value = -9999
        '
        'rbMinute1
        '
        Me.rbMinute1.DataIdent = "minute1"
        Me.rbMinute1.DataType = FZ_CustomControl.DATATYPE.TYPE_INT
        Me.rbMinute1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbMinute1.Location = New System.Drawing.Point(251, 53)
        Me.rbMinute1.Name = "rbMinute1"
        Me.rbMinute1.RefreshWindow = Nothing
        Me.rbMinute1.Size = New System.Drawing.Size(116, 22)
        Me.rbMinute1.TabIndex = 8
        Me.rbMinute1.Text = "暗号分1"
        Me.rbMinute1.TextIdent = "rbMinute1"
        Me.rbMinute1.TransparentBackground = True
        Me.rbMinute1.UnitNo = -1
        Me.rbMinute1.Value = 0
        '
        'rbHour2
        '
        Me.rbHour2.DataIdent = "hour2"
        Me.rbHour2.DataType = FZ_CustomControl.DATATYPE.TYPE_INT
        Me.rbHour2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbHour2.Location = New System.Drawing.Point(133, 53)
        Me.rbHour2.Name = "rbHour2"
        Me.rbHour2.RefreshWindow = Nothing
        Me.rbHour2.Size = New System.Drawing.Size(116, 22)
        Me.rbHour2.TabIndex = 7
        Me.rbHour2.Text = "暗号時2"
        Me.rbHour2.TextIdent = "rbHour2"
        Me.rbHour2.TransparentBackground = True
        Me.rbHour2.UnitNo = -1
        Me.rbHour2.Value = -9999
        '
        'rbHour1
        '
        Me.rbHour1.DataIdent = "hour1"
        Me.rbHour1.DataType = FZ_CustomControl.DATATYPE.TYPE_INT
        Me.rbHour1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbHour1.Location = New System.Drawing.Point(15, 53)
        Me.rbHour1.Name = "rbHour1"
        Me.rbHour1.RefreshWindow = Nothing
        Me.rbHour1.Size = New System.Drawing.Size(116, 22)
        Me.rbHour1.TabIndex = 6
        Me.rbHour1.Text = "暗号時1"
        Me.rbHour1.TextIdent = "rbHour1"
        Me.rbHour1.TransparentBackground = True
        Me.rbHour1.UnitNo = -1
        Me.rbHour1.Value = 0
        '
        'rbDay2
        '
        Me.rbDay2.DataIdent = "day2"
        Me.rbDay2.DataType = FZ_CustomControl.DATATYPE.TYPE_INT
        Me.rbDay2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbDay2.Location = New System.Drawing.Point(603, 29)
        Me.rbDay2.Name = "rbDay2"
        Me.rbDay2.RefreshWindow = Nothing
        Me.rbDay2.Size = New System.Drawing.Size(120, 22)
        Me.rbDay2.TabIndex = 5
        Me.rbDay2.Text = "暗号日2"
        Me.rbDay2.TextIdent = "rbDay2"
        Me.rbDay2.TransparentBackground = True
        Me.rbDay2.UnitNo = -1
        Me.rbDay2.Value = -9999
        '
        'rbDay1
        '
        Me.rbDay1.DataIdent = "day1"
        Me.rbDay1.DataType = FZ_CustomControl.DATATYPE.TYPE_INT
        Me.rbDay1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbDay1.Location = New System.Drawing.Point(485, 29)
        Me.rbDay1.Name = "rbDay1"
        Me.rbDay1.RefreshWindow = Nothing
        Me.rbDay1.Size = New System.Drawing.Size(116, 22)
        Me.rbDay1.TabIndex = 4
        Me.rbDay1.Text = "暗号日1"
        Me.rbDay1.TextIdent = "rbDay1"
        Me.rbDay1.TransparentBackground = True
        Me.rbDay1.UnitNo = -1
        Me.rbDay1.Value = 0
        '
        'rbMonth2
        '
        Me.rbMonth2.DataIdent = "month2"
        Me.rbMonth2.DataType = FZ_CustomControl.DATATYPE.TYPE_INT
        Me.rbMonth2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbMonth2.Location = New System.Drawing.Point(369, 29)
        Me.rbMonth2.Name = "rbMonth2"
        Me.rbMonth2.RefreshWindow = Nothing
        Me.rbMonth2.Size = New System.Drawing.Size(114, 22)
        Me.rbMonth2.TabIndex = 3
        Me.rbMonth2.Text = "暗号月2"
        Me.rbMonth2.TextIdent = "rbMonth2"
        Me.rbMonth2.TransparentBackground = True
        Me.rbMonth2.UnitNo = -1
        Me.rbMonth2.Value = -9999
        '
        'rbMonth1
        '
        Me.rbMonth1.DataIdent = "month1"
        Me.rbMonth1.DataType = FZ_CustomControl.DATATYPE.TYPE_INT
        Me.rbMonth1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbMonth1.Location = New System.Drawing.Point(251, 29)
        Me.rbMonth1.Name = "rbMonth1"
        Me.rbMonth1.RefreshWindow = Nothing
        Me.rbMonth1.Size = New System.Drawing.Size(116, 22)
        Me.rbMonth1.TabIndex = 2
        Me.rbMonth1.Text = "暗号月1"
        Me.rbMonth1.TextIdent = "rbMonth1"
        Me.rbMonth1.TransparentBackground = True
        Me.rbMonth1.UnitNo = -1
        Me.rbMonth1.Value = 0
        '
        'rbYear2
        '
        Me.rbYear2.DataIdent = "year2"
        Me.rbYear2.DataType = FZ_CustomControl.DATATYPE.TYPE_INT
        Me.rbYear2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbYear2.Location = New System.Drawing.Point(133, 29)
        Me.rbYear2.Name = "rbYear2"
        Me.rbYear2.RefreshWindow = Nothing
        Me.rbYear2.Size = New System.Drawing.Size(116, 22)
        Me.rbYear2.TabIndex = 1
        Me.rbYear2.Text = "暗号年2"
        Me.rbYear2.TextIdent = "rbYear2"
        Me.rbYear2.TransparentBackground = True
        Me.rbYear2.UnitNo = -1
        Me.rbYear2.Value = -9999
        '
        'rbYear1
        '
        Me.rbYear1.DataIdent = "year1"
        Me.rbYear1.DataType = FZ_CustomControl.DATATYPE.TYPE_INT
        Me.rbYear1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rbYear1.Location = New System.Drawing.Point(15, 29)
        Me.rbYear1.Name = "rbYear1"
        Me.rbYear1.RefreshWindow = Nothing
        Me.rbYear1.Size = New System.Drawing.Size(116, 22)
        Me.rbYear1.TabIndex = 0
        Me.rbYear1.Text = "暗号年1"
        Me.rbYear1.TextIdent = "rbYear1"
        Me.rbYear1.TransparentBackground = True
        Me.rbYear1.UnitNo = -1
        Me.rbYear1.Value = 0
        '
        'pnlString
        '
        Me.pnlString.Controls.Add(Me.cbMinute2)
        Me.pnlString.Controls.Add(Me.cbMinute1)
        Me.pnlString.Controls.Add(Me.cbHour2)
        Me.pnlString.Controls.Add(Me.cbHour1)
        Me.pnlString.Controls.Add(Me.cbDay2)
        Me.pnlString.Controls.Add(Me.cbDay1)
        Me.pnlString.Controls.Add(Me.cbMonth2)
        Me.pnlString.Controls.Add(Me.cbMonth1)
        Me.pnlString.Controls.Add(Me.cbYear2)
        Me.pnlString.Controls.Add(Me.cbYear1)
        Me.pnlString.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlString.FrameWidth = 2
        Me.pnlString.Location = New System.Drawing.Point(13, 15)
        Me.pnlString.Name = "pnlString"
        Me.pnlString.Size = New System.Drawing.Size(186, 285)
        Me.pnlString.TabIndex = 2
        Me.pnlString.TextIdent = "pnlString"
        Me.pnlString.TitleColor = System.Drawing.Color.Black
        Me.pnlString.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.pnlString.TitleText = "暗号使用フラグ設定"
        Me.pnlString.TransparentBackground = False
        '
        'cbMinute2
        '
        Me.cbMinute2.DataIdent = "flagMinute2"
        Me.cbMinute2.DataType = FZ_CustomControl.DATATYPE.TYPE_BOOL
        Me.cbMinute2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cbMinute2.Location = New System.Drawing.Point(13, 245)
        Me.cbMinute2.Name = "cbMinute2"
        Me.cbMinute2.RefreshWindow = Nothing
        Me.cbMinute2.Size = New System.Drawing.Size(165, 22)
        Me.cbMinute2.TabIndex = 9
        Me.cbMinute2.Text = "暗号分2 使用フラグ"
        Me.cbMinute2.TextIdent = "cbMinute2"
        Me.cbMinute2.UnitNo = -1
        Me.cbMinute2.ValueOff = 0
        Me.cbMinute2.ValueOn = 1
        '
        'cbMinute1
        '
        Me.cbMinute1.DataIdent = "flagMinute1"
        Me.cbMinute1.DataType = FZ_CustomControl.DATATYPE.TYPE_BOOL
        Me.cbMinute1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cbMinute1.Location = New System.Drawing.Point(13, 221)
        Me.cbMinute1.Name = "cbMinute1"
        Me.cbMinute1.RefreshWindow = Nothing
        Me.cbMinute1.Size = New System.Drawing.Size(165, 22)
        Me.cbMinute1.TabIndex = 8
        Me.cbMinute1.Text = "暗号分1 使用フラグ"
        Me.cbMinute1.TextIdent = "cbMinute1"
        Me.cbMinute1.UnitNo = -1
        Me.cbMinute1.ValueOff = 0
        Me.cbMinute1.ValueOn = 1
        '
        'cbHour2
        '
        Me.cbHour2.DataIdent = "flagHour2"
        Me.cbHour2.DataType = FZ_CustomControl.DATATYPE.TYPE_BOOL
        Me.cbHour2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cbHour2.Location = New System.Drawing.Point(13, 197)
        Me.cbHour2.Name = "cbHour2"
        Me.cbHour2.RefreshWindow = Nothing
        Me.cbHour2.Size = New System.Drawing.Size(165, 22)
        Me.cbHour2.TabIndex = 7
        Me.cbHour2.Text = "暗号時2 使用フラグ"
        Me.cbHour2.TextIdent = "cbHour2"
        Me.cbHour2.UnitNo = -1
        Me.cbHour2.ValueOff = 0
        Me.cbHour2.ValueOn = 1
        '
        'cbHour1
        '
        Me.cbHour1.DataIdent = "flagHour1"
        Me.cbHour1.DataType = FZ_CustomControl.DATATYPE.TYPE_BOOL
        Me.cbHour1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cbHour1.Location = New System.Drawing.Point(13, 173)
        Me.cbHour1.Name = "cbHour1"
        Me.cbHour1.RefreshWindow = Nothing
        Me.cbHour1.Size = New System.Drawing.Size(165, 22)
        Me.cbHour1.TabIndex = 6
        Me.cbHour1.Text = "暗号時1 使用フラグ"
        Me.cbHour1.TextIdent = "cbHour1"
        Me.cbHour1.UnitNo = -1
        Me.cbHour1.ValueOff = 0
        Me.cbHour1.ValueOn = 1
        '
        'cbDay2
        '
        Me.cbDay2.DataIdent = "flagDay2"
        Me.cbDay2.DataType = FZ_CustomControl.DATATYPE.TYPE_BOOL
        Me.cbDay2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cbDay2.Location = New System.Drawing.Point(13, 149)
        Me.cbDay2.Name = "cbDay2"
        Me.cbDay2.RefreshWindow = Nothing
        Me.cbDay2.Size = New System.Drawing.Size(165, 22)
        Me.cbDay2.TabIndex = 5
        Me.cbDay2.Text = "暗号日2 使用フラグ"
        Me.cbDay2.TextIdent = "cbDay2"
        Me.cbDay2.UnitNo = -1
        Me.cbDay2.ValueOff = 0
        Me.cbDay2.ValueOn = 1
        '
        'cbDay1
        '
        Me.cbDay1.DataIdent = "flagDay1"
        Me.cbDay1.DataType = FZ_CustomControl.DATATYPE.TYPE_BOOL
        Me.cbDay1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cbDay1.Location = New System.Drawing.Point(13, 125)
        Me.cbDay1.Name = "cbDay1"
        Me.cbDay1.RefreshWindow = Nothing
        Me.cbDay1.Size = New System.Drawing.Size(165, 22)
        Me.cbDay1.TabIndex = 4
        Me.cbDay1.Text = "暗号日1 使用フラグ"
        Me.cbDay1.TextIdent = "cbDay1"
        Me.cbDay1.UnitNo = -1
        Me.cbDay1.ValueOff = 0
        Me.cbDay1.ValueOn = 1
        '
        'cbMonth2
        '
        Me.cbMonth2.DataIdent = "flagMonth2"
        Me.cbMonth2.DataType = FZ_CustomControl.DATATYPE.TYPE_BOOL
        Me.cbMonth2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cbMonth2.Location = New System.Drawing.Point(13, 101)
        Me.cbMonth2.Name = "cbMonth2"
        Me.cbMonth2.RefreshWindow = Nothing
        Me.cbMonth2.Size = New System.Drawing.Size(165, 22)
        Me.cbMonth2.TabIndex = 3
        Me.cbMonth2.Text = "暗号月2 使用フラグ"
        Me.cbMonth2.TextIdent = "cbMonth2"
        Me.cbMonth2.UnitNo = -1
        Me.cbMonth2.ValueOff = 0
        Me.cbMonth2.ValueOn = 1
        '
        'cbMonth1
        '
        Me.cbMonth1.DataIdent = "flagMonth1"
        Me.cbMonth1.DataType = FZ_CustomControl.DATATYPE.TYPE_BOOL
        Me.cbMonth1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cbMonth1.Location = New System.Drawing.Point(13, 77)
        Me.cbMonth1.Name = "cbMonth1"
        Me.cbMonth1.RefreshWindow = Nothing
        Me.cbMonth1.Size = New System.Drawing.Size(165, 22)
        Me.cbMonth1.TabIndex = 2
        Me.cbMonth1.Text = "暗号月1 使用フラグ"
        Me.cbMonth1.TextIdent = "cbMonth1"
        Me.cbMonth1.UnitNo = -1
        Me.cbMonth1.ValueOff = 0
        Me.cbMonth1.ValueOn = 1
        '
        'cbYear2
        '
        Me.cbYear2.DataIdent = "flagYear2"
        Me.cbYear2.DataType = FZ_CustomControl.DATATYPE.TYPE_BOOL
        Me.cbYear2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cbYear2.Location = New System.Drawing.Point(13, 53)
        Me.cbYear2.Name = "cbYear2"
        Me.cbYear2.RefreshWindow = Nothing
        Me.cbYear2.Size = New System.Drawing.Size(165, 22)
        Me.cbYear2.TabIndex = 1
        Me.cbYear2.Text = "暗号年2 使用フラグ"
        Me.cbYear2.TextIdent = "cbYear2"
        Me.cbYear2.UnitNo = -1
        Me.cbYear2.ValueOff = 0
        Me.cbYear2.ValueOn = 1
        '
        'cbYear1
        '
        Me.cbYear1.DataIdent = "flagYear1"
        Me.cbYear1.DataType = FZ_CustomControl.DATATYPE.TYPE_BOOL
        Me.cbYear1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cbYear1.Location = New System.Drawing.Point(13, 29)
        Me.cbYear1.Name = "cbYear1"
        Me.cbYear1.RefreshWindow = Nothing
        Me.cbYear1.Size = New System.Drawing.Size(165, 22)
        Me.cbYear1.TabIndex = 0
        Me.cbYear1.Text = "暗号年1 使用フラグ"
        Me.cbYear1.TextIdent = "cbYear1"
        Me.cbYear1.UnitNo = -1
        Me.cbYear1.ValueOff = 0
        Me.cbYear1.ValueOn = 1
        '
        'tabMenu7
        '
        Me.tabMenu7.Controls.Add(Me.grpOutputChar)
        Me.tabMenu7.Controls.Add(Me.grpOverallJudge)
        Me.tabMenu7.Location = New System.Drawing.Point(4, 23)
        Me.tabMenu7.Name = "tabMenu7"
        Me.tabMenu7.Size = New System.Drawing.Size(1016, 701)
        Me.tabMenu7.TabIndex = 7
        Me.tabMenu7.Text = "出力パラメータ"
        '
        'grpOutputChar
        '
        Me.grpOutputChar.Controls.Add(Me.lblOutputDevice)
        Me.grpOutputChar.Controls.Add(Me.rdoEthernet)
        Me.grpOutputChar.Controls.Add(Me.rdoRS232C)
        Me.grpOutputChar.Controls.Add(Me.chkOutputFlag)
        Me.grpOutputChar.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpOutputChar.FrameWidth = 2
        Me.grpOutputChar.Location = New System.Drawing.Point(13, 85)
        Me.grpOutputChar.Name = "grpOutputChar"
        Me.grpOutputChar.Size = New System.Drawing.Size(353, 124)
        Me.grpOutputChar.TabIndex = 0
        Me.grpOutputChar.TextIdent = "OutputString"
        Me.grpOutputChar.TitleColor = System.Drawing.Color.Black
        Me.grpOutputChar.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpOutputChar.TitleText = "文字出力"
        Me.grpOutputChar.TransparentBackground = False
        '
        'lblOutputDevice
        '
        Me.lblOutputDevice.DataIdent = ""
        Me.lblOutputDevice.DataType = FZ_CustomControl.DATATYPE.TYPE_STRING
        Me.lblOutputDevice.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblOutputDevice.Location = New System.Drawing.Point(16, 67)
        Me.lblOutputDevice.Name = "lblOutputDevice"
        Me.lblOutputDevice.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblOutputDevice.RefreshWindow = Nothing
        Me.lblOutputDevice.Size = New System.Drawing.Size(156, 18)
        Me.lblOutputDevice.StopChangeEvent = True
        Me.lblOutputDevice.TabIndex = 9
        Me.lblOutputDevice.Text = "出力先  : "
        Me.lblOutputDevice.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblOutputDevice.TextIdent = "OutputDevice"
        Me.lblOutputDevice.TransparentBackground = True
        Me.lblOutputDevice.UnitNo = -1
        '
        'rdoEthernet
        '
        Me.rdoEthernet.DataIdent = "outputDevice"
        Me.rdoEthernet.DataType = FZ_CustomControl.DATATYPE.TYPE_BOOL
        Me.rdoEthernet.Enabled = False
        Me.rdoEthernet.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoEthernet.Location = New System.Drawing.Point(202, 88)
        Me.rdoEthernet.Name = "rdoEthernet"
        Me.rdoEthernet.RefreshWindow = Nothing
        Me.rdoEthernet.Size = New System.Drawing.Size(115, 21)
        Me.rdoEthernet.TabIndex = 4
        Me.rdoEthernet.Text = "イーサネット"
        Me.rdoEthernet.TextIdent = "DEV_LAN"
        Me.rdoEthernet.TransparentBackground = True
        Me.rdoEthernet.UnitNo = -1
        Me.rdoEthernet.Value = 1
        '
        'rdoRS232C
        '
        Me.rdoRS232C.DataIdent = "outputDevice"
        Me.rdoRS232C.DataType = FZ_CustomControl.DATATYPE.TYPE_BOOL
        Me.rdoRS232C.Enabled = False
        Me.rdoRS232C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoRS232C.Location = New System.Drawing.Point(57, 88)
        Me.rdoRS232C.Name = "rdoRS232C"
        Me.rdoRS232C.RefreshWindow = Nothing
        Me.rdoRS232C.Size = New System.Drawing.Size(139, 21)
        Me.rdoRS232C.TabIndex = 3
        Me.rdoRS232C.Text = "RS-232C/RS422"
        Me.rdoRS232C.TextIdent = "DEV_SERI"
        Me.rdoRS232C.TransparentBackground = True
        Me.rdoRS232C.UnitNo = -1
        Me.rdoRS232C.Value = 0
        '
        'chkOutputFlag
        '
        Me.chkOutputFlag.DataIdent = "outputFlag"
        Me.chkOutputFlag.DataType = FZ_CustomControl.DATATYPE.TYPE_BOOL
        Me.chkOutputFlag.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkOutputFlag.Location = New System.Drawing.Point(16, 29)
        Me.chkOutputFlag.Name = "chkOutputFlag"
        Me.chkOutputFlag.RefreshWindow = Nothing
        Me.chkOutputFlag.Size = New System.Drawing.Size(156, 22)
        Me.chkOutputFlag.TabIndex = 1
        Me.chkOutputFlag.Text = "文字出力"
        Me.chkOutputFlag.TextIdent = "OutputString"
        Me.chkOutputFlag.UnitNo = -1
        Me.chkOutputFlag.ValueOff = 0
        Me.chkOutputFlag.ValueOn = 1
        '
        'grpOverallJudge
        '
        Me.grpOverallJudge.Controls.Add(Me.rdoUndo)
        Me.grpOverallJudge.Controls.Add(Me.rdoDo)
        Me.grpOverallJudge.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpOverallJudge.FrameWidth = 2
        Me.grpOverallJudge.Location = New System.Drawing.Point(13, 5)
        Me.grpOverallJudge.Name = "grpOverallJudge"
        Me.grpOverallJudge.Size = New System.Drawing.Size(353, 74)
        Me.grpOverallJudge.TabIndex = 1
        Me.grpOverallJudge.TextIdent = "OverAllJudge"
        Me.grpOverallJudge.TitleColor = System.Drawing.Color.Black
        Me.grpOverallJudge.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpOverallJudge.TitleText = "総合判定反映"
        Me.grpOverallJudge.TransparentBackground = False
        '
        'rdoUndo
        '
        Me.rdoUndo.DataIdent = "overallJudge"
        Me.rdoUndo.DataType = FZ_CustomControl.DATATYPE.TYPE_BOOL
        Me.rdoUndo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoUndo.Location = New System.Drawing.Point(199, 34)
        Me.rdoUndo.Name = "rdoUndo"
        Me.rdoUndo.RefreshWindow = Nothing
        Me.rdoUndo.Size = New System.Drawing.Size(115, 21)
        Me.rdoUndo.TabIndex = 2
        Me.rdoUndo.Text = "しない"
        Me.rdoUndo.TextIdent = "DoNot"
        Me.rdoUndo.TransparentBackground = True
        Me.rdoUndo.UnitNo = -1
        Me.rdoUndo.Value = 1
        '
        'rdoDo
        '
        Me.rdoDo.DataIdent = "overallJudge"
        Me.rdoDo.DataType = FZ_CustomControl.DATATYPE.TYPE_BOOL
        Me.rdoDo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoDo.Location = New System.Drawing.Point(15, 34)
        Me.rdoDo.Name = "rdoDo"
        Me.rdoDo.RefreshWindow = Nothing
        Me.rdoDo.Size = New System.Drawing.Size(115, 21)
        Me.rdoDo.TabIndex = 1
        Me.rdoDo.Text = "する"
        Me.rdoDo.TextIdent = "Do"
        Me.rdoDo.TransparentBackground = True
        Me.rdoDo.UnitNo = -1
        Me.rdoDo.Value = 0
        '
        'menuIndex
        '
        Me.menuIndex.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemRegister, Me.MenuItemCode})
        '
        'MenuItemRegister
        '
        Me.MenuItemRegister.Index = 0
        Me.MenuItemRegister.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemDoNotRegister, Me.MenuItemDoRegister})
        Me.MenuItemRegister.Text = "登録可否"
        '
        'MenuItemDoNotRegister
        '
        Me.MenuItemDoNotRegister.Index = 0
        Me.MenuItemDoNotRegister.Text = "未登録"
        '
        'MenuItemDoRegister
        '
        Me.MenuItemDoRegister.Index = 1
        Me.MenuItemDoRegister.Text = "登録"
        '
        'MenuItemCode
        '
        Me.MenuItemCode.Index = 1
        Me.MenuItemCode.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemCode0, Me.MenuItemCode1, Me.MenuItemCode2, Me.MenuItemCode3, Me.MenuItemCode4, Me.MenuItemCode5, Me.MenuItemCode6, Me.MenuItemCode7, Me.MenuItemCode8, Me.MenuItemCode9, Me.MenuItemCodeA, Me.MenuItemCodeB, Me.MenuItemCodeC, Me.MenuItemCodeD, Me.MenuItemCodeE, Me.MenuItemCodeF, Me.MenuItemCodeG, Me.MenuItemCodeH, Me.MenuItemCodeI, Me.MenuItemCodeJ, Me.MenuItemCodeK, Me.MenuItemCodeL, Me.MenuItemCodeM, Me.MenuItemCodeN, Me.MenuItemCodeO, Me.MenuItemCodeP, Me.MenuItemCodeQ, Me.MenuItemCodeR, Me.MenuItemCodeS, Me.MenuItemCodeT, Me.MenuItemCodeU, Me.MenuItemCodeV, Me.MenuItemCodeW, Me.MenuItemCodeX, Me.MenuItemCodeY, Me.MenuItemCodeZ, Me.MenuItemCodeSlash, Me.MenuItemCodeColon, Me.MenuItemCodeLb, Me.MenuItemCodeRb, Me.MenuItemCodePL})
        Me.MenuItemCode.Text = "コード"
        '
        'MenuItemCode0
        '
        Me.MenuItemCode0.Index = 0
        Me.MenuItemCode0.Text = "0"
        '
        'MenuItemCode1
        '
        Me.MenuItemCode1.Index = 1
        Me.MenuItemCode1.Text = "1"
        '
        'MenuItemCode2
        '
        Me.MenuItemCode2.Index = 2
        Me.MenuItemCode2.Text = "2"
        '
        'MenuItemCode3
        '
        Me.MenuItemCode3.Index = 3
        Me.MenuItemCode3.Text = "3"
        '
        'MenuItemCode4
        '
        Me.MenuItemCode4.Index = 4
        Me.MenuItemCode4.Text = "4"
        '
        'MenuItemCode5
        '
        Me.MenuItemCode5.Index = 5
        Me.MenuItemCode5.Text = "5"
        '
        'MenuItemCode6
        '
        Me.MenuItemCode6.Index = 6
        Me.MenuItemCode6.Text = "6"
        '
        'MenuItemCode7
        '
        Me.MenuItemCode7.Index = 7
        Me.MenuItemCode7.Text = "7"
        '
        'MenuItemCode8
        '
        Me.MenuItemCode8.Index = 8
        Me.MenuItemCode8.Text = "8"
        '
        'MenuItemCode9
        '
        Me.MenuItemCode9.Index = 9
        Me.MenuItemCode9.Text = "9"
        '
        'MenuItemCodeA
        '
        Me.MenuItemCodeA.Index = 10
        Me.MenuItemCodeA.Text = "A"
        '
        'MenuItemCodeB
        '
        Me.MenuItemCodeB.Index = 11
        Me.MenuItemCodeB.Text = "B"
        '
        'MenuItemCodeC
        '
        Me.MenuItemCodeC.Index = 12
        Me.MenuItemCodeC.Text = "C"
        '
        'MenuItemCodeD
        '
        Me.MenuItemCodeD.Index = 13
        Me.MenuItemCodeD.Text = "D"
        '
        'MenuItemCodeE
        '
        Me.MenuItemCodeE.Index = 14
        Me.MenuItemCodeE.Text = "E"
        '
        'MenuItemCodeF
        '
        Me.MenuItemCodeF.Index = 15
        Me.MenuItemCodeF.Text = "F"
        '
        'MenuItemCodeG
        '
        Me.MenuItemCodeG.Index = 16
        Me.MenuItemCodeG.Text = "G"
        '
        'MenuItemCodeH
        '
        Me.MenuItemCodeH.Index = 17
        Me.MenuItemCodeH.Text = "H"
        '
        'MenuItemCodeI
        '
        Me.MenuItemCodeI.Index = 18
        Me.MenuItemCodeI.Text = "I"
        '
        'MenuItemCodeJ
        '
        Me.MenuItemCodeJ.Index = 19
        Me.MenuItemCodeJ.Text = "J"
        '
        'MenuItemCodeK
        '
        Me.MenuItemCodeK.Index = 20
        Me.MenuItemCodeK.Text = "K"
        '
        'MenuItemCodeL
        '
        Me.MenuItemCodeL.Index = 21
        Me.MenuItemCodeL.Text = "L"
        '
        'MenuItemCodeM
        '
        Me.MenuItemCodeM.Index = 22
        Me.MenuItemCodeM.Text = "M"
        '
        'MenuItemCodeN
        '
        Me.MenuItemCodeN.Index = 23
        Me.MenuItemCodeN.Text = "N"
        '
        'MenuItemCodeO
        '
        Me.MenuItemCodeO.Index = 24
        Me.MenuItemCodeO.Text = "O"
        '
        'MenuItemCodeP
        '
        Me.MenuItemCodeP.Index = 25
        Me.MenuItemCodeP.Text = "P"
        '
        'MenuItemCodeQ
        '
        Me.MenuItemCodeQ.Index = 26
        Me.MenuItemCodeQ.Text = "Q"
        '
        'MenuItemCodeR
        '
        Me.MenuItemCodeR.Index = 27
        Me.MenuItemCodeR.Text = "R"
        '
        'MenuItemCodeS
        '
        Me.MenuItemCodeS.Index = 28
        Me.MenuItemCodeS.Text = "S"
        '
        'MenuItemCodeT
        '
        Me.MenuItemCodeT.Index = 29
        Me.MenuItemCodeT.Text = "T"
        '
        'MenuItemCodeU
        '
        Me.MenuItemCodeU.Index = 30
        Me.MenuItemCodeU.Text = "U"
        '
        'MenuItemCodeV
        '
        Me.MenuItemCodeV.Index = 31
        Me.MenuItemCodeV.Text = "V"
        '
        'MenuItemCodeW
        '
        Me.MenuItemCodeW.Index = 32
        Me.MenuItemCodeW.Text = "W"
        '
        'MenuItemCodeX
        '
        Me.MenuItemCodeX.Index = 33
        Me.MenuItemCodeX.Text = "X"
        '
        'MenuItemCodeY
        '
        Me.MenuItemCodeY.Index = 34
        Me.MenuItemCodeY.Text = "Y"
        '
        'MenuItemCodeZ
        '
        Me.MenuItemCodeZ.Index = 35
        Me.MenuItemCodeZ.Text = "Z"
        '
        'MenuItemCodeSlash
        '
        Me.MenuItemCodeSlash.Index = 36
        Me.MenuItemCodeSlash.Text = "/"
        '
        'MenuItemCodeColon
        '
        Me.MenuItemCodeColon.Index = 37
        Me.MenuItemCodeColon.Text = ":"
        '
        'MenuItemCodeLb
        '
        Me.MenuItemCodeLb.Index = 38
        Me.MenuItemCodeLb.Text = "("
        '
        'MenuItemCodeRb
        '
        Me.MenuItemCodeRb.Index = 39
        Me.MenuItemCodeRb.Text = ")"
        '
        'MenuItemCodePL
        '
        Me.MenuItemCodePL.Index = 40
        Me.MenuItemCodePL.Text = "+"
        '
        'NormalForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1022, 743)
        Me.ControlBox = False
        Me.Controls.Add(Me.tcNormal)
        Me.Controls.Add(Me.tsbNormal)
        Me.Name = "NormalForm"
        Me.tcNormal.ResumeLayout(False)
        Me.tabMenu0.ResumeLayout(False)
        Me.tabMenu1.ResumeLayout(False)
        Me.grpDetailParameter.ResumeLayout(False)
        Me.grpMeasParameter.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.grpOption.ResumeLayout(False)
        Me.grpFormat.ResumeLayout(False)
        Me.tabMenu2.ResumeLayout(False)
        Me.grpRespectiveSetting.ResumeLayout(False)
        Me.grpCheckMode.ResumeLayout(False)
        Me.grpJudgeSetting.ResumeLayout(False)
        Me.grpCharaCount.ResumeLayout(False)
        Me.grpCompareSetting.ResumeLayout(False)
        Me.grpUnitSetting.ResumeLayout(False)
        Me.grpPathSetting.ResumeLayout(False)
        Me.grpCompare.ResumeLayout(False)
        Me.grpCompare.PerformLayout()
        Me.tabMenu3.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.grpPage.ResumeLayout(False)
        Me.grpDicSetting.ResumeLayout(False)
        Me.tabMenu4.ResumeLayout(False)
        Me.grpDicRegist.ResumeLayout(False)
        Me.tabMenu5.ResumeLayout(False)
        Me.pnlTerm.ResumeLayout(False)
        Me.pnlMargin.ResumeLayout(False)
        Me.GroupPanel6.ResumeLayout(False)
        Me.GroupPanel7.ResumeLayout(False)
        Me.pnlDate.ResumeLayout(False)
        Me.pnlConvertADintoJpnEra.ResumeLayout(False)
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel5.ResumeLayout(False)
        Me.tabMenu6.ResumeLayout(False)
        Me.pnlFile.ResumeLayout(False)
        Me.pnlDetailString.ResumeLayout(False)
        Me.pnlString.ResumeLayout(False)
        Me.tabMenu7.ResumeLayout(False)
        Me.grpOutputChar.ResumeLayout(False)
        Me.grpOverallJudge.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
