Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'LimCompare3
        '
        Me.LimCompare3.TabIndex = 66
        Me.LimCompare3.Text = "LimitBox3"
        Me.LimCompare3.TextIdent = ""
        Me.LimCompare3.TransparentBackground = True
        Me.LimCompare3.UnitNo = -1
        Me.LimCompare3.UppValue = 3200
        '
        'chkCompare3
        '
        Me.chkCompare3.DataIdent = "chkChoose3"
        Me.chkCompare3.DataType = FZ_CustomControl.DATATYPE.INTEGERTYPE
        Me.chkCompare3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkCompare3.Location = New System.Drawing.Point(12, 178)
        Me.chkCompare3.Name = "chkCompare3"
        Me.chkCompare3.RefreshWindow = Me.imgMain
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
        Me.LimCompare2.ArrayMode = FZ_CustomControl.ARRAYSTYLE.ONEDIMENSIONAL
        Me.LimCompare2.DataIdent = ""
        Me.LimCompare2.DataIdentLow = "unitCompareLow1"
        Me.LimCompare2.DataIdentUpp = "unitCompareUpp1"
        Me.LimCompare2.DataType = FZ_CustomControl.DATATYPE.INTEGERTYPE
        Me.LimCompare2.DecimalDigits = 0
        Me.LimCompare2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.LimCompare2.Location = New System.Drawing.Point(149, 118)
        Me.LimCompare2.LowValue = 1
        Me.LimCompare2.MaxValue = 3200
        Me.LimCompare2.MinValue = 1
        Me.LimCompare2.Name = "LimCompare2"
        Me.LimCompare2.RefreshWindow = Me.imgMain
        Me.LimCompare2.Size = New System.Drawing.Size(185, 20)
        Me.LimCompare2.StopChangeEvent = True
        Me.LimCompare2.TabIndex = 64
        Me.LimCompare2.Text = "LimitBox2"
        Me.LimCompare2.TextIdent = ""
        Me.LimCompare2.TransparentBackground = True
        Me.LimCompare2.UnitNo = -1
        Me.LimCompare2.UppValue = 3200
        '
        'chkCompare2
        '
        Me.chkCompare2.DataIdent = "chkChoose2"
        Me.chkCompare2.DataType = FZ_CustomControl.DATATYPE.INTEGERTYPE
        Me.chkCompare2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkCompare2.Location = New System.Drawing.Point(12, 118)
        Me.chkCompare2.Name = "chkCompare2"
        Me.chkCompare2.RefreshWindow = Me.imgMain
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
        Me.LimCompare1.ArrayMode = FZ_CustomControl.ARRAYSTYLE.ONEDIMENSIONAL
        Me.LimCompare1.DataIdent = ""
        Me.LimCompare1.DataIdentLow = "unitCompareLow0"
        Me.LimCompare1.DataIdentUpp = "unitCompareUpp0"
        Me.LimCompare1.DataType = FZ_CustomControl.DATATYPE.INTEGERTYPE
        Me.LimCompare1.DecimalDigits = 0
        Me.LimCompare1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.LimCompare1.Location = New System.Drawing.Point(149, 58)
        Me.LimCompare1.LowValue = 1
        Me.LimCompare1.MaxValue = 3200
        Me.LimCompare1.MinValue = 1
        Me.LimCompare1.Name = "LimCompare1"
        Me.LimCompare1.RefreshWindow = Me.imgMain
        Me.LimCompare1.Size = New System.Drawing.Size(185, 20)
        Me.LimCompare1.StopChangeEvent = True
        Me.LimCompare1.TabIndex = 62
        Me.LimCompare1.Text = "LimitBox1"
        Me.LimCompare1.TextIdent = ""
        Me.LimCompare1.TransparentBackground = True
        Me.LimCompare1.UnitNo = -1
        Me.LimCompare1.UppValue = 3200
        '
        'chkCompare1
        '
        Me.chkCompare1.DataIdent = "chkChoose1"
        Me.chkCompare1.DataType = FZ_CustomControl.DATATYPE.INTEGERTYPE
        Me.chkCompare1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkCompare1.Location = New System.Drawing.Point(12, 58)
        Me.chkCompare1.Name = "chkCompare1"
        Me.chkCompare1.RefreshWindow = Me.imgMain
        Me.chkCompare1.Size = New System.Drawing.Size(134, 21)
        Me.chkCompare1.TabIndex = 61
        Me.chkCompare1.Text = "1行目照合範囲："
        Me.chkCompare1.TextIdent = ""
        Me.chkCompare1.UnitNo = -1
        Me.chkCompare1.ValueOff = 0
        Me.chkCompare1.ValueOn = 1
        '
        'cmbUnitSet
        '
        Me.cmbUnitSet.DataIdent = "unitChoose"
        Me.cmbUnitSet.DataType = FZ_CustomControl.DATATYPE.STRINGTYPE
        Me.cmbUnitSet.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbUnitSet.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbUnitSet.Location = New System.Drawing.Point(132, 16)
        Me.cmbUnitSet.Name = "cmbUnitSet"
        Me.cmbUnitSet.RefreshWindow = Nothing
        Me.cmbUnitSet.Size = New System.Drawing.Size(182, 21)
        Me.cmbUnitSet.TabIndex = 60
        Me.cmbUnitSet.UnitNo = -1
        '
        'lblUnit
        '
        Me.lblUnit.DataIdent = ""
        Me.lblUnit.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUnit.Location = New System.Drawing.Point(17, 20)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblUnit.RefreshWindow = Nothing
        Me.lblUnit.Size = New System.Drawing.Size(110, 19)
        Me.lblUnit.StopChangeEvent = True
        Me.lblUnit.TabIndex = 59
        Me.lblUnit.Text = "参照ユニット："
        Me.lblUnit.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUnit.TextIdent = ""
        Me.lblUnit.TransparentBackground = True
        Me.lblUnit.UnitNo = -1
        '
        'grpPathSetting
        '
        Me.grpPathSetting.Controls.Add(Me.rdoUnitSet)
        Me.grpPathSetting.Controls.Add(Me.rdoStringSet)
        Me.grpPathSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpPathSetting.FrameWidth = 2
        Me.grpPathSetting.Location = New System.Drawing.Point(10, 48)
        Me.grpPathSetting.Name = "grpPathSetting"
        Me.grpPathSetting.Size = New System.Drawing.Size(338, 42)
        Me.grpPathSetting.TabIndex = 1
        Me.grpPathSetting.TextIdent = ""
        Me.grpPathSetting.TitleColor = System.Drawing.Color.Black
        Me.grpPathSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpPathSetting.TitleText = "指定方法"
        Me.grpPathSetting.TransparentBackground = False
        '
        'rdoUnitSet
        '
        Me.rdoUnitSet.DataIdent = "checkSet"
        Me.rdoUnitSet.DataType = FZ_CustomControl.DATATYPE.INTEGERTYPE
        Me.rdoUnitSet.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoUnitSet.Location = New System.Drawing.Point(150, 18)
        Me.rdoUnitSet.Name = "rdoUnitSet"
        Me.rdoUnitSet.RefreshWindow = Nothing
        Me.rdoUnitSet.Size = New System.Drawing.Size(160, 21)
        Me.rdoUnitSet.TabIndex = 14
        Me.rdoUnitSet.Text = "ユニット参照"
        Me.rdoUnitSet.TextIdent = ""
        Me.rdoUnitSet.TransparentBackground = True
        Me.rdoUnitSet.UnitNo = -1
        Me.rdoUnitSet.Value = 1
        '
        'rdoStringSet
        '
        Me.rdoStringSet.Checked = True
        Me.rdoStringSet.DataIdent = "checkSet"
        Me.rdoStringSet.DataType = FZ_CustomControl.DATATYPE.INTEGERTYPE
        Me.rdoStringSet.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.rdoStringSet.Location = New System.Drawing.Point(8, 18)
        Me.rdoStringSet.Name = "rdoStringSet"
        Me.rdoStringSet.RefreshWindow = Nothing
        Me.rdoStringSet.Size = New System.Drawing.Size(135, 21)
        Me.rdoStringSet.TabIndex = 14
        Me.rdoStringSet.TabStop = True
        Me.rdoStringSet.Text = "直接指定"
        Me.rdoStringSet.TextIdent = ""
        Me.rdoStringSet.TransparentBackground = True
        Me.rdoStringSet.UnitNo = -1
        Me.rdoStringSet.Value = 0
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
        Me.grpCompare.Location = New System.Drawing.Point(8, 93)
        Me.grpCompare.Name = "grpCompare"
        Me.grpCompare.Size = New System.Drawing.Size(340, 300)
        Me.grpCompare.TabIndex = 2
        Me.grpCompare.TextIdent = "compareString"
        Me.grpCompare.TitleColor = System.Drawing.Color.Black
        Me.grpCompare.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpCompare.TitleText = "照合文字列 : "
        Me.grpCompare.TransparentBackground = False
        '
        'btnExpress0
        '
        Me.btnExpress0.BorderColor = System.Drawing.Color.Empty
        Me.btnExpress0.ButtonStyle = FZ_CustomControl.ButtonStyle.NORMAL
        Me.btnExpress0.DataIdent = "compareString0"
        Me.btnExpress0.DataType = FZ_CustomControl.DATATYPE.STRINGTYPE
        Me.btnExpress0.DropDownMenu = Nothing
        Me.btnExpress0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnExpress0.Icon = Nothing
        Me.btnExpress0.IconDisabled = Nothing
        Me.btnExpress0.ImageDisabled = Nothing
        Me.btnExpress0.ImageEnabledOFF = Nothing
        Me.btnExpress0.ImageEnabledON = Nothing
        Me.btnExpress0.Location = New System.Drawing.Point(311, 69)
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
        Me.btnExpress3.ButtonStyle = FZ_CustomControl.ButtonStyle.NORMAL
        Me.btnExpress3.DataIdent = "compareString3"
        Me.btnExpress3.DataType = FZ_CustomControl.DATATYPE.STRINGTYPE
        Me.btnExpress3.DropDownMenu = Nothing
        Me.btnExpress3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnExpress3.Icon = Nothing
        Me.btnExpress3.IconDisabled = Nothing
        Me.btnExpress3.ImageDisabled = Nothing
        Me.btnExpress3.ImageEnabledOFF = Nothing
        Me.btnExpress3.ImageEnabledON = Nothing
        Me.btnExpress3.Location = New System.Drawing.Point(311, 277)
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
        Me.lblCompare3.DataType = FZ_CustomControl.DATATYPE.NONE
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
        Me.lblCompare3Val.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblCompare3Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompare3Val.Location = New System.Drawing.Point(15, 256)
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
        Me.lblCompare2Val.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblCompare2Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompare2Val.Location = New System.Drawing.Point(15, 186)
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
        Me.lblCompare1Val.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblCompare1Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompare1Val.Location = New System.Drawing.Point(15, 116)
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
        Me.lblCompare0Val.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblCompare0Val.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblCompare0Val.Location = New System.Drawing.Point(15, 48)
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
        Me.txtCompareString3.DataIdent = "compareString3"
        Me.txtCompareString3.DataType = FZ_CustomControl.DATATYPE.INTEGERTYPE
        Me.txtCompareString3.DoSubClass = False
        Me.txtCompareString3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtCompareString3.Location = New System.Drawing.Point(23, 277)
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
        Me.lblCompare0.DataType = FZ_CustomControl.DATATYPE.NONE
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
        Me.btnExpress2.ButtonStyle = FZ_CustomControl.ButtonStyle.NORMAL
        Me.btnExpress2.DataIdent = "compareString2"
        Me.btnExpress2.DataType = FZ_CustomControl.DATATYPE.STRINGTYPE
        Me.btnExpress2.DropDownMenu = Nothing
        Me.btnExpress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnExpress2.Icon = Nothing
        Me.btnExpress2.IconDisabled = Nothing
        Me.btnExpress2.ImageDisabled = Nothing
        Me.btnExpress2.ImageEnabledOFF = Nothing
        Me.btnExpress2.ImageEnabledON = Nothing
        Me.btnExpress2.Location = New System.Drawing.Point(311, 207)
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
        Me.lblCompare1.DataType = FZ_CustomControl.DATATYPE.NONE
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
        Me.txtCompareString2.DataIdent = "compareString2"
        Me.txtCompareString2.DataType = FZ_CustomControl.DATATYPE.INTEGERTYPE
        Me.txtCompareString2.DoSubClass = False
        Me.txtCompareString2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtCompareString2.Location = New System.Drawing.Point(23, 207)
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
        Me.lblCompare2.DataType = FZ_CustomControl.DATATYPE.NONE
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
        Me.btnExpress1.ButtonStyle = FZ_CustomControl.ButtonStyle.NORMAL
        Me.btnExpress1.DataIdent = "compareString1"
        Me.btnExpress1.DataType = FZ_CustomControl.DATATYPE.STRINGTYPE
        Me.btnExpress1.DropDownMenu = Nothing
        Me.btnExpress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnExpress1.Icon = Nothing
        Me.btnExpress1.IconDisabled = Nothing
        Me.btnExpress1.ImageDisabled = Nothing
        Me.btnExpress1.ImageEnabledOFF = Nothing
        Me.btnExpress1.ImageEnabledON = Nothing
        Me.btnExpress1.Location = New System.Drawing.Point(311, 137)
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
        Me.txtCompareString0.DataIdent = "compareString0"
        Me.txtCompareString0.DataType = FZ_CustomControl.DATATYPE.INTEGERTYPE
        Me.txtCompareString0.DoSubClass = False
        Me.txtCompareString0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtCompareString0.Location = New System.Drawing.Point(23, 69)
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
        Me.txtCompareString1.DataIdent = "compareString1"
        Me.txtCompareString1.DataType = FZ_CustomControl.DATATYPE.INTEGERTYPE
        Me.txtCompareString1.DoSubClass = False
        Me.txtCompareString1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtCompareString1.Location = New System.Drawing.Point(23, 137)
        Me.txtCompareString1.Name = "txtCompareString1"
        Me.txtCompareString1.ReadOnly = True
        Me.txtCompareString1.RefreshWindow = Nothing
        Me.txtCompareString1.Size = New System.Drawing.Size(291, 21)
        Me.txtCompareString1.TabIndex = 60
        Me.txtCompareString1.TextIdent = ""
        Me.txtCompareString1.UnitNo = -1
        '
        'tabMenu3
        '
        Me.tabMenu3.Controls.Add(Me.GroupPanel1)
        Me.tabMenu3.Controls.Add(Me.lblMeassurement2)
        Me.tabMenu3.Controls.Add(Me.btnMeasDicSet)
        Me.tabMenu3.Controls.Add(Me.grpDicSetting)
        Me.tabMenu3.Location = New System.Drawing.Point(4, 23)
        Me.tabMenu3.Name = "tabMenu3"
        Me.tabMenu3.Size = New System.Drawing.Size(1016, 701)
        Me.tabMenu3.TabIndex = 3
        Me.tabMenu3.Text = "辞書設定"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.grpPage)
        Me.GroupPanel1.Controls.Add(Me.chkDispDictRef)
        Me.GroupPanel1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel1.FrameWidth = 2
        Me.GroupPanel1.Location = New System.Drawing.Point(696, 528)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(227, 132)
        Me.GroupPanel1.TabIndex = 0
        Me.GroupPanel1.TextIdent = "dispsetting"
        Me.GroupPanel1.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.GroupPanel1.TitleText = "表示設定"
        Me.GroupPanel1.TransparentBackground = False
        '
        'grpPage
        '
        Me.grpPage.Controls.Add(Me.numPageNo)
        Me.grpPage.Controls.Add(Me.lblMaxPageCount)
        Me.grpPage.Controls.Add(Me.lblPage)
        Me.grpPage.Controls.Add(Me.btnRR)
        Me.grpPage.Controls.Add(Me.btnR)
        Me.grpPage.Controls.Add(Me.btnL)
        Me.grpPage.Controls.Add(Me.btnLL)
        Me.grpPage.Enabled = False
        Me.grpPage.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpPage.FrameWidth = 2
        Me.grpPage.Location = New System.Drawing.Point(33, 50)
        Me.grpPage.Name = "grpPage"
        Me.grpPage.Size = New System.Drawing.Size(161, 73)
        Me.grpPage.TabIndex = 0
        Me.grpPage.TextIdent = "turnPage"
        Me.grpPage.TitleColor = System.Drawing.Color.Black
        Me.grpPage.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grpPage.TitleText = "ページ切替"
        Me.grpPage.TransparentBackground = False
        '
        'numPageNo
        '
        Me.numPageNo.BackColor = System.Drawing.Color.White
        Me.numPageNo.DataIdent = "pageNo"
        Me.numPageNo.DataType = FZ_CustomControl.DATATYPE.STRINGTYPE
        Me.numPageNo.DecimalDigits = 0
        Me.numPageNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.numPageNo.ForeColor = System.Drawing.Color.Black
        Me.numPageNo.Location = New System.Drawing.Point(75, 21)
        Me.numPageNo.MaxValue = 5
        Me.numPageNo.Measurement = 1
        Me.numPageNo.MinValue = 1
        Me.numPageNo.Name = "numPageNo"
        Me.numPageNo.RefreshWindow = Me.imgMain
        Me.numPageNo.Size = New System.Drawing.Size(46, 20)
        Me.numPageNo.StopChangeEvent = True
        Me.numPageNo.TabIndex = 7
        Me.numPageNo.TextIdent = ""
        Me.numPageNo.TransparentBackground = False
        Me.numPageNo.UnitNo = -1
        Me.numPageNo.Value = 1
        '
        'lblMaxPageCount
        '
        Me.lblMaxPageCount.DataIdent = ""
        Me.lblMaxPageCount.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblMaxPageCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMaxPageCount.Location = New System.Drawing.Point(123, 25)
        Me.lblMaxPageCount.Name = "lblMaxPageCount"
        Me.lblMaxPageCount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMaxPageCount.RefreshWindow = Nothing
        Me.lblMaxPageCount.Size = New System.Drawing.Size(33, 16)
        Me.lblMaxPageCount.StopChangeEvent = True
        Me.lblMaxPageCount.TabIndex = 41
        Me.lblMaxPageCount.Text = "/ 5"
        Me.lblMaxPageCount.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMaxPageCount.TextIdent = ""
        Me.lblMaxPageCount.TransparentBackground = True
        Me.lblMaxPageCount.UnitNo = -1
        '
        'lblPage
        '
        Me.lblPage.DataIdent = ""
        Me.lblPage.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblPage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblPage.Location = New System.Drawing.Point(9, 25)
        Me.lblPage.Name = "lblPage"
        Me.lblPage.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPage.RefreshWindow = Nothing
        Me.lblPage.Size = New System.Drawing.Size(60, 16)
        Me.lblPage.StopChangeEvent = True
        Me.lblPage.TabIndex = 40
        Me.lblPage.Text = "ページ :"
        Me.lblPage.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPage.TextIdent = "pageNo"
        Me.lblPage.TransparentBackground = True
        Me.lblPage.UnitNo = -1
        '
        'btnRR
        '
        Me.btnRR.BorderColor = System.Drawing.Color.Empty
        Me.btnRR.ButtonStyle = FZ_CustomControl.ButtonStyle.NORMAL
        Me.btnRR.DataIdent = "pageNoRR"
        Me.btnRR.DataType = FZ_CustomControl.DATATYPE.STRINGTYPE
        Me.btnRR.DropDownMenu = Nothing
        Me.btnRR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnRR.Icon = Nothing
        Me.btnRR.IconDisabled = Nothing
        Me.btnRR.ImageDisabled = Nothing
        Me.btnRR.ImageEnabledOFF = Nothing
        Me.btnRR.ImageEnabledON = Nothing
        Me.btnRR.Location = New System.Drawing.Point(126, 45)
        Me.btnRR.Name = "btnRR"
        Me.btnRR.RefreshWindow = Nothing
        Me.btnRR.Size = New System.Drawing.Size(27, 20)
        Me.btnRR.StopChangeEvent = True
        Me.btnRR.TabIndex = 7
        Me.btnRR.Text = ">|"
        Me.btnRR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRR.TextIdent = ""
        Me.btnRR.TransparentBackground = False
        Me.btnRR.UnitNo = -1
        '
        'btnR
        '
        Me.btnR.BorderColor = System.Drawing.Color.Empty
        Me.btnR.ButtonStyle = FZ_CustomControl.ButtonStyle.NORMAL
        Me.btnR.DataIdent = "pageNoR"
        Me.btnR.DataType = FZ_CustomControl.DATATYPE.STRINGTYPE
        Me.btnR.DropDownMenu = Nothing
        Me.btnR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnR.Icon = Nothing
        Me.btnR.IconDisabled = Nothing
        Me.btnR.ImageDisabled = Nothing
        Me.btnR.ImageEnabledOFF = Nothing
        Me.btnR.ImageEnabledON = Nothing
        Me.btnR.Location = New System.Drawing.Point(93, 45)
        Me.btnR.Name = "btnR"
        Me.btnR.RefreshWindow = Nothing
        Me.btnR.Size = New System.Drawing.Size(27, 20)
        Me.btnR.StopChangeEvent = True
        Me.btnR.TabIndex = 6
        Me.btnR.Text = ">"
        Me.btnR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnR.TextIdent = ""
        Me.btnR.TransparentBackground = False
        Me.btnR.UnitNo = -1
        '
        'btnL
        '
        Me.btnL.BorderColor = System.Drawing.Color.Empty
        Me.btnL.ButtonStyle = FZ_CustomControl.ButtonStyle.NORMAL
        Me.btnL.DataIdent = "pageNoL"
        Me.btnL.DataType = FZ_CustomControl.DATATYPE.STRINGTYPE
        Me.btnL.DropDownMenu = Nothing
        Me.btnL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnL.Icon = Nothing
        Me.btnL.IconDisabled = Nothing
        Me.btnL.ImageDisabled = Nothing
        Me.btnL.ImageEnabledOFF = Nothing
        Me.btnL.ImageEnabledON = Nothing
        Me.btnL.Location = New System.Drawing.Point(40, 45)
        Me.btnL.Name = "btnL"
        Me.btnL.RefreshWindow = Nothing
        Me.btnL.Size = New System.Drawing.Size(27, 20)
        Me.btnL.StopChangeEvent = True
        Me.btnL.TabIndex = 5
        Me.btnL.Text = "<"
        Me.btnL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnL.TextIdent = ""
        Me.btnL.TransparentBackground = False
        Me.btnL.UnitNo = -1
        '
        'btnLL
        '
        Me.btnLL.BorderColor = System.Drawing.Color.Empty
        Me.btnLL.ButtonStyle = FZ_CustomControl.ButtonStyle.NORMAL
        Me.btnLL.DataIdent = "pageNoLL"
        Me.btnLL.DataType = FZ_CustomControl.DATATYPE.STRINGTYPE
        Me.btnLL.DropDownMenu = Nothing
        Me.btnLL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnLL.Icon = Nothing
        Me.btnLL.IconDisabled = Nothing
        Me.btnLL.ImageDisabled = Nothing
        Me.btnLL.ImageEnabledOFF = Nothing
        Me.btnLL.ImageEnabledON = Nothing
        Me.btnLL.Location = New System.Drawing.Point(7, 45)
        Me.btnLL.Name = "btnLL"
        Me.btnLL.RefreshWindow = Nothing
        Me.btnLL.Size = New System.Drawing.Size(27, 20)
        Me.btnLL.StopChangeEvent = True
        Me.btnLL.TabIndex = 4
        Me.btnLL.Text = "|<"
        Me.btnLL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLL.TextIdent = ""
        Me.btnLL.TransparentBackground = False
        Me.btnLL.UnitNo = -1
        '
        'chkDispDictRef
        '
        Me.chkDispDictRef.DataIdent = "dispDictionary"
        Me.chkDispDictRef.DataType = FZ_CustomControl.DATATYPE.STRINGTYPE
        Me.chkDispDictRef.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkDispDictRef.Location = New System.Drawing.Point(8, 23)
        Me.chkDispDictRef.Name = "chkDispDictRef"
        Me.chkDispDictRef.RefreshWindow = Me.imgMain
        Me.chkDispDictRef.Size = New System.Drawing.Size(213, 21)
        Me.chkDispDictRef.TabIndex = 1
        Me.chkDispDictRef.Text = "辞書データ表示"
        Me.chkDispDictRef.TextIdent = "dispDictionary"
        Me.chkDispDictRef.UnitNo = -1
        Me.chkDispDictRef.ValueOff = 0
        Me.chkDispDictRef.ValueOn = 1
        '
        'lblMeassurement2
        '
        Me.lblMeassurement2.DataIdent = ""
        Me.lblMeassurement2.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblMeassurement2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMeassurement2.Location = New System.Drawing.Point(21, 16)
        Me.lblMeassurement2.Name = "lblMeassurement2"
        Me.lblMeassurement2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeassurement2.RefreshWindow = Nothing
        Me.lblMeassurement2.Size = New System.Drawing.Size(224, 18)
        Me.lblMeassurement2.StopChangeEvent = True
        Me.lblMeassurement2.TabIndex = 55
        Me.lblMeassurement2.Text = "この処理項目をテスト計測する。"
        Me.lblMeassurement2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeassurement2.TextIdent = ""
        Me.lblMeassurement2.TransparentBackground = True
        Me.lblMeassurement2.UnitNo = -1
        '
        'btnMeasDicSet
        '
        Me.btnMeasDicSet.BorderColor = System.Drawing.Color.Empty
        Me.btnMeasDicSet.ButtonStyle = FZ_CustomControl.ButtonStyle.NORMAL
        Me.btnMeasDicSet.DataIdent = "measure"
        Me.btnMeasDicSet.DataType = FZ_CustomControl.DATATYPE.STRINGTYPE
        Me.btnMeasDicSet.DropDownMenu = Nothing
        Me.btnMeasDicSet.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnMeasDicSet.Icon = Nothing
        Me.btnMeasDicSet.IconDisabled = Nothing
        Me.btnMeasDicSet.ImageDisabled = Nothing
        Me.btnMeasDicSet.ImageEnabledOFF = Nothing
        Me.btnMeasDicSet.ImageEnabledON = Nothing
        Me.btnMeasDicSet.Location = New System.Drawing.Point(248, 13)
        Me.btnMeasDicSet.Name = "btnMeasDicSet"
        Me.btnMeasDicSet.RefreshWindow = Nothing
        Me.btnMeasDicSet.Size = New System.Drawing.Size(87, 21)
        Me.btnMeasDicSet.StopChangeEvent = True
        Me.btnMeasDicSet.TabIndex = 22
        Me.btnMeasDicSet.Text = "計測"
        Me.btnMeasDicSet.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMeasDicSet.TextIdent = ""
        Me.btnMeasDicSet.TransparentBackground = True
        Me.btnMeasDicSet.UnitNo = -1
        '
        'grpDicSetting
        '
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB40)
        Me.grpDicSetting.Controls.Add(Me.cmbDicUnitNo)
        Me.grpDicSetting.Controls.Add(Me.cmbDicScene)
        Me.grpDicSetting.Controls.Add(Me.btnAllSymOFF)
        Me.grpDicSetting.Controls.Add(Me.btnAllSymON)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB39)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB38)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB37)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB36)
        Me.grpDicSetting.Controls.Add(Me.lblScene)
        Me.grpDicSetting.Controls.Add(Me.btnAllNumOFF)
        Me.grpDicSetting.Controls.Add(Me.btnAllNumON)
        Me.grpDicSetting.Controls.Add(Me.btnAllAlpOFF)
        Me.grpDicSetting.Controls.Add(Me.btnAllAlpON)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB35)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB34)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB33)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB32)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB31)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB30)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB29)
        Me.grpDicSetting.Controls.Add(Me.chkEnableDB28)
    End Sub
End Class
