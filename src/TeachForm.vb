' Dialog for editing four correct-answer strings and a simple-teaching flag that are kept in the
' owning NormalForm's unit data. The constructor stores that form and labels the controls from its
' text table. Load copies the stored teachString values and the LiteTeach flag into the controls,
' and OK writes the four strings back before closing. LiteTeach is written as soon as the checkbox
' changes, so Cancel discards string edits but not a flag change. The result button fills the
' boxes from the readString entries, which are saved only if OK follows.
Imports ProcItemForm

Public Class TeachForm
    Inherits ProcItemForm.ProcItemForm
    ''' <summary>
    ''' Owning form that supplies text lookup and the UnitDataS/UnitDataN stores; it is set once in
    ''' the constructor and dereferenced by every handler.
    ''' </summary>
    Private parentForm As NormalForm
    '----------------------------------------------------------------------------------
    '機能:コンストラクタ
    '引数:なし
    '戻値;なし
    '----------------------------------------------------------------------------------
    Public Sub New(ByRef form As NormalForm)
        MyBase.New()

        'この呼び出しはWindows フォーム デザイナで必要です。
        InitializeComponent()

        parentForm = form

        'テキストセット
        Me.Text = parentForm.GetText("teachformtitle")
        Me.btnOK.Text = parentForm.GetText("btnOK")
        Me.btnCancel.Text = parentForm.GetText("btnCancel")
        Me.chkLiteTeach.Text = parentForm.GetText("correctStringInput")
        Me.btnTellMeasResult.Text = parentForm.GetText("resultReflection")
        Me.lblRightAnswer0.Text = parentForm.GetText("correctString1")
        Me.lblRightAnswer1.Text = parentForm.GetText("correctString2")
        Me.lblRightAnswer2.Text = parentForm.GetText("correctString3")
        Me.lblRightAnswer3.Text = parentForm.GetText("correctString4")

        ' These controls receive the key names themselves, not the looked-up text.
        Me.skbFormat0.TextIdentCaption = "correctString1"
        Me.skbFormat1.TextIdentCaption = "correctString2"
        Me.skbFormat2.TextIdentCaption = "correctString3"
        Me.skbFormat3.TextIdentCaption = "correctString4"

        ' These run after the btnOK/btnCancel assignments above and replace them, so the OK and
        ' CANCEL entries supply the captions shown.
        Me.btnOK.Text = parentForm.GetText("OK")
        Me.btnCancel.Text = parentForm.GetText("CANCEL")

    End Sub
    '----------------------------------------------------------------------------------
    '機能:ロード時の処理
    '引数:ByVal sender As Object, ByVal e As System.EventArgs
    '戻値:なし
    '----------------------------------------------------------------------------------
    Private Sub TeachForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.skbFormat0.TextString = Me.parentForm.UnitDataS("teachString0")
        Me.skbFormat1.TextString = Me.parentForm.UnitDataS("teachString1")
        Me.skbFormat2.TextString = Me.parentForm.UnitDataS("teachString2")
        Me.skbFormat3.TextString = Me.parentForm.UnitDataS("teachString3")

        ' A stored LiteTeach of 1 means simple teaching is on; any other value counts as off.
        If Me.parentForm.UnitDataN("LiteTeach") = 1 Then
            ' If this changes the box's state, chkLiteTeach_CheckStateChanged runs, writes
            ' LiteTeach back as 1 or 0 and sets grpTeach.Enabled.
            Me.chkLiteTeach.Checked = True
        Else
            Me.chkLiteTeach.Checked = False
        End If

        ' Set here as well because the change handler fires only when the checked state actually
        ' changes.
        Me.grpTeach.Enabled = Not Me.chkLiteTeach.Checked

    End Sub
    '----------------------------------------------------------------------------------
    '機能:OKボタンクリック
    '引数:ByVal sender As System.Object, ByVal e As System.EventArgs
    '戻値:なし
    '----------------------------------------------------------------------------------
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.parentForm.UnitDataS("teachString0") = Me.skbFormat0.TextString
        Me.parentForm.UnitDataS("teachString1") = Me.skbFormat1.TextString
        Me.parentForm.UnitDataS("teachString2") = Me.skbFormat2.TextString
        Me.parentForm.UnitDataS("teachString3") = Me.skbFormat3.TextString

        ' Setting DialogResult lets a ShowDialog caller tell OK from Cancel.
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub
    '----------------------------------------------------------------------------------
    '機能:キャンセルボタンクリック
    '引数:ByVal sender As System.Object, ByVal e As System.EventArgs
    '戻値:なし
    '----------------------------------------------------------------------------------
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The four teach strings are not written back, so edits and any reflected measurement
        ' values are dropped.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    '----------------------------------------------------------------------------------
    '機能:簡易ティーチングオン/オフクリック
    '引数:ByVal sender As System.Object, ByVal e As System.EventArgs
    '戻値:なし
    '----------------------------------------------------------------------------------
    Private Sub chkLiteTeach_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLiteTeach.CheckStateChanged
        If Me.chkLiteTeach.Checked Then
            ' Stored at once rather than on OK, so closing with Cancel keeps this value.
            Me.parentForm.UnitDataN("LiteTeach") = 1
            Me.grpTeach.Enabled = False
        Else
            Me.parentForm.UnitDataN("LiteTeach") = 0
            Me.grpTeach.Enabled = True
        End If
    End Sub
    '----------------------------------------------------------------------------------
    '機能:計測結果を反映ボタンクリック
    '引数:ByVal sender As System.Object, ByVal e As System.EventArgs
    '戻値:なし
    '----------------------------------------------------------------------------------
    Private Sub btnTellMeasResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTellMeasResult.Click
        ' Only the text boxes change here; the teachString entries are updated only if OK is
        ' clicked afterwards.
        Me.skbFormat0.TextString = Me.parentForm.UnitDataS("readString0")
        Me.skbFormat1.TextString = Me.parentForm.UnitDataS("readString1")
        Me.skbFormat2.TextString = Me.parentForm.UnitDataS("readString2")
        Me.skbFormat3.TextString = Me.parentForm.UnitDataS("readString3")
    End Sub

End Class
