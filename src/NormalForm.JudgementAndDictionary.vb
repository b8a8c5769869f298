' Handles the judgement, comparison, dictionary and date-check settings of NormalForm. Every
' handler reads or writes settings through UnitDataN or UnitDataS by string key, then updates
' control visibility and enabled state, or sets imgMain.subNo and repaints. The handlers share
' three pieces of state. index is the character row being edited, and listProcessFlag stops the
' value editors from writing back while a row's values are loaded. _updateFlag makes the combo
' handlers ignore selections made in code. Registration needs btnMeasDicRegist first, because it
' enables btnRegister, and imgMain_MouseUp acts only while btnRegister is enabled.
Imports FZ_PanDAForm.FZ_PanDAForm
Imports FZ_FormBase.FZ_FormBase
Imports FZ_CustomControl
Imports ProcItemForm

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    '---< チェック方法で分岐 >---
    Private Sub UpdateCheckMode()
        ' checkMode 0 and 1 both show the character-count group at height 425, disabled for 0 and
        ' enabled for 1. Mode 2 shrinks the group to 113 and shows the comparison groups instead.
        ' Any other value leaves every control as it was.
        If UnitDataN("checkMode") = 0 Then
            grpJudgeSetting.Height = 425
            grpCharaCount.Visible = True
            grpCharaCount.Enabled = False
            grpCompare.Visible = False
            grpCompare.Enabled = False
            grpCompareSetting.Visible = False
            grpCompareSetting.Enabled = False
        ElseIf UnitDataN("checkMode") = 1 Then
            grpJudgeSetting.Height = 425
            grpCharaCount.Visible = True
            grpCharaCount.Enabled = True
            grpCompare.Visible = False
            grpCompare.Enabled = False
            grpCompareSetting.Visible = False
            grpCompareSetting.Enabled = False
        ElseIf UnitDataN("checkMode") = 2 Then
            grpJudgeSetting.Height = 113
            grpCharaCount.Visible = False
            grpCharaCount.Enabled = False
            grpCompare.Visible = True
            grpCompare.Enabled = True
            grpCompareSetting.Visible = True
            grpCompareSetting.Enabled = True
            ' Modes 0 and 1 never touch grpPathSetting or grpUnitSetting, so those groups keep
            ' whatever state mode 2 last gave them.
            grpPathSetting.Visible = True
            grpPathSetting.Enabled = True

            ' checkSet 0 keeps grpCompare for string comparison. checkSet 1 hides grpCompare,
            ' which was shown just above, and shows grpUnitSetting. Only the unit case refreshes
            ' its values here; rdoCompareSet_CheckedChanged refreshes the string labels after
            ' calling this.
            If UnitDataN("checkSet") = 0 Then
                grpCompare.Visible = True
                grpCompare.Enabled = True
                grpUnitSetting.Visible = False
                grpUnitSetting.Enabled = False
            ElseIf UnitDataN("checkSet") = 1 Then
                grpCompare.Visible = False
                grpCompare.Enabled = False
                grpUnitSetting.Visible = True
                grpUnitSetting.Enabled = True
                UpdateUnitParams()
            End If
        End If


    End Sub

    '---< 詳細設定有効/無効で分岐 >---
    Private Sub UpdateRespectiveSetting()
        ' respectiveSetting 0 makes the common score and diff editable and disables the
        ' per-character button. Any nonzero value does the reverse.
        If UnitDataN("respectiveSetting") = 0 Then
            btnDetailSetJudge.Enabled = False
            valJudgeScore.Enabled = True
            valJudgeDiff.Enabled = True
        Else
            btnDetailSetJudge.Enabled = True
            valJudgeScore.Enabled = False
            valJudgeDiff.Enabled = False
        End If


    End Sub

    '---< チェック方法ラジオボタン押し下げ >---

    Private Sub checkMode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles rdoStringOnly.CheckedChanged, rdoStringAndCount.CheckedChanged, rdoCompare.CheckedChanged


        ' The mode comes from UnitDataN rather than from sender. The handler runs for the radio
        ' being unchecked as well as the one being checked, so a switch triggers two layout
        ' passes.
        UpdateCheckMode()

    End Sub

    Private Sub chkRespectiveSetting_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkRespectiveSetting.CheckStateChanged
        UpdateRespectiveSetting()

    End Sub

    Private Sub btnDetailSetJudge_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnDetailSetJudge.Click
        ' Places the per-character group exactly over the judge group. btnDetailJudgeBack_Click
        ' hides it again.
        grpRespectiveSetting.Location = grpJudgeSetting.Location
        grpRespectiveSetting.Visible = True

    End Sub

    Private Sub btnDetailJudgeBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
       Handles btnDetailJudgeBack.Click
        grpRespectiveSetting.Visible = False

    End Sub

    Private Sub chkAllSet_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkAllSet.CheckStateChanged

        ' While chkAllSet is checked the row list is locked, and the two value editors write to
        ' every row instead of only the row at index.
        If chkAllSet.Checked Then
            listParam.Enabled = False
            lblCharacter.Visible = False
        Else
            listParam.Enabled = True
            lblCharacter.Visible = True

        End If

    End Sub
