<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TeachForm
    Inherits ProcItemForm.ProcItemForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblRightAnswer2 = New FZ_CustomControl.LabelEx
        Me.skbFormat2 = New FZ_CustomControl.SoftKeyboard
        Me.lblRightAnswer1 = New FZ_CustomControl.LabelEx
        Me.skbFormat1 = New FZ_CustomControl.SoftKeyboard
        Me.lblRightAnswer0 = New FZ_CustomControl.LabelEx
        Me.skbFormat0 = New FZ_CustomControl.SoftKeyboard
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnTellMeasResult = New FZ_CustomControl.ImageButton
        Me.lblRightAnswer3 = New FZ_CustomControl.LabelEx
        Me.skbFormat3 = New FZ_CustomControl.SoftKeyboard
        Me.grpTeach = New FZ_CustomControl.GroupPanel
        Me.chkLiteTeach = New FZ_CustomControl.CheckBoxEx
        Me.grpTeach.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblRightAnswer2
        '
        Me.lblRightAnswer2.DataIdent = ""
        Me.lblRightAnswer2.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblRightAnswer2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblRightAnswer2.Location = New System.Drawing.Point(5, 57)
        Me.lblRightAnswer2.Name = "lblRightAnswer2"
        Me.lblRightAnswer2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRightAnswer2.RefreshWindow = Nothing
        Me.lblRightAnswer2.Size = New System.Drawing.Size(200, 19)
        Me.lblRightAnswer2.StopChangeEvent = True
        Me.lblRightAnswer2.TabIndex = 17
        Me.lblRightAnswer2.Text = "正解値(3行目)："
        Me.lblRightAnswer2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRightAnswer2.TextIdent = ""
        Me.lblRightAnswer2.TransparentBackground = True
        Me.lblRightAnswer2.UnitNo = -1
        '
        'skbFormat2
        '
        Me.skbFormat2.Caption = " "
        Me.skbFormat2.DataIdent = "teachString2"
        Me.skbFormat2.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.skbFormat2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.skbFormat2.ForFileName = False
        Me.skbFormat2.JapaneseEnabled = False
        Me.skbFormat2.Location = New System.Drawing.Point(211, 53)
        Me.skbFormat2.MaxLength = 32
        Me.skbFormat2.MinLength = 0
        Me.skbFormat2.MultiLine = False
        Me.skbFormat2.Name = "skbFormat2"
        Me.skbFormat2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.skbFormat2.ReadOnly = False
        Me.skbFormat2.RefreshWindow = Nothing
        Me.skbFormat2.Size = New System.Drawing.Size(260, 20)
        Me.skbFormat2.StopChangeEvent = True
        Me.skbFormat2.TabIndex = 16
        Me.skbFormat2.Text = "SoftKeyboard3"
        Me.skbFormat2.TextIdent = ""
        Me.skbFormat2.TextIdentCaption = "caption"
        Me.skbFormat2.TextString = "SoftKeyboard"
        Me.skbFormat2.TransparentBackground = True
        Me.skbFormat2.UnitNo = -1
        '
        'lblRightAnswer1
        '
        Me.lblRightAnswer1.DataIdent = ""
        Me.lblRightAnswer1.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblRightAnswer1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblRightAnswer1.Location = New System.Drawing.Point(5, 32)
        Me.lblRightAnswer1.Name = "lblRightAnswer1"
        Me.lblRightAnswer1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRightAnswer1.RefreshWindow = Nothing
        Me.lblRightAnswer1.Size = New System.Drawing.Size(200, 19)
        Me.lblRightAnswer1.StopChangeEvent = True
        Me.lblRightAnswer1.TabIndex = 15
        Me.lblRightAnswer1.Text = "正解値(2行目)："
        Me.lblRightAnswer1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRightAnswer1.TextIdent = ""
        Me.lblRightAnswer1.TransparentBackground = True
        Me.lblRightAnswer1.UnitNo = -1
        '
        'skbFormat1
        '
        Me.skbFormat1.Caption = " "
        Me.skbFormat1.DataIdent = "teachString1"
        Me.skbFormat1.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.skbFormat1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.skbFormat1.ForFileName = False
        Me.skbFormat1.JapaneseEnabled = False
        Me.skbFormat1.Location = New System.Drawing.Point(211, 28)
        Me.skbFormat1.MaxLength = 32
        Me.skbFormat1.MinLength = 0
        Me.skbFormat1.MultiLine = False
        Me.skbFormat1.Name = "skbFormat1"
        Me.skbFormat1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.skbFormat1.ReadOnly = False
        Me.skbFormat1.RefreshWindow = Nothing
        Me.skbFormat1.Size = New System.Drawing.Size(260, 20)
        Me.skbFormat1.StopChangeEvent = True
        Me.skbFormat1.TabIndex = 14
        Me.skbFormat1.Text = "SoftKeyboard2"
        Me.skbFormat1.TextIdent = ""
        Me.skbFormat1.TextIdentCaption = "caption"
        Me.skbFormat1.TextString = "SoftKeyboard"
        Me.skbFormat1.TransparentBackground = True
        Me.skbFormat1.UnitNo = -1
        '
        'lblRightAnswer0
        '
        Me.lblRightAnswer0.DataIdent = ""
        Me.lblRightAnswer0.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblRightAnswer0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblRightAnswer0.Location = New System.Drawing.Point(5, 7)
        Me.lblRightAnswer0.Name = "lblRightAnswer0"
        Me.lblRightAnswer0.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRightAnswer0.RefreshWindow = Nothing
        Me.lblRightAnswer0.Size = New System.Drawing.Size(200, 19)
        Me.lblRightAnswer0.StopChangeEvent = True
        Me.lblRightAnswer0.TabIndex = 13
        Me.lblRightAnswer0.Text = "正解値(1行目)："
        Me.lblRightAnswer0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRightAnswer0.TextIdent = ""
        Me.lblRightAnswer0.TransparentBackground = True
        Me.lblRightAnswer0.UnitNo = -1
        '
        'skbFormat0
        '
        Me.skbFormat0.Caption = " "
        Me.skbFormat0.DataIdent = "teachString0"
        Me.skbFormat0.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.skbFormat0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.skbFormat0.ForFileName = False
        Me.skbFormat0.JapaneseEnabled = False
        Me.skbFormat0.Location = New System.Drawing.Point(211, 3)
        Me.skbFormat0.MaxLength = 32
        Me.skbFormat0.MinLength = 0
        Me.skbFormat0.MultiLine = False
        Me.skbFormat0.Name = "skbFormat0"
        Me.skbFormat0.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.skbFormat0.ReadOnly = False
        Me.skbFormat0.RefreshWindow = Nothing
        Me.skbFormat0.Size = New System.Drawing.Size(260, 20)
        Me.skbFormat0.StopChangeEvent = True
        Me.skbFormat0.TabIndex = 12
        Me.skbFormat0.TextIdent = ""
        Me.skbFormat0.TextIdentCaption = "caption"
        Me.skbFormat0.TextString = "SoftKeyboard"
        Me.skbFormat0.TransparentBackground = True
        Me.skbFormat0.UnitNo = -1
        '
        'btnOK
        '
        Me.btnOK.BorderColor = System.Drawing.Color.Empty
        Me.btnOK.ButtonStyle = FZ_CustomControl.ButtonStyle.TextOnly
        Me.btnOK.DataIdent = ""
        Me.btnOK.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.btnOK.DropDownMenu = Nothing
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnOK.Icon = Nothing
        Me.btnOK.IconDisabled = Nothing
        Me.btnOK.ImageDisabled = Nothing
        Me.btnOK.ImageEnabledOFF = Nothing
        Me.btnOK.ImageEnabledON = Nothing
        Me.btnOK.Location = New System.Drawing.Point(201, 155)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RefreshWindow = Nothing
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.StopChangeEvent = True
        Me.btnOK.TabIndex = 18
        Me.btnOK.Text = "OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOK.TextIdent = ""
        Me.btnOK.TransparentBackground = False
        Me.btnOK.UnitNo = -1
        '
        'btnCancel
        '
        Me.btnCancel.BorderColor = System.Drawing.Color.Empty
        Me.btnCancel.ButtonStyle = FZ_CustomControl.ButtonStyle.TextOnly
        Me.btnCancel.DataIdent = ""
        Me.btnCancel.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.btnCancel.DropDownMenu = Nothing
        Me.btnCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnCancel.Icon = Nothing
        Me.btnCancel.IconDisabled = Nothing
        Me.btnCancel.ImageDisabled = Nothing
        Me.btnCancel.ImageEnabledOFF = Nothing
        Me.btnCancel.ImageEnabledON = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(287, 155)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RefreshWindow = Nothing
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.StopChangeEvent = True
        Me.btnCancel.TabIndex = 19
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCancel.TextIdent = ""
        Me.btnCancel.TransparentBackground = False
        Me.btnCancel.UnitNo = -1
        '
        'btnTellMeasResult
        '
        Me.btnTellMeasResult.BorderColor = System.Drawing.Color.Empty
        Me.btnTellMeasResult.ButtonStyle = FZ_CustomControl.ButtonStyle.TextOnly
        Me.btnTellMeasResult.DataIdent = "tellMeasureResult"
        Me.btnTellMeasResult.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.btnTellMeasResult.DropDownMenu = Nothing
        Me.btnTellMeasResult.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnTellMeasResult.Icon = Nothing
        Me.btnTellMeasResult.IconDisabled = Nothing
        Me.btnTellMeasResult.ImageDisabled = Nothing
        Me.btnTellMeasResult.ImageEnabledOFF = Nothing
        Me.btnTellMeasResult.ImageEnabledON = Nothing
        Me.btnTellMeasResult.Location = New System.Drawing.Point(477, 3)
        Me.btnTellMeasResult.Name = "btnTellMeasResult"
        Me.btnTellMeasResult.RefreshWindow = Nothing
        Me.btnTellMeasResult.Size = New System.Drawing.Size(163, 27)
        Me.btnTellMeasResult.StopChangeEvent = True
        Me.btnTellMeasResult.TabIndex = 20
        Me.btnTellMeasResult.Text = "計測結果を反映"
        Me.btnTellMeasResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTellMeasResult.TextIdent = ""
        Me.btnTellMeasResult.TransparentBackground = False
        Me.btnTellMeasResult.UnitNo = -1
        '
        'lblRightAnswer3
        '
        Me.lblRightAnswer3.DataIdent = ""
        Me.lblRightAnswer3.DataType = FZ_CustomControl.DATATYPE.NONE
        Me.lblRightAnswer3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblRightAnswer3.Location = New System.Drawing.Point(5, 82)
        Me.lblRightAnswer3.Name = "lblRightAnswer3"
        Me.lblRightAnswer3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRightAnswer3.RefreshWindow = Nothing
        Me.lblRightAnswer3.Size = New System.Drawing.Size(200, 19)
        Me.lblRightAnswer3.StopChangeEvent = True
        Me.lblRightAnswer3.TabIndex = 22
        Me.lblRightAnswer3.Text = "正解値(4行目)："
        Me.lblRightAnswer3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRightAnswer3.TextIdent = ""
        Me.lblRightAnswer3.TransparentBackground = True
        Me.lblRightAnswer3.UnitNo = -1
        '
        'skbFormat3
        '
        Me.skbFormat3.Caption = " "
        Me.skbFormat3.DataIdent = "teachString3"
        Me.skbFormat3.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.skbFormat3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.skbFormat3.ForFileName = False
        Me.skbFormat3.JapaneseEnabled = False
        Me.skbFormat3.Location = New System.Drawing.Point(211, 78)
        Me.skbFormat3.MaxLength = 32
        Me.skbFormat3.MinLength = 0
        Me.skbFormat3.MultiLine = False
        Me.skbFormat3.Name = "skbFormat3"
        Me.skbFormat3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.skbFormat3.ReadOnly = False
        Me.skbFormat3.RefreshWindow = Nothing
        Me.skbFormat3.Size = New System.Drawing.Size(260, 20)
        Me.skbFormat3.StopChangeEvent = True
        Me.skbFormat3.TabIndex = 21
        Me.skbFormat3.Text = "SoftKeyboard4"
        Me.skbFormat3.TextIdent = ""
        Me.skbFormat3.TextIdentCaption = "caption"
        Me.skbFormat3.TextString = "SoftKeyboard"
        Me.skbFormat3.TransparentBackground = True
        Me.skbFormat3.UnitNo = -1
        '
        'grpTeach
        '
        Me.grpTeach.Controls.Add(Me.lblRightAnswer0)
        Me.grpTeach.Controls.Add(Me.lblRightAnswer3)
        Me.grpTeach.Controls.Add(Me.skbFormat0)
        Me.grpTeach.Controls.Add(Me.skbFormat3)
        Me.grpTeach.Controls.Add(Me.skbFormat1)
        Me.grpTeach.Controls.Add(Me.btnTellMeasResult)
        Me.grpTeach.Controls.Add(Me.lblRightAnswer1)
        Me.grpTeach.Controls.Add(Me.skbFormat2)
        Me.grpTeach.Controls.Add(Me.lblRightAnswer2)
        Me.grpTeach.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpTeach.FrameWidth = 0
        Me.grpTeach.Location = New System.Drawing.Point(3, 40)
        Me.grpTeach.Name = "grpTeach"
        Me.grpTeach.Size = New System.Drawing.Size(643, 105)
        Me.grpTeach.TextIdent = ""
        Me.grpTeach.TitleColor = System.Drawing.Color.Black
        Me.grpTeach.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpTeach.TitleText = ""
        Me.grpTeach.TransparentBackground = False
        '
        'chkLiteTeach
        '
        Me.chkLiteTeach.DataIdent = "liteTeach"
        Me.chkLiteTeach.DataType = FZ_CustomControl.DATATYPE.STRING
        Me.chkLiteTeach.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkLiteTeach.Location = New System.Drawing.Point(8, 13)
        Me.chkLiteTeach.Name = "chkLiteTeach"
        Me.chkLiteTeach.RefreshWindow = Nothing
        Me.chkLiteTeach.Size = New System.Drawing.Size(490, 21)
        Me.chkLiteTeach.TabIndex = 91
        Me.chkLiteTeach.Text = "簡易ティーチング"
        Me.chkLiteTeach.TextIdent = ""
        Me.chkLiteTeach.UnitNo = -1
        Me.chkLiteTeach.ValueOff = 0
        Me.chkLiteTeach.ValueOn = 1
        '
        'TeachForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(648, 199)
        Me.Controls.Add(Me.chkLiteTeach)
        Me.Controls.Add(Me.grpTeach)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TeachForm"
        Me.Text = "ティーチング"
        Me.grpTeach.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblRightAnswer2 As FZ_CustomControl.LabelEx
    Friend WithEvents skbFormat2 As FZ_CustomControl.SoftKeyboard
    Friend WithEvents lblRightAnswer1 As FZ_CustomControl.LabelEx
    Friend WithEvents skbFormat1 As FZ_CustomControl.SoftKeyboard
    Friend WithEvents lblRightAnswer0 As FZ_CustomControl.LabelEx
    Friend WithEvents skbFormat0 As FZ_CustomControl.SoftKeyboard
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnTellMeasResult As FZ_CustomControl.ImageButton
    Friend WithEvents lblRightAnswer3 As FZ_CustomControl.LabelEx
    Friend WithEvents skbFormat3 As FZ_CustomControl.SoftKeyboard
    Friend WithEvents grpTeach As FZ_CustomControl.GroupPanel
    Friend WithEvents chkLiteTeach As FZ_CustomControl.CheckBoxEx
End Class
