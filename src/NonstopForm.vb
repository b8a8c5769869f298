''' <summary>
''' Dialog that edits a set of judging settings held in unit data: shared similarity and stability
''' thresholds, character-count ranges for four lines, a lower similarity and stability limit for
''' each of 41 characters, and the compare ranges and strings for each line. On load, InitControl
''' captions every control through GetText and builds one list row per character. DataLoad then
''' reads each value with get_UnitDataN or get_UnitDataS and picks a layout from checkMode and
''' checkSet. While the form is open, per-character edits live only in the subitem text of
''' listParam, and the index and listProcessFlag fields keep the selected row and the two spinners
''' in step. Nothing is written back until OK, which saves every control with set_UnitDataN or
''' set_UnitDataS; Cancel closes without saving.
''' </summary>
Public Class NonstopForm
    '２６文字＋１０数字＋５記号の４１文字の登録が対象
    Private Const MAX_CHARACTER As Integer = 41

    ''' <summary>
    ''' Index ranges within CHARACTERLIST: 0 to 9 are the digits, 10 to 35 the letters A to Z, and
    ''' 36 to 40 the five symbols. COUNT_SYM_END (40) is the upper bound of every per-character
    ''' loop, so those loops cover all 41 rows.
    ''' </summary>
    Private Const COUNT_NUM As Integer = 0
    Private Const COUNT_NUM_END As Integer = 9
    Private Const COUNT_ALP As Integer = 10
    Private Const COUNT_ALP_END As Integer = 35
    Private Const COUNT_SYM As Integer = 36
    Private Const COUNT_SYM_END As Integer = 40
    'インデックスと文字の対応づけ配列
    Private Const CHARACTERLIST As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ/:()+"

    ''' <summary>
    ''' Row of listParam whose values the respective spinners show and edit. RefreshListParam
    ''' reselects this row, and it changes only when the focused list has a selection.
    ''' </summary>
    Private index As Integer = 0    'リストビューの選択インデックス
    ''' <summary>
    ''' True only while listParam_SelectedIndexChanged pushes a row's values into the spinners, so
    ''' their ValueChanged handlers return early instead of writing the same values back into the
    ''' list (or, with chkAllSet, into every row).
    ''' </summary>
    Private listProcessFlag As Boolean = False  'リストビューの数値を更新することを示すフラグ

    Private Sub NonstopForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' InitControl must run before DataLoad because it creates the 41 list rows that DataLoad
        ' and RefreshListParam index into; without them Items(i) would fail.
        InitControl()   'コントロールの初期化を行う
        tsbNonstop.TabControl = tcNonstop   'ボタンタブコントロールと表示タブコントロールの関連付け
        DataLoad() 'データのロードを行う
    End Sub

    'OKボタン押下
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        '関連データの更新
        '判定条件データ更新
        If chkRespectiveSetting.Checked Then
            ' Flags are stored as 1 or 0; DataLoad treats exactly 1 as checked for this key.
            set_UnitDataN("respectiveSetting", 1)
        Else
            set_UnitDataN("respectiveSetting", 0)
        End If
        set_UnitDataN("judgeScore", valJudgeScore.Value)
        set_UnitDataN("judgeDiff", valJudgeDiff.Value)
        '文字数条件
        set_UnitDataN("lowerCharacterCount0", limCharaCount0.LowValue)
        set_UnitDataN("upperCharacterCount0", limCharaCount0.UppValue)
        set_UnitDataN("lowerCharacterCount1", limCharaCount1.LowValue)
        set_UnitDataN("upperCharacterCount1", limCharaCount1.UppValue)
        set_UnitDataN("lowerCharacterCount2", limCharaCount2.LowValue)
        set_UnitDataN("upperCharacterCount2", limCharaCount2.UppValue)
        set_UnitDataN("lowerCharacterCount3", limCharaCount3.LowValue)
        set_UnitDataN("upperCharacterCount3", limCharaCount3.UppValue)
        '個別設定値更新
        For i As Integer = 0 To COUNT_SYM_END
            ' Keys carry no zero padding, so row 5 saves to lowerScore5 and lowerDiff5. CInt
            ' parses the subitem text, which RefreshListParam fills with numbers during load and
            ' the spinner handlers keep numeric.
            set_UnitDataN("lowerScore" & i.ToString(), CInt(listParam.Items(i).SubItems(1).Text))
            set_UnitDataN("lowerDiff" & i.ToString(), CInt(listParam.Items(i).SubItems(2).Text))
        Next
        '照合条件更新
        '文字列
        set_UnitDataN("unitCompareLow0", LimCompare1.LowValue)
        set_UnitDataN("unitCompareUpp0", LimCompare1.UppValue)
        set_UnitDataN("unitCompareLow1", LimCompare2.LowValue)
        set_UnitDataN("unitCompareUpp1", LimCompare2.UppValue)
        set_UnitDataN("unitCompareLow2", LimCompare3.LowValue)
        set_UnitDataN("unitCompareUpp2", LimCompare3.UppValue)
        set_UnitDataN("unitCompareLow3", LimCompare4.LowValue)
        set_UnitDataN("unitCompareUpp3", LimCompare4.UppValue)
        '行選択状態
        If chkCompare1.Checked = False Then
            ' Each compare-line checkbox is saved as 0 or 1, and DataLoad reads any nonzero value
            ' back as checked.
            set_UnitDataN("chkChoose1", 0)
        Else
            set_UnitDataN("chkChoose1", 1)
        End If
        If chkCompare2.Checked = False Then
            set_UnitDataN("chkChoose2", 0)
        Else
            set_UnitDataN("chkChoose2", 1)
        End If
        If chkCompare3.Checked = False Then
            set_UnitDataN("chkChoose3", 0)
        Else
            set_UnitDataN("chkChoose3", 1)
        End If
        If chkCompare4.Checked = False Then
            set_UnitDataN("chkChoose4", 0)
        Else
            set_UnitDataN("chkChoose4", 1)
        End If
        '照合文字列
        set_UnitDataS("compareString0", txtCompareString0.Text)
        set_UnitDataS("compareString1", txtCompareString1.Text)
        set_UnitDataS("compareString2", txtCompareString2.Text)
        set_UnitDataS("compareString3", txtCompareString3.Text)

        ' Setting DialogResult lets the code that showed this form modally tell a saved exit from
        ' a Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    'キャンセルボタン押下
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    'ここから必須の処理
    Private Sub tcNonstop_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNonstop.SelectedIndexChanged
        Dim selectedIndex As Integer

        selectedIndex = Me.tcNonstop.SelectedIndex
        ' SelectedIndex is -1 when no tab is selected, and this guard skips that case. Adding OK
        ' and Cancel to the selected page reparents them, because a control belongs to only one
        ' Controls collection at a time. As a result, the single pair of buttons follows whichever
        ' tab is showing.
        If selectedIndex >= 0 Then
            Me.tcNonstop.TabPages(selectedIndex).Controls.Add(Me.btnOK)
            Me.tcNonstop.TabPages(selectedIndex).Controls.Add(Me.btnCancel)
        End If
    End Sub

    'コントロールの初期化
    Private Sub InitControl()
        ' Every caption comes from GetText by key, so changing the text means changing the key's
        ' entry, not this code.
        tabMenu1.Text = GetText("TabPageJudge")                            '判定条件設定
        grpJudgeSetting.TitleText = GetText("JudgePara")                   '判定条件
        chkRespectiveSetting.Text = GetText("IndividualSimSetting")        '類似度安定度個別設定
        btnDetailSetJudge.Text = GetText("btnDetaiSetting")                '詳細設定
        lblScore.Text = GetText("Similarity")                               '類似度
        lblDiff.Text = GetText("Stability")                                '安定度
        grpCharaCount.TitleText = GetText("StringLength")                 '文字数
        lblCharaCount0.Text = GetText("string1")                           '1行目
        lblCharaCount1.Text = GetText("string2")                           '2行目
        lblCharaCount2.Text = GetText("string3")                           '3行目
        lblCharaCount3.Text = GetText("string4")                           '4行目

        grpRespectiveSetting.TitleText = GetText("IndividualJudgeCond")   '個別判定条件
        chkAllSet.Text = GetText("SettingAll")                             '一括で設定する
        lblCharacter.Text = GetText("Character")                           '文字
        lblRespectiveScore.Text = GetText("lowerSim")               '類似度下限値
        lblRespectiveDiff.Text = GetText("lowerStability")             '安定度下限値
        btnDetailJudgeBack.Text = GetText("ReturnSetting")                 '設定に戻る
        listParam.Columns(0).Text = GetText("ColumnCharacter")             '文字
        listParam.Columns(1).Text = GetText("ColumnSimilarity")             '類似度
        listParam.Columns(2).Text = GetText("ColumnStability")             '安定度

        grpCompareSetting.TitleText = GetText("CompareSetting")            '照合条件
        chkCompare1.Text = GetText("CompareDomain1")                       '１行目照合範囲
        chkCompare2.Text = GetText("CompareDomain2")                       '２行目照合範囲
        chkCompare3.Text = GetText("CompareDomain3")                       '３行目照合範囲
        chkCompare4.Text = GetText("CompareDomain4")                       '４行目照合範囲
        lblCompared1.Text = GetText("CompareText")                         '照合文字列
        lblCompared2.Text = GetText("CompareText")                         '照合文字列
        lblCompared3.Text = GetText("CompareText")                         '照合文字列
        lblCompared4.Text = GetText("CompareText")                         '照合文字列

        ' Rows are rebuilt from scratch. Row i shows character i of CHARACTERLIST (row 0 is 0, row
        ' 10 is A, row 40 is +), plus two empty subitems for similarity and stability that
        ' RefreshListParam fills later.
        listParam.Items.Clear()
        Dim lvi As System.Windows.Forms.ListViewItem
        For i As Integer = 0 To COUNT_SYM_END
            lvi = New System.Windows.Forms.ListViewItem(CHARACTERLIST.Substring(i, 1))
            lvi.SubItems.Add("")
            lvi.SubItems.Add("")
            listParam.Items.Add(lvi)
        Next
    End Sub

    'データのロード
    Private Sub DataLoad()
        '関連データのロードを行う
        '判定条件データの更新
        chkRespectiveSetting.Checked = CInt(get_UnitDataN("respectiveSetting")) = 1
        valJudgeScore.Value = get_UnitDataN("judgeScore")
        valJudgeDiff.Value = get_UnitDataN("judgeDiff")

        ' checkMode picks the layout. With 0, the character-count group is shown but disabled;
        ' with 1, it is editable; with 2, the judge group shrinks to 113 and the compare groups
        ' are shown instead. Any other value leaves the designer layout as it is.
        If get_UnitDataN("checkMode") = 0 Then
            'グループで判定する場合
            grpJudgeSetting.Height = 425
            grpCharaCount.Visible = True
            grpCharaCount.Enabled = False
            grpCompare.Visible = False
            grpCompare.Enabled = False
            grpCompareSetting.Visible = False
            grpCompareSetting.Enabled = False
        ElseIf get_UnitDataN("checkMode") = 1 Then
            '文字数が1行修正する場合
            grpJudgeSetting.Height = 425
            grpCharaCount.Visible = True
            grpCharaCount.Enabled = True
            grpCompare.Visible = False
            grpCompare.Enabled = False
            grpCompareSetting.Visible = False
            grpCompareSetting.Enabled = False
        ElseIf get_UnitDataN("checkMode") = 2 Then
            '自動学習する場合
            grpJudgeSetting.Height = 113
            grpCharaCount.Visible = False
            grpCharaCount.Enabled = False
            grpCompare.Visible = True
            grpCompare.Enabled = True
            grpCompareSetting.Visible = True
            grpCompareSetting.Enabled = True

            ' Within mode 2, checkSet 0 shows the compare-string group at height 350. checkSet 1
            ' shows the per-line group at height 290, enables each range from its saved chkChoose
            ' flag and displays the four target strings.
            If CInt(get_UnitDataN("checkSet")) = 0 Then
                '照合文字列設定する場合
                grpCompareSetting.Height = 350
                grpCompare.Visible = True
                grpCompare.Enabled = True
                grpUnitSetting.Visible = False
                grpUnitSetting.Enabled = False
            ElseIf CInt(get_UnitDataN("checkSet")) = 1 Then
                '照合行を設定する場合
                grpCompareSetting.Height = 290
                grpCompare.Visible = False
                grpCompare.Enabled = False
                grpUnitSetting.Visible = True
                grpUnitSetting.Enabled = True

                LimCompare1.Enabled = CInt(get_UnitDataN("chkChoose1")) = 1
                LimCompare2.Enabled = CInt(get_UnitDataN("chkChoose2")) = 1
                LimCompare3.Enabled = CInt(get_UnitDataN("chkChoose3")) = 1
                LimCompare4.Enabled = CInt(get_UnitDataN("chkChoose4")) = 1

                Dim div As Integer = CInt(get_UnitDataN("updateDivString"))
                lbl0Val.Text = get_UnitDataS("targetString0")
                lbl1Val.Text = get_UnitDataS("targetString1")
                lbl2Val.Text = get_UnitDataS("targetString2")
                lbl3Val.Text = get_UnitDataS("targetString3")
            End If
        End If

        '照合文字列
        txtCompareString0.Text = get_UnitDataS("compareString0")
        txtCompareString1.Text = get_UnitDataS("compareString1")
        txtCompareString2.Text = get_UnitDataS("compareString2")
        txtCompareString3.Text = get_UnitDataS("compareString3")
        '照合条件
        LimCompare1.UppValue = get_UnitDataN("unitCompareUpp0")
        LimCompare1.LowValue = get_UnitDataN("unitCompareLow0")
        LimCompare2.UppValue = get_UnitDataN("unitCompareUpp1")
        LimCompare2.LowValue = get_UnitDataN("unitCompareLow1")
        LimCompare3.UppValue = get_UnitDataN("unitCompareUpp2")
        LimCompare3.LowValue = get_UnitDataN("unitCompareLow2")
        LimCompare4.UppValue = get_UnitDataN("unitCompareUpp3")
        LimCompare4.LowValue = get_UnitDataN("unitCompareLow3")
        '行選択状態
        chkCompare1.Checked = CInt(get_UnitDataN("chkChoose1")) <> 0
        '文字数条件
        limCharaCount0.LowValue = get_UnitDataN("lowerCharacterCount0")
        limCharaCount0.UppValue = get_UnitDataN("upperCharacterCount0")
        ' The chkCompare assignments are interleaved with the count ranges. Any CheckStateChanged
        ' they raise goes to unitCompare_Changed, which re-enables the LimCompare ranges from the
        ' checkboxes and reloads the target labels.
        chkCompare2.Checked = CInt(get_UnitDataN("chkChoose2")) <> 0
        limCharaCount1.LowValue = get_UnitDataN("lowerCharacterCount1")
        limCharaCount1.UppValue = get_UnitDataN("upperCharacterCount1")
        chkCompare3.Checked = CInt(get_UnitDataN("chkChoose3")) <> 0
        limCharaCount2.LowValue = get_UnitDataN("lowerCharacterCount2")
        limCharaCount2.UppValue = get_UnitDataN("upperCharacterCount2")
        chkCompare4.Checked = CInt(get_UnitDataN("chkChoose4")) <> 0
        limCharaCount3.LowValue = get_UnitDataN("lowerCharacterCount3")
        limCharaCount3.UppValue = get_UnitDataN("upperCharacterCount3")

        '個別設定する条件 
        If get_UnitDataN("respectiveSetting") = 0 Then
            ' A saved 0 enables the shared thresholds and disables the detail button; any other
            ' value does the reverse.
            btnDetailSetJudge.Enabled = False
            valJudgeScore.Enabled = True
            valJudgeDiff.Enabled = True
        Else
            btnDetailSetJudge.Enabled = True
            valJudgeScore.Enabled = False
            valJudgeDiff.Enabled = False
        End If
        '個別設定リスト更新
        RefreshListParam()

        '計測データの更新
        UpdateMeasureData()

    End Sub
    '計測データの更新
    Private Sub UpdateMeasureData()
        ' Shows the measured character count of each of the four lines. These labels are
        ' display-only and OK does not save them.
        lblCharaCount0Val.Text = get_UnitDataN("characterNum0").ToString()
        lblCharaCount1Val.Text = get_UnitDataN("characterNum1").ToString()
        lblCharaCount2Val.Text = get_UnitDataN("characterNum2").ToString()
        lblCharaCount3Val.Text = get_UnitDataN("characterNum3").ToString()

    End Sub
    '個別設定変更
    Private Sub chkRespectiveSetting_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRespectiveSetting.CheckStateChanged
        ' The shared spinners and the detail button are mutually exclusive: when per-character
        ' limits are on, the common score and diff thresholds are disabled.
        If chkRespectiveSetting.Checked = True Then
            btnDetailSetJudge.Enabled = True
            valJudgeScore.Enabled = False
            valJudgeDiff.Enabled = False
        Else
            btnDetailSetJudge.Enabled = False
            valJudgeScore.Enabled = True
            valJudgeDiff.Enabled = True
        End If
    End Sub

    '詳細組み視するボタン押下
    Private Sub btnDetailSetJudge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetailSetJudge.Click
        ' The detail group is shown over the judge group by moving it to the same location;
        ' btnDetailJudgeBack hides it again.
        grpRespectiveSetting.Location = grpJudgeSetting.Location
        grpRespectiveSetting.Visible = True
    End Sub

    '戻るボタン押下(個別設定から判定条件設定）
    Private Sub btnDetailJudgeBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetailJudgeBack.Click
        grpRespectiveSetting.Visible = False
    End Sub

    '一括で設定する設定変更
    Private Sub chkAllSet_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAllSet.CheckStateChanged
        ' With bulk setting on, the list is disabled and the spinners write to all rows, so the
        ' single-character label is hidden.
        If chkAllSet.Checked = True Then
            listParam.Enabled = False
            lblCharacter.Visible = False
        Else
            listParam.Enabled = True
            lblCharacter.Visible = True
        End If
    End Sub

    '個別設定リスト更新
    Private Sub RefreshListParam()
        Dim i As Integer
        For i = 0 To COUNT_SYM_END
            ' For example, row 12 (character C) reads lowerScore12 and lowerDiff12.
            listParam.Items(i).SubItems(1).Text = get_UnitDataN("lowerScore" & i.ToString()).ToString()
            listParam.Items(i).SubItems(2).Text = get_UnitDataN("lowerDiff" & i.ToString()).ToString()
        Next

        ' Focusing the list and selecting the remembered row routes the selection change to
        ' listParam_SelectedIndexChanged, which loads that row into the spinners and the character
        ' label. index must stay within 0 to 40.
        listParam.Focus()
        listParam.Items(index).Focused = True
        listParam.Items(index).Selected = True
    End Sub

    '個別設定リスト選択
    Private Sub listParam_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listParam.SelectedIndexChanged
        Try
            ' index changes only when the list has focus and something is selected. Otherwise, for
            ' example when a deselect raises this event, the previous row stays shown. Any
            ' exception here is swallowed and leaves index as it was.
            If listParam.Focused = True AndAlso listParam.SelectedIndices.Count <> 0 Then
                For Each item As System.Windows.Forms.ListViewItem In listParam.Items
                    If item.Focused = True Then
                        index = item.Index
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
        End Try

        ' For example, index 36 shows the GetText("Character") text followed by a space and /.
        lblCharacter.Text = GetText("Character") & " " & CHARACTERLIST.Substring(index, 1)
        ' The flag is set around these two assignments so the spinner handlers do not echo the
        ' values back into the list.
        listProcessFlag = True
        valRespectiveScore.Value = CInt(listParam.Items(index).SubItems(1).Text)
        valRespectiveDiff.Value = CInt(listParam.Items(index).SubItems(2).Text)
        listProcessFlag = False
        '変数名の更新
        valRespectiveDiff.DataIdent = "lowerDiff" & index.ToString("00")
        valRespectiveScore.DataIdent = "lowerScore" & index.ToString("00")

    End Sub

    '類似度変更
    Private Sub valRespectiveScore_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles valRespectiveScore.ValueChanged
        ' Only user edits get past this guard. With chkAllSet checked, the value goes into the
        ' similarity column of all 41 rows; otherwise it goes only into the row at index.
        If listProcessFlag = True Then Return
        If chkAllSet.Checked = True Then
            Dim i As Integer
            For i = 0 To COUNT_SYM_END
                listParam.Items(i).SubItems(1).Text = valRespectiveScore.Value.ToString
            Next
        Else
            listParam.Items(index).SubItems(1).Text = valRespectiveScore.Value.ToString
        End If
    End Sub

    '安定度変更
    Private Sub valRespectiveDiff_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles valRespectiveDiff.ValueChanged
        ' Same pattern as valRespectiveScore_ValueChanged, applied to the stability column
        ' (subitem 2).
        If listProcessFlag = True Then Return
        If chkAllSet.Checked = True Then
            Dim i As Integer
            For i = 0 To COUNT_SYM_END
                listParam.Items(i).SubItems(2).Text = valRespectiveDiff.Value.ToString
            Next
        Else
            listParam.Items(index).SubItems(2).Text = valRespectiveDiff.Value.ToString
        End If

    End Sub

#Region "式入力"
    '入力ボタンストリング０
    Private Sub btnExpress0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpress0.Click
        ' ExpressionForm is created with this form and prefilled with the current compare string.
        ' The edited text comes back only when the dialog closes with OK. Dispose is needed
        ' because a form shown with ShowDialog is not disposed when it closes.
        Dim fm As New ExpressionForm(Me)
        fm.txtString.Text = txtCompareString0.Text

        If fm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtCompareString0.Text = fm.txtString.Text
        End If
        fm.Dispose()
    End Sub

    '入力ボタンストリング１
    Private Sub btnExpress1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpress1.Click
        ' Same as btnExpress0_Click, for compare string 1.
        Dim fm As New ExpressionForm(Me)
        fm.txtString.Text = txtCompareString1.Text

        If fm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtCompareString1.Text = fm.txtString.Text
        End If
        fm.Dispose()
    End Sub

    '入力ボタンストリング２
    Private Sub btnExpress2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpress2.Click
        ' Same as btnExpress0_Click, for compare string 2.
        Dim fm As New ExpressionForm(Me)
        fm.txtString.Text = txtCompareString2.Text
        If fm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtCompareString2.Text = fm.txtString.Text
        End If
        fm.Dispose()
    End Sub

    '入力ボタンストリング３
    Private Sub btnExpress3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpress3.Click
        ' Same as btnExpress0_Click, for compare string 3.
        Dim fm As New ExpressionForm(Me)
        fm.txtString.Text = txtCompareString3.Text
        If fm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtCompareString3.Text = fm.txtString.Text
        End If
        fm.Dispose()
    End Sub

#End Region

    ''' <summary>
    ''' One handler serves all four ranges and all four checkboxes, so a change to any one re-syncs
    ''' every line.
    ''' </summary>
    Private Sub unitCompare_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles LimCompare1.ValueChanged, LimCompare2.ValueChanged, LimCompare3.ValueChanged, LimCompare4.ValueChanged, chkCompare1.CheckStateChanged, chkCompare2.CheckStateChanged, chkCompare3.CheckStateChanged, chkCompare4.CheckStateChanged
        '照合行選択状況による照合文字列の更新
        UpdateUnitParams()
    End Sub

    ''' <summary>
    ''' The range enables follow the checkboxes. The target labels are reloaded from unit data
    ''' rather than computed from the edits on this form, so they show what is stored.
    ''' </summary>
    Private Sub UpdateUnitParams()
        '照合文字の行表示状態更新
        LimCompare1.Enabled = chkCompare1.Checked
        LimCompare2.Enabled = chkCompare2.Checked
        LimCompare3.Enabled = chkCompare3.Checked
        LimCompare4.Enabled = chkCompare4.Checked
        '照合文字列
        lbl0Val.Text = get_UnitDataS("targetString0")
        lbl1Val.Text = get_UnitDataS("targetString1")
        lbl2Val.Text = get_UnitDataS("targetString2")
        lbl3Val.Text = get_UnitDataS("targetString3")
    End Sub

End Class