#Region "個別数値の入力"
    ''' <summary>
    ''' Fills rows 0 to COUNT_SYM_END, with column 1 from lowerScore{i} and column 2 from
    ''' lowerDiff{i}; for example row 3 shows lowerScore3 and lowerDiff3. The list needs at least
    ''' COUNT_SYM_END + 1 items with two subitems each.
    ''' </summary>
    Private Sub RefreshListParam()
        For i As Integer = 0 To COUNT_SYM_END
            listParam.Items(i).SubItems(1).Text = UnitDataN("lowerScore" + i.ToString).ToString
            listParam.Items(i).SubItems(2).Text = UnitDataN("lowerDiff" + i.ToString).ToString

        Next
        ' Re-selects the row at index so the selection matches the stored index after the refresh.
        ' index must already be within the list.
        listParam.Focus()
        listParam.Items(index).Focused = True
        listParam.Items(index).Selected = True

    End Sub

    Private Sub listParam_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles listParam.SelectedIndexChanged

        Try
            ' index changes only when the list itself has focus and has a selection. Selections
            ' made in code while focus is elsewhere keep the previous index, and any exception is
            ' swallowed so the rest of the handler still runs with the last index.
            If listParam.Focused AndAlso listParam.SelectedIndices.Count <> 0 Then
                For Each itm As ListViewItem In listParam.Items

                    If itm.Focused Then

                        index = itm.Index
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
        End Try

        ' Row i is labelled with the character at position i of CHARACTERLIST, so index must be
        ' below that string's length.
        lblCharacter.Text = GetText("Character") + " " + CHARACTERLIST.Substring(index, 1)
        ' Repoints the editors to the selected row's keys; for example index 5 gives "lowerDiff5"
        ' and "lowerScore5".
        valRespectiveDiff.DataIdent = "lowerDiff" + index.ToString
        valRespectiveScore.DataIdent = "lowerScore" + index.ToString

        ' Setting Value below raises ValueChanged. Without this flag the handlers would write the
        ' loaded values straight back, and with chkAllSet checked they would copy one row's values
        ' over every row.
        listProcessFlag = True

        ' The cell text is always written from an integer by RefreshListParam or the ValueChanged
        ' handlers, so CInt gets a numeric string.
        valRespectiveScore.Value = CInt(listParam.Items(index).SubItems(1).Text)
        valRespectiveDiff.Value = CInt(listParam.Items(index).SubItems(2).Text)

        listProcessFlag = False
    End Sub

    '---< 個別の基準値をListに設定 >---
    Private Sub valRespectiveScore_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles valRespectiveScore.ValueChanged

        ' Returns early while listParam_SelectedIndexChanged is loading a row's values into the
        ' editor.
        If listProcessFlag = True Then Return

        ' With all-set on, every row 0 to COUNT_SYM_END gets the same score in both UnitDataN and
        ' column 1. Otherwise only the row at index changes.
        If chkAllSet.Checked = True Then
            For i As Integer = 0 To COUNT_SYM_END

                UnitDataN("lowerScore" + i.ToString) = valRespectiveScore.Value
                listParam.Items(i).SubItems(1).Text = valRespectiveScore.Value.ToString
            Next
        Else
            UnitDataN("lowerScore" + index.ToString) = valRespectiveScore.Value
            listParam.Items(index).SubItems(1).Text = valRespectiveScore.Value.ToString
        End If
    End Sub

    '---< 個別の差分値をListに設定 >---
    Private Sub valRespectiveDiff_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles valRespectiveDiff.ValueChanged

        ' Same guard as the score editor, so loading a row does not write back.
        If listProcessFlag = True Then Return

        ' Works like the score handler, but on the lowerDiff keys and column 2.
        If chkAllSet.Checked = True Then
            For i As Integer = 0 To COUNT_SYM_END

                UnitDataN("lowerDiff" + i.ToString) = valRespectiveDiff.Value
                listParam.Items(i).SubItems(2).Text = valRespectiveDiff.Value.ToString
            Next
        Else
            UnitDataN("lowerDiff" + index.ToString) = valRespectiveDiff.Value
            listParam.Items(index).SubItems(2).Text = valRespectiveDiff.Value.ToString
        End If
    End Sub
#End Region
#Region "演算子選択画面呼び出し"
    '---< 演算子選択画面呼び出し：Charactor0 >---
    Private Sub btnExpress0_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnExpress0.Click
        ' The dialog edits a copy of the text. Only OK writes it back; any other result leaves
        ' txtCompareString0 untouched. Dispose is needed because a form shown with ShowDialog is
        ' not disposed when it closes.
        Dim expform As New ExpressionForm(Me)

        expform.txtString.Text = txtCompareString0.Text
        If expform.ShowDialog = DialogResult.OK Then
            txtCompareString0.Text = expform.txtString.Text
        End If
        expform.Dispose()
    End Sub
    '---< 演算子選択画面呼び出し：Charactor1 >---
    Private Sub btnExpress1_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnExpress1.Click

        ' Same flow as btnExpress0_Click, bound to txtCompareString1.
        Dim expform As New ExpressionForm(Me)

        expform.txtString.Text = txtCompareString1.Text
        If expform.ShowDialog = DialogResult.OK Then
            txtCompareString1.Text = expform.txtString.Text
        End If
        expform.Dispose()
    End Sub

    '---< 演算子選択画面呼び出し：Charactor2 >---
    Private Sub btnExpress2_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
       Handles btnExpress2.Click

        ' Same flow as btnExpress0_Click, bound to txtCompareString2.
        Dim expform As New ExpressionForm(Me)

        expform.txtString.Text = txtCompareString2.Text
        If expform.ShowDialog = DialogResult.OK Then
            txtCompareString2.Text = expform.txtString.Text
        End If
        expform.Dispose()
    End Sub
    '---< 演算子選択画面呼び出し：Charactor3 >---
    Private Sub btnExpress3_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnExpress3.Click

        ' Same flow as btnExpress0_Click, bound to txtCompareString3.
        Dim expform As New ExpressionForm(Me)

        expform.txtString.Text = txtCompareString3.Text
        If expform.ShowDialog = DialogResult.OK Then
            txtCompareString3.Text = expform.txtString.Text
        End If
        expform.Dispose()
    End Sub
#End Region

#Region "文字列による比較、比較項目比較"

    '---< 比較設定（文字列、比較項目比較) >---
    Private Sub UpdateUnitParams()
        '---< 比較設定 >---

        LimCompare1.Enabled = CInt(UnitDataN("chkChoose1")) = 1
        ' Like LimCompare1, each limit control is enabled only when its chkChooseN setting is
        ' exactly 1; any other value disables it.
        LimCompare2.Enabled = CInt(UnitDataN("chkChoose2")) = 1
        LimCompare3.Enabled = CInt(UnitDataN("chkChoose3")) = 1
        LimCompare4.Enabled = CInt(UnitDataN("chkChoose4")) = 1

        Dim div As Integer = UnitDataN("updateDivString")
        ' The unit-comparison labels show targetString0 to targetString3 as stored.
        lbl0Val.Text = UnitDataS("targetString0")
        lbl1Val.Text = UnitDataS("targetString1")
        lbl2Val.Text = UnitDataS("targetString2")
        lbl3Val.Text = UnitDataS("targetString3")


    End Sub

    '---< 比較設定（文字列比較) >---
    Private Sub UpdateStringParams()
        Dim div As Integer = UnitDataN("clearTargetString")

        ' The string-comparison labels show the same four targetString values as the unit labels.
        lblCompare0Val.Text = UnitDataS("targetString0")
        lblCompare1Val.Text = UnitDataS("targetString1")
        lblCompare2Val.Text = UnitDataS("targetString2")
        lblCompare3Val.Text = UnitDataS("targetString3")

    End Sub

    '---< 文字列比較設定/文字列による比較設定の時 >---

    Private Sub rdoCompareSet_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles rdoStringSet.CheckedChanged, rdoUnitSet.CheckedChanged

        ' Re-runs the layout, which also refreshes the unit values when checkSet is 1, then
        ' refreshes the string labels when checkSet is 0.
        UpdateCheckMode()

        If UnitDataN("checkSet") = 0 Then
            UpdateStringParams()
        End If

    End Sub
#End Region


    '---< 比較ユニット選択 >---
    Private Sub cmbUnitSet_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbUnitSet.SelectedIndexChanged

        ' While _updateFlag is 1 the handler does nothing, so filling or selecting items in code
        ' does not overwrite unitChoose.
        If _updateFlag = 1 Then Return
        ' Item 0 is the "None" entry and maps to -1. Other items are parsed from the number before
        ' the first "."; for example "12.Title" gives 12.
        If cmbUnitSet.SelectedIndex = 0 Then
            UnitDataN("unitChoose") = -1
        Else
            UnitDataN("unitChoose") = CInt(cmbUnitSet.Text.Split(".")(0))
        End If

        UpdateUnitParams()

    End Sub
#Region "比較項目比較"
    '---< 各比較設定X >---
    Private Sub unitCompare_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles chkCompare1.CheckStateChanged, chkCompare2.CheckStateChanged, chkCompare3.CheckStateChanged, chkCompare4.CheckStateChanged, _
LimCompare1.ValueChanged, LimCompare2.ValueChanged, LimCompare3.ValueChanged, LimCompare4.ValueChanged

        ' Any check or limit change re-evaluates which limit controls are enabled and re-reads the
        ' target labels.
        UpdateUnitParams()

    End Sub
#End Region

    Private Sub btnMeasDicSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
 Handles btnMeasDicSet.Click
        Dim div As Integer = UnitDataN("measure")
        imgMain.Refresh()
    End Sub

    '---< シーン選択コンボボックスを設定 >---
    Private Sub UpdateSceneList(ByVal cmbScene As ComboBoxEx)


        ' Item 0 is the current scene and item k + 1 is scene k, so the item index is dicScene +
        ' 1. For example, dicScene 2 selects item 3.
        cmbScene.Items.Clear()
        cmbScene.Items.Add(GetText("CurrentScene"))
        For scn As Integer = 0 To FZ_PanDAForm.FZ_PanDAForm.GetSceneCount() - 1
            cmbScene.Items.Add(scn.ToString + "." + FZ_PanDAForm.FZ_PanDAForm.GetSceneTitle(scn))
        Next

        ' A stored scene beyond the last scene is reset to -1, the current scene, so that
        ' SelectedIndex stays within the list.
        If CInt(UnitDataN("dicScene")) > FZ_PanDAForm.FZ_PanDAForm.GetSceneCount() - 1 Then
            UnitDataN("dicScene") = -1
        End If
        cmbScene.SelectedIndex = CInt(UnitDataN("dicScene")) + 1


    End Sub

    '---< 個別ユニット選択コンボボックスを設定 >---
    Private Sub UpdateUnitList(ByVal scn As Integer, ByVal cmbUnit As ComboBoxEx)

        ' Item 0 is "None". Any negative scn is replaced by the current scene number before units
        ' are read.
        cmbUnit.Items.Clear()
        cmbUnit.Items.Add(GetText("None"))
        If scn < 0 Then
            scn = FZ_PanDAForm.FZ_PanDAForm.GetSceneNo()
        End If
        Dim i As Integer = 0
        ' Walks unit numbers from 0 until GetUnitItemIdent returns an empty string, listing only
        ' "CharacterDictionary" units. Each entry is "number.title", so the unit number can be
        ' parsed back from the selection.
        Do
            Dim st As String
            st = GetUnitItemIdent(scn, i)
            If st = "" Then Exit Do

            If st = "CharacterDictionary" Then

                cmbUnit.Items.Add(i.ToString + "." + GetUnitTitle(scn, i))
            End If
            i = i + 1
        Loop

        ' The list resets to "None" unless both _updateFlag and activateFlag are 1. In that case
        ' no item is selected, and the caller is left to pick one, for example with SetUnitIndex.
        If _updateFlag <> 1 Or activateFlag <> 1 Then
            cmbUnit.SelectedIndex = 0
        End If

    End Sub

    '---< 個別ユニット選択コンボボックスを設定 >---
    Private Sub UpdateUnitList2(ByVal cmbUnit As ComboBoxEx)

        ' Works like UpdateUnitList but uses the scene-less GetUnitItemIdent and GetUnitTitle
        ' overloads, and lists only the five barcode and 2D-code unit idents.
        cmbUnit.Items.Clear()
        cmbUnit.Items.Add(GetText("None"))
        Dim i As Integer = 0
        Do
            Dim st As String
            st = GetUnitItemIdent(i)
            If st = "" Then Exit Do

            If st = "BarcodeCC" Or st = "2dcrV400" Or st = "Barcode" Or st = "2DCode" Or st = "2dcr2" Then
                cmbUnit.Items.Add(i.ToString + "." + GetUnitTitle(i))
            End If
            i = i + 1

        Loop

        ' Same selection rule as UpdateUnitList: without both flags set to 1 the list starts on
        ' "None".
        If _updateFlag <> 1 Or activateFlag <> 1 Then
            cmbUnit.SelectedIndex = 0
        End If

    End Sub

    '---< 辞書検索ユニットセット >---
    Private Sub SetUnitIndex(ByVal cmbUnit As ComboBoxEx)

        ' Starts on "None", then selects the first item whose number before "." equals dicUnit.
        ' For example, dicUnit 4 with items "None", "2.A", "4.B" selects item 2; with no match,
        ' "None" stays selected.
        cmbUnit.SelectedIndex = 0
        Dim i As Integer = UnitDataN("dicUnit")
        For idx As Integer = 1 To cmbUnit.Items.Count - 1
            Dim no As Integer = cmbUnit.Items(idx).ToString.Split(".")(0)
            If no = i Then
                cmbUnit.SelectedIndex = idx
                Exit For
            End If
        Next
    End Sub

    '---< dic>Unit選択の選択 >---
    Private Sub SetUnitIndex2(ByVal cmbUnit As ComboBoxEx)

        ' Same matching as SetUnitIndex, but against unitChoose.
        cmbUnit.SelectedIndex = 0
        Dim i As Integer = UnitDataN("unitChoose")
        For idx As Integer = 1 To cmbUnit.Items.Count - 1
            Dim no As Integer = cmbUnit.Items(idx).ToString.Split(".")(0)
            If no = i Then
                cmbUnit.SelectedIndex = idx
                Exit For
            End If
        Next
    End Sub

    '---< シーン選択 >---
    Private Sub cmbDicScene_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbDicScene.SelectedIndexChanged
        ' Skipped during a programmatic refresh, like the other combo handlers.
        If _updateFlag = 1 Then Return

        ' Subtracting 1 undoes the "current scene" entry at item 0, so that entry stores -1.
        ' UpdateUnitList then turns -1 into the current scene number.
        UnitDataN("dicScene") = cmbDicScene.SelectedIndex - 1

        UpdateUnitList(CInt(UnitDataN("dicScene")), cmbDicUnitNo)

    End Sub

    '---< ユニット選択 >---
    Private Sub cmbDicUnitNo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbDicUnitNo.SelectedIndexChanged
        ' Skipped during a programmatic refresh.
        If _updateFlag = 1 Then Return
        ' "None" stores -1; otherwise the unit number is parsed from the text before the first
        ' ".".
        If cmbDicUnitNo.SelectedIndex = 0 Then
            UnitDataN("dicUnit") = -1
        Else
            UnitDataN("dicUnit") = CInt(cmbDicUnitNo.Text.Split(".")(0))
        End If

    End Sub

    '---< 全ての英数字,全ての英字,全ての記号 全ON >---
    Private Sub btnAllNumON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnAllNumON.Click
        ' Sets each box in the COUNT_NUM to COUNT_NUM_END range one at a time, so each box raises
        ' its own change events.
        For i As Integer = COUNT_NUM To COUNT_NUM_END

            chkEnableDBList(i).Checked = True

        Next

    End Sub

    '---< 全ての文字 全OFF >---
    Private Sub btnAllNumOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
      Handles btnAllNumOFF.Click
        ' Clears the same COUNT_NUM to COUNT_NUM_END range that btnAllNumON_Click sets.
        For i As Integer = COUNT_NUM To COUNT_NUM_END

            chkEnableDBList(i).Checked = False

        Next
    End Sub

    '---< 全ての英数字,全ての英字,全ての記号 全ON >---
    Private Sub btnAllAlpON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnAllAlpON.Click
        ' Same pattern as the number buttons, over COUNT_ALP to COUNT_ALP_END.
        For i As Integer = COUNT_ALP To COUNT_ALP_END

            chkEnableDBList(i).Checked = True

        Next

    End Sub

    '---< 全ての英数字,全ての英字,全ての記号 全OFF >---
    Private Sub btnAllAlpOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnAllAlpOFF.Click
        ' Clears the COUNT_ALP to COUNT_ALP_END range.
        For i As Integer = COUNT_ALP To COUNT_ALP_END

            chkEnableDBList(i).Checked = False

        Next

    End Sub

    '---< 全ての英数字,全ての英字,全ての記号 全ON >---
    Private Sub btnAllSymON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnAllSymON.Click
        ' Same pattern over COUNT_SYM to COUNT_SYM_END, the same upper bound used for the
        ' per-character rows.
        For i As Integer = COUNT_SYM To COUNT_SYM_END

            chkEnableDBList(i).Checked = True

        Next
    End Sub

    '---< 全ての英数字,全ての英字,全ての記号 全OFF >---
    Private Sub btnAllSymOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnAllSymOFF.Click

        ' Clears the COUNT_SYM to COUNT_SYM_END range.
        For i As Integer = COUNT_SYM To COUNT_SYM_END

            chkEnableDBList(i).Checked = False

        Next
    End Sub
#Region "ページ選択"
    '---< 画面表示 >---
    Private Sub numPageNo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles numPageNo.ValueChanged


        ' Disabling the step buttons at each end keeps btnL and btnR from pushing Value outside
        ' MinValue and MaxValue, which NumericUpDown rejects with an exception.
        btnLL.Enabled = Not numPageNo.Value = numPageNo.MinValue
        btnL.Enabled = Not numPageNo.Value = numPageNo.MinValue
        btnR.Enabled = Not numPageNo.Value = numPageNo.MaxValue
        btnRR.Enabled = Not numPageNo.Value = numPageNo.MaxValue

        ' Stores the page and shows that page's model image. Pages 1 to 5 each map to their own
        ' sub number; any other value leaves subNo unchanged.
        UnitDataN("pageNo") = numPageNo.Value

        Select Case numPageNo.Value
            Case 1
                imgMain.subNo = SUBNO_ORIGINAL_MODELPAGENO1
            Case 2
                imgMain.subNo = SUBNO_ORIGINAL_MODELPAGENO2
            Case 3
                imgMain.subNo = SUBNO_ORIGINAL_MODELPAGENO3
            Case 4
                imgMain.subNo = SUBNO_ORIGINAL_MODELPAGENO4
            Case 5
                imgMain.subNo = SUBNO_ORIGINAL_MODELPAGENO5
        End Select

        imgMain.Refresh()

    End Sub

    Private Sub btnLL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnLL.Click
        ' Setting Value raises ValueChanged, which already repaints when the value actually
        ' changes; the extra Refresh also repaints when it does not.
        numPageNo.Value = numPageNo.MinValue
        imgMain.Refresh()
    End Sub

    Private Sub btnL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnL.Click
        ' Relies on btnL being disabled at MinValue, so Value never drops below the minimum.
        numPageNo.Value = numPageNo.Value - 1
        imgMain.Refresh()
    End Sub

    Private Sub btnR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnR.Click
        ' Relies on btnR being disabled at MaxValue, so Value never goes past the maximum.
        numPageNo.Value = numPageNo.Value + 1
        imgMain.Refresh()
    End Sub

    Private Sub btnRR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnRR.Click
        numPageNo.Value = numPageNo.MaxValue
        imgMain.Refresh()
    End Sub
#End Region
    '---< 各種辞書参照表示 >---
    Private Sub chkDispDictRef_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkDispDictRef.CheckStateChanged
        ' When checked, shows the model image for the current page and enables paging, using the
        ' same page mapping as numPageNo_ValueChanged. When unchecked, switches to a fixed sub
        ' number and disables the page controls.
        If chkDispDictRef.Checked Then
            Select Case numPageNo.Value
                Case 1
                    imgMain.subNo = SUBNO_ORIGINAL_MODELPAGENO1
                Case 2
                    imgMain.subNo = SUBNO_ORIGINAL_MODELPAGENO2
                Case 3
                    imgMain.subNo = SUBNO_ORIGINAL_MODELPAGENO3
                Case 4
                    imgMain.subNo = SUBNO_ORIGINAL_MODELPAGENO4
                Case 5
                    imgMain.subNo = SUBNO_ORIGINAL_MODELPAGENO5
            End Select
            grpPage.Enabled = True

        Else

            imgMain.subNo = 13072
            grpPage.Enabled = False
        End If

    End Sub
#Region "【辞書登録】"
    '---< 辞書登録ボタン押し下げ >---
    Private Sub btnMeasDicRegist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnMeasDicRegist.Click

        Dim div As Integer
        div = UnitDataN("measureDict")


        ' Enters registration mode. Enabling btnRegister also lets imgMain_MouseUp open the code
        ' menu; the two messages are swapped and the image switches to a fixed sub number.
        btnRegister.Enabled = True
        lblMessage.Visible = False
        lblMessage2.Visible = True
        imgMain.subNo = 14096

    End Sub

    '---< 登録ボタン >---
    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnRegister.Click

        ' A value of -1 is reported as an error; any other value is shown as the registered count.
        Dim registerCount As Integer = UnitDataN("register")


        If registerCount = -1 Then
            MessageDialog.Show(GetText("errRegister"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
        Else
            MessageDialog.Show(GetText("registerCount") + " " + registerCount.ToString, GetText("btnRegister"), MessageBoxButtons.OK)
        End If
        ' Leaves registration mode by reversing btnMeasDicRegist_Click and returning the image to
        ' SUBNO_COMMON, which also stops the click menu.
        btnRegister.Enabled = False
        lblMessage.Visible = True
        lblMessage2.Visible = False

        imgMain.subNo = SUBNO_COMMON
    End Sub

    '---< メニュー表示 >---

    Private Sub imgMain_MouseUp _
            (ByVal sender As System.Object _
            , ByVal e As System.Windows.Forms.MouseEventArgs) _
            Handles imgMain.MouseUp

        ' Acts only on tab 4 while registration mode is on.
        If Me.tcNormal.SelectedIndex = 4 _
            And btnRegister.Enabled = True Then

            Dim dx As Double
            Dim dy As Double

            ' Converts the click to image coordinates by subtracting the origin and dividing by
            ' the magnification. For example, a click at (250,130) with origin (50,30) and
            ' magnification 2 gives (100,50).
            dx = (e.X - imgMain.origin.X) / imgMain.GetMagnification
            dy = (e.Y - imgMain.origin.Y) / imgMain.GetMagnification


            UnitDataN("checkPositionX") = dx
            UnitDataN("checkPositionY") = dy

            Dim dp As Integer
            dp = UnitDataN("checkPosition")

            ' The position is stored before this check, but no menu is shown unless checkPosition
            ' reads 0.
            If dp <> 0 Then Exit Sub


            Dim code As Integer
            Dim flag As Integer
            flag = UnitDataN("registerFlag")
            code = UnitDataN("registerCode")
            ' The code range check keeps code within the indices used by menuIndexList and the
            ' code submenu.
            If code >= 0 _
                And code <= COUNT_SYM_END Then

                ' Clears the checks in the first two submenus, then marks the stored flag and
                ' code, so the menu shows the current choice at the click point.
                For i As Integer = 0 To 1
                    If menuIndex.MenuItems(i).MenuItems.Count > 0 Then
                        For j As Integer = 0 To menuIndex.MenuItems(i).MenuItems.Count - 1
                            menuIndex.MenuItems(i).MenuItems(j).Checked = False
                        Next
                    End If
                Next
                menuIndex.MenuItems(0).MenuItems(flag).Checked = True
                menuIndex.MenuItems(1).MenuItems(code).Checked = True

                menuIndex.Show(imgMain, New Point(e.X, e.Y))

                imgMain.Refresh()
            End If
        End If
    End Sub

    '---< 不登録 >---
    Private Sub MenuItemDoNotRegister_Click _
        (ByVal sender As System.Object _
        , ByVal e As System.EventArgs) _
        Handles MenuItemDoNotRegister.Click

        ' The register flag read by imgMain_MouseUp is 0 for "do not register" and 1 for
        ' "register".
        UnitDataN("registerFlag") = 0
        imgMain.Refresh()
    End Sub
    '---< 登録 >---
    Private Sub MenuItemDoRegister_Click _
        (ByVal sender As System.Object _
        , ByVal e As System.EventArgs) _
        Handles MenuItemDoRegister.Click

        UnitDataN("registerFlag") = 1
        imgMain.Refresh()
    End Sub

    '---< Code設定 >---
    Private Sub MenuItemCode_Click _
        (ByVal sender As System.Object _
        , ByVal e As System.EventArgs) _
        Handles MenuItemCodeA.Click _
        , MenuItemCodeB.Click _
        , MenuItemCodeC.Click _
        , MenuItemCodeD.Click _
        , MenuItemCodeE.Click _
        , MenuItemCodeF.Click _
        , MenuItemCodeG.Click _
        , MenuItemCodeH.Click _
        , MenuItemCodeI.Click _
        , MenuItemCodeJ.Click _
        , MenuItemCodeK.Click _
        , MenuItemCodeL.Click _
        , MenuItemCodeM.Click _
        , MenuItemCodeN.Click _
        , MenuItemCodeO.Click _
        , MenuItemCodeP.Click _
        , MenuItemCodeQ.Click _
        , MenuItemCodeR.Click _
        , MenuItemCodeS.Click _
        , MenuItemCodeT.Click _
        , MenuItemCodeU.Click _
        , MenuItemCodeV.Click _
        , MenuItemCodeW.Click _
        , MenuItemCodeX.Click _
        , MenuItemCodeY.Click _
        , MenuItemCodeZ.Click _
        , MenuItemCodePL.Click _
        , MenuItemCodeSlash.Click _
        , MenuItemCodeColon.Click _
        , MenuItemCodeLb.Click _
        , MenuItemCodeRb.Click _
        , MenuItemCode0.Click _
        , MenuItemCode1.Click _
        , MenuItemCode2.Click _
        , MenuItemCode3.Click _
        , MenuItemCode4.Click _
        , MenuItemCode5.Click _
        , MenuItemCode6.Click _
        , MenuItemCode7.Click _
        , MenuItemCode8.Click _
        , MenuItemCode9.Click
        ' The code is the sender's position in menuIndexList, not its place in the Handles list. A
        ' sender not found in the list leaves registerCode unchanged.
        For i As Integer = 0 To COUNT_SYM_END
            If sender.Equals(menuIndexList(i)) Then
                UnitDataN("registerCode") = i
                Exit For
            End If
        Next

        imgMain.Refresh()
    End Sub

#End Region
#Region "【日付検証】"
    '---< 行No選択ラジオボタン >---
    Private Sub rdoLineNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles rdoLineNo0.CheckedChanged, rdoLineNo1.CheckedChanged, rdoLineNo2.CheckedChanged, rdoLineNo3.CheckedChanged

        ' The cast assumes that only RadioButtonEx controls raise this handler. Only the newly
        ' checked button stores operateLineNo and reloads the fields.
        Dim rdo As RadioButtonEx = CType(sender, RadioButtonEx)

        If rdo.Checked Then
            UnitDataN("operateLineNo") = rdo.Value
            UpdateDateVerifiSetting()

        End If

        ' Runs for both checked and unchecked events and appends the sender's Value to each key;
        ' for example Value 2 gives "termYear2" and "zeroSuppress2". Radio buttons in the same
        ' group share one key.
        vsTermYear.DataIdent = "termYear" + rdo.Value.ToString
        vsTermMonth.DataIdent = "termMonth" + rdo.Value.ToString
        vsTermDay.DataIdent = "termDay" + rdo.Value.ToString
        rbZero0.DataIdent = "zeroSuppress" + rdo.Value.ToString
        rbZero1.DataIdent = "zeroSuppress" + rdo.Value.ToString
        rbOrder0.DataIdent = "orderMonthDay" + rdo.Value.ToString
        rbOrder1.DataIdent = "orderMonthDay" + rdo.Value.ToString
        rbAdjust0.DataIdent = "adjustMonthEnd" + rdo.Value.ToString
        rbAdjust1.DataIdent = "adjustMonthEnd" + rdo.Value.ToString
        rbAdjust2.DataIdent = "adjustMonthEnd" + rdo.Value.ToString
        vsFirstYearJpnEra.DataIdent = "FirstYearJpnEra" + rdo.Value.ToString
    End Sub
    '---< 項目設定・更新 >---
    Private Sub UpdateDateVerifiSetting()
        ' Reads the keys without a suffix. In each group, the radio button whose number equals the
        ' stored value is checked; for example adjustMonthEnd 2 checks rbAdjust2, and a value
        ' outside a group's range leaves that group with nothing checked.
        vsTermYear.Value = UnitDataN("termYear")
        vsTermMonth.Value = UnitDataN("termMonth")
        vsTermDay.Value = UnitDataN("termDay")
        rbZero0.Checked = CInt(UnitDataN("zeroSuppress")) = 0
        rbZero1.Checked = CInt(UnitDataN("zeroSuppress")) = 1
        rbOrder0.Checked = CInt(UnitDataN("orderMonthDay")) = 0
        rbOrder1.Checked = CInt(UnitDataN("orderMonthDay")) = 1
        rbAdjust0.Checked = CInt(UnitDataN("adjustMonthEnd")) = 0
        rbAdjust1.Checked = CInt(UnitDataN("adjustMonthEnd")) = 1
        rbAdjust2.Checked = CInt(UnitDataN("adjustMonthEnd")) = 2
        vsFirstYearJpnEra.Value = UnitDataN("firstYearJpnEra")
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnUpdate.Click
        Dim idx As Double = UnitDataN("dateUpdate")

    End Sub
#End Region
End Class
