' Builds and refreshes the settings screen of a character-reading tool, a partial piece of
' NormalForm layered on ProcItemForm. InitControl labels every control through GetText, ties the
' per-character check boxes and menu items into index-aligned arrays and fills one list row per
' character. UpdateTargetData is the refresh entry point: it rebuilds the scene and unit lists and
' then calls the other Update routines in a fixed order. UpdateUIParams copies UnitDataN and
' UnitDataS values into the measurement controls while their links to imgMain are cut. The
' remaining handlers switch panels, revert figure edits, run teaching and redraw imgMain.
Imports FZ_CustomControl
Imports ProcItemForm

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    ' コントロールの初期化
    Private Sub InitControl()
        ' Each caption comes from GetText by key, so changing the displayed wording only needs a
        ' new text entry, not a code change here; keys are reused where labels match, for example
        ' "string1" through "string4" on three groups.
        tabMenu0.Text = GetText("tabMenuArea")
        tabMenu1.Text = GetText("TabPagePara")
        tabMenu2.Text = GetText("TabPageJudge")
        tabMenu3.Text = GetText("DicSetting")
        tabMenu4.Text = GetText("DicRegist")
        tabMenu5.Text = GetText("tabDate")
        tabMenu6.Text = GetText("tabString")
        tabMenu7.Text = GetText("TabPageOutput")
        btnOK.Text = GetText("OK")
        btnCancel.Text = GetText("CANCEL")

        '計測パラメータページ
        grpMeasParameter.TitleText = GetText("grpMeasureParamSettig")
        lblCharacterColor.Text = GetText("characterColor")
        rdoBlack.Text = GetText("characterColor0")
        rdoWhite.Text = GetText("characterColor1")

        lblReadMode.Text = GetText("readMode")
        rdoNormal.Text = GetText("readmodeStandard")
        rdoHighSpeed.Text = GetText("readmodeFast")
        chkDeleteFrame.Text = GetText("deleteFrame")
        chkItaricRobust.Text = GetText("italicRobust")
        chkRotationRobust.Text = GetText("rotationRobust")

        lblHyphen.Text = GetText("hyphenThreshold")

        btnTeach.Text = GetText("btnTeach")

        btnDetailSetParams.Text = GetText("btnDetaiSetting")

        '計測パラメータ詳細設定ページ
        grpDetailParameter.TitleText = GetText("detailPara")
        lblFontType.Text = GetText("fontNo")
        rdoFontNormal.Text = GetText("fontNo0")
        rdoFontDot.Text = GetText("fontNo1")

        sldTreshold.Title = GetText("threshold")
        sldDotPitchX.Title = GetText("dotPitchX")
        sldDotPitchY.Title = GetText("dotPitchY")

        chkMaxWidthSet.Text = GetText("maxWidthSettingManual")
        lblMaxWidth.Text = GetText("maxWidth")
        lblMaxHeight.Text = GetText("maxHeight")
        lblMinHeight.Text = GetText("minHeight")
        lblLongCharaThreshold.Text = GetText("longCharaThreshold")

        btnDetailParamsBack.Text = GetText("ReturnSetting")

        grpFormat.TitleText = GetText("stringFormat")
        lblFormat0.Text = GetText("string1")
        lblFormat1.Text = GetText("string2")
        lblFormat2.Text = GetText("string3")
        lblFormat3.Text = GetText("string4")

        '表示設定
        grpOption.TitleText = GetText("dispsetting")
        chkDispBinImage.Text = GetText("imageDisplay")
        lblMeassurement1.Text = GetText("MeasureMsg")

        '判定パラメータページ
        grpJudgeSetting.TitleText = GetText("JudgePara")

        grpCheckMode.TitleText = GetText("InspectPara")
        lblCheckMode.Text = GetText("InspectMode")
        rdoStringOnly.Text = GetText("InspectMode0")
        rdoStringAndCount.Text = GetText("InspectMode1")
        rdoCompare.Text = GetText("InspectMode2")

        chkRespectiveSetting.Text = GetText("IndividualSimSetting")
        btnDetailSetJudge.Text = GetText("btnDetaiSetting")
        lblScore.Text = GetText("Similarity")
        lblDiff.Text = GetText("Stability")
        grpCharaCount.TitleText = GetText("StringLength")
        lblCharaCount0.Text = GetText("string1")
        lblCharaCount1.Text = GetText("string2")
        lblCharaCount2.Text = GetText("string3")
        lblCharaCount3.Text = GetText("string4")

        grpCompare.TitleText = GetText("compareString")
        lblCompare0.Text = GetText("string1")
        lblCompare1.Text = GetText("string2")
        lblCompare2.Text = GetText("string3")
        lblCompare3.Text = GetText("string4")

        'パラメータ詳細設定ページ
        grpRespectiveSetting.TitleText = GetText("IndividualJudgeCond")

        chkAllSet.Text = GetText("SettingAll")
        listParam.Columns(0).Text = GetText("ColumnCharacter")
        listParam.Columns(1).Text = GetText("ColumnSimilarity")
        listParam.Columns(2).Text = GetText("ColumnStability")
        lblCharacter.Text = GetText("Character")
        lblRespectiveScore.Text = GetText("lowerSim")
        lblRespectiveDiff.Text = GetText("lowerStability")
        btnDetailJudgeBack.Text = GetText("ReturnSetting")

        btnMeasJudge.Text = GetText("Measure")
        lblMeassurement2.Text = GetText("MeasureMsg")

        lblVerifyFormatMode.Text = GetText("lblVerifyFormatMode")

        '辞書設定ページ
        btnMeasDicSet.Text = GetText("Measure")
        grpDicSetting.TitleText = GetText("DicSetting")
        lblScene.Text = GetText("Scene")
        lblDicUnit.Text = GetText("DicUnit")
        btnAllNumON.Text = GetText("NumON")
        btnAllNumOFF.Text = GetText("NumOFF")
        btnAllAlpON.Text = GetText("LetterON")
        btnAllAlpOFF.Text = GetText("LetterOFF")
        btnAllSymON.Text = GetText("symbolON")
        btnAllSymOFF.Text = GetText("symbolOFF")

        '辞書登録ページ
        grpDicRegist.TitleText = GetText("DicRegist")
        btnMeasDicRegist.Text = GetText("btnMeasure")
        btnRegister.Text = GetText("btnRegister")
        lblMessage.Text = GetText("lblMessage")
        lblMessage2.Text = GetText("lblMessage2")

        grpOverallJudge.TitleText = GetText("OverAllJudge")
        rdoDo.Text = GetText("Do")
        rdoUndo.Text = GetText("DoNot")

        grpOutputChar.TitleText = GetText("OutputString")
        chkOutputFlag.Text = GetText("OutputString")
        lblOutputDevice.Text = GetText("OutputDevice")
        rdoRS232C.Text = GetText("DEV_SERI")
        rdoEthernet.Text = GetText("DEV_LAN")

        '辞書登録用メニュー
        MenuItemRegister.Text = GetText("menuItemRegister")
        MenuItemDoNotRegister.Text = GetText("menuItemDoNotRegister")
        MenuItemDoRegister.Text = GetText("menuItemDoRegister")
        MenuItemCode.Text = GetText("menuItemCode")

        '比較設定
        grpCompareSetting.TitleText = GetText("CompareSetting")

        grpPathSetting.TitleText = GetText("PathSetting")
        rdoStringSet.Text = GetText("StringSet")
        rdoUnitSet.Text = GetText("UnitSet")
        lblUnit.Text = GetText("Unit")
        ' DropDownList lets the user pick only listed entries, so the unit combo can never hold
        ' typed text that matches no unit.
        cmbUnitSet.DropDownStyle = ComboBoxStyle.DropDownList
        chkCompare1.Text = GetText("CompareDomain1")
        chkCompare2.Text = GetText("CompareDomain2")
        chkCompare3.Text = GetText("CompareDomain3")
        chkCompare4.Text = GetText("CompareDomain4")
        lblCompared1.Text = GetText("CompareText")
        lblCompared2.Text = GetText("CompareText")
        lblCompared3.Text = GetText("CompareText")
        lblCompared4.Text = GetText("CompareText")

        '辞書数分チェックボックス取得
        chkEnableDBList(0) = chkEnableDB0
        chkEnableDBList(1) = chkEnableDB1
        chkEnableDBList(2) = chkEnableDB2
        chkEnableDBList(3) = chkEnableDB3
        chkEnableDBList(4) = chkEnableDB4
        chkEnableDBList(5) = chkEnableDB5
        chkEnableDBList(6) = chkEnableDB6
        chkEnableDBList(7) = chkEnableDB7
        chkEnableDBList(8) = chkEnableDB8
        chkEnableDBList(9) = chkEnableDB9
        chkEnableDBList(COUNT_ALP) = chkEnableDB10
        chkEnableDBList(11) = chkEnableDB11
        chkEnableDBList(12) = chkEnableDB12
        chkEnableDBList(13) = chkEnableDB13
        chkEnableDBList(14) = chkEnableDB14
        chkEnableDBList(15) = chkEnableDB15
        chkEnableDBList(16) = chkEnableDB16
        chkEnableDBList(17) = chkEnableDB17
        chkEnableDBList(18) = chkEnableDB18
        chkEnableDBList(19) = chkEnableDB19
        chkEnableDBList(20) = chkEnableDB20
        chkEnableDBList(21) = chkEnableDB21
        chkEnableDBList(22) = chkEnableDB22
        chkEnableDBList(23) = chkEnableDB23
        chkEnableDBList(24) = chkEnableDB24
        chkEnableDBList(25) = chkEnableDB25
        chkEnableDBList(26) = chkEnableDB26
        chkEnableDBList(27) = chkEnableDB27
        chkEnableDBList(28) = chkEnableDB28
        chkEnableDBList(29) = chkEnableDB29
        chkEnableDBList(30) = chkEnableDB30
        chkEnableDBList(31) = chkEnableDB31
        chkEnableDBList(32) = chkEnableDB32
        chkEnableDBList(33) = chkEnableDB33
        chkEnableDBList(34) = chkEnableDB34
        chkEnableDBList(COUNT_ALP_END) = chkEnableDB35
        chkEnableDBList(COUNT_SYM) = chkEnableDB36
        chkEnableDBList(37) = chkEnableDB37
        chkEnableDBList(38) = chkEnableDB38
        chkEnableDBList(39) = chkEnableDB39
        chkEnableDBList(COUNT_SYM_END) = chkEnableDB40

        '辞書数分のメニューアイテムを取得
        menuIndexList(0) = MenuItemCode0
        menuIndexList(1) = MenuItemCode1
        menuIndexList(2) = MenuItemCode2
        menuIndexList(3) = MenuItemCode3
        menuIndexList(4) = MenuItemCode4
        menuIndexList(5) = MenuItemCode5
        menuIndexList(6) = MenuItemCode6
        menuIndexList(7) = MenuItemCode7
        menuIndexList(8) = MenuItemCode8
        menuIndexList(9) = MenuItemCode9
        menuIndexList(COUNT_ALP) = MenuItemCodeA
        menuIndexList(11) = MenuItemCodeB
        menuIndexList(12) = MenuItemCodeC
        menuIndexList(13) = MenuItemCodeD
        menuIndexList(14) = MenuItemCodeE
        menuIndexList(15) = MenuItemCodeF
        menuIndexList(16) = MenuItemCodeG
        menuIndexList(17) = MenuItemCodeH
        menuIndexList(18) = MenuItemCodeI
        menuIndexList(19) = MenuItemCodeJ
        menuIndexList(20) = MenuItemCodeK
        menuIndexList(21) = MenuItemCodeL
        menuIndexList(22) = MenuItemCodeM
        menuIndexList(23) = MenuItemCodeN
        menuIndexList(24) = MenuItemCodeO
        menuIndexList(25) = MenuItemCodeP
        menuIndexList(26) = MenuItemCodeQ
        menuIndexList(27) = MenuItemCodeR
        menuIndexList(28) = MenuItemCodeS
        menuIndexList(29) = MenuItemCodeT
        menuIndexList(30) = MenuItemCodeU
        menuIndexList(31) = MenuItemCodeV
        menuIndexList(32) = MenuItemCodeW
        menuIndexList(33) = MenuItemCodeX
        menuIndexList(34) = MenuItemCodeY
        menuIndexList(COUNT_ALP_END) = MenuItemCodeZ
        menuIndexList(COUNT_SYM) = MenuItemCodeSlash
        menuIndexList(37) = MenuItemCodeColon
        menuIndexList(38) = MenuItemCodeLb
        menuIndexList(39) = MenuItemCodeRb
        menuIndexList(COUNT_SYM_END) = MenuItemCodePL

        cmbDicScene.DropDownStyle = ComboBoxStyle.DropDownList
        cmbDicUnitNo.DropDownStyle = ComboBoxStyle.DropDownList
        ' SetControls runs only after both arrays are filled and the combo styles are set, so it
        ' can rely on them.
        SetControls()

        txtCompareString0.BackColor = Color.White
        txtCompareString1.BackColor = Color.White
        txtCompareString2.BackColor = Color.White
        txtCompareString3.BackColor = Color.White

        Dim itm As ListViewItem
        listParam.Items.Clear()
        Dim n As Integer
        ' One row per slot from 0 to COUNT_SYM_END, each titled with the matching character of
        ' CHARACTERLIST; CHARACTERLIST must be longer than COUNT_SYM_END or Substring throws. The
        ' two empty sub-items fill the Similarity and Stability columns named earlier, to be
        ' filled in later.
        For n = 0 To COUNT_SYM_END
            itm = New ListViewItem(CHARACTERLIST.Substring(n, 1))
            itm.SubItems.Add("")
            itm.SubItems.Add("")
            listParam.Items.Add(itm)
        Next n

    End Sub

    ''' <summary>
    ''' _updateFlag stays 1 for the whole refresh and drops back to 0 at the end, so other code in
    ''' the class can tell a programmatic update from a user edit. While activateFlag is 0 the
    ''' refresh block is skipped; it is set to 1 afterwards, so each later call runs it.
    ''' </summary>
    Public Overrides Function UpdateTargetData() As Integer

        _updateFlag = 1
        If activateFlag <> 0 Then

            ' The scene list is rebuilt first; the unit list then loads the units of the scene
            ' stored under "dicScene".
            UpdateSceneList(cmbDicScene)

            UpdateUnitList(CInt(UnitDataN("dicScene")), cmbDicUnitNo)
            UpdateUnitList2(cmbUnitSet)

            ' Selection is set only after the lists are refilled, because picking an index in a
            ' list that is still empty or stale would select the wrong unit.
            SetUnitIndex(cmbDicUnitNo)
            SetUnitIndex2(cmbUnitSet)

            ' After the lists come the dependent refreshes: character rows, max-width enable,
            ' judge mode, per-character settings, output, date checks, dictionary codes, and
            ' lastly the measured values.
            RefreshListParam()
            ' 最大幅設定
            UpdateMaxWidthSet()
            '判定設定
            UpdateCheckMode()
            UpdateRespectiveSetting()
            '出力設定
            UpdateOutputFlag()
            '日付検証
            UpdateDateVerifiSetting()
            '辞書登録
            CodeRefresh()
            UpdateMeasureData()
        End If
        activateFlag = 1

        _updateFlag = 0
    End Function

    '--------------------------------------------------------------------------------
    '   機能：ＵＩコントロールの値を更新する
    '   備考：
    '--------------------------------------------------------------------------------
    Private Sub UpdateUIParams()
        '更新からイベントが発生するのを抑制
        rdoBlack.RefreshWindow = Nothing
        rdoWhite.RefreshWindow = Nothing
        rdoNormal.RefreshWindow = Nothing
        rdoHighSpeed.RefreshWindow = Nothing
        chkDeleteFrame.RefreshWindow = Nothing
        chkRotationRobust.RefreshWindow = Nothing
        chkItaricRobust.RefreshWindow = Nothing
        limHyphen.RefreshWindow = Nothing
        rdoFontNormal.RefreshWindow = Nothing
        rdoFontDot.RefreshWindow = Nothing
        sldTreshold.RefreshWindow = Nothing
        sldDotPitchX.RefreshWindow = Nothing
        sldDotPitchY.RefreshWindow = Nothing

        chkMaxWidthSet.RefreshWindow = Nothing
        valMaxWidth.RefreshWindow = Nothing
        valMaxHeight.RefreshWindow = Nothing
        valMinHeight.RefreshWindow = Nothing
        valLongCharaThreshold.RefreshWindow = Nothing
        skbFormat0.RefreshWindow = Nothing
        skbFormat1.RefreshWindow = Nothing
        skbFormat2.RefreshWindow = Nothing
        skbFormat3.RefreshWindow = Nothing

        ' These controls are switched to SCENE_DATA only while the stored values are being loaded
        ' and go back to UNIT_DATA once loading ends; the two lists of names must stay in step.
        rdoFontNormal.DataType = DATATYPE.SCENE_DATA
        rdoFontDot.DataType = DATATYPE.SCENE_DATA
        sldTreshold.DataType = DATATYPE.SCENE_DATA
        sldDotPitchX.DataType = DATATYPE.SCENE_DATA
        sldDotPitchY.DataType = DATATYPE.SCENE_DATA

        chkMaxWidthSet.DataType = DATATYPE.SCENE_DATA
        valMaxWidth.DataType = DATATYPE.SCENE_DATA
        valMaxHeight.DataType = DATATYPE.SCENE_DATA
        valMinHeight.DataType = DATATYPE.SCENE_DATA
        valLongCharaThreshold.DataType = DATATYPE.SCENE_DATA
        limHyphen.DataType = DATATYPE.SCENE_DATA

        '更新からイベントが発生するのを抑制
        skbFormat0.StopChangeEvent = True
        skbFormat1.StopChangeEvent = True
        skbFormat2.StopChangeEvent = True
        skbFormat3.StopChangeEvent = True

        '文字色
        rdoBlack.Checked = (CInt(UnitDataN("characterColor")) = 0)
        rdoWhite.Checked = (CInt(UnitDataN("characterColor")) = 1)
        rdoNormal.Checked = (CInt(UnitDataN("readMode")) = 0)
        rdoHighSpeed.Checked = (CInt(UnitDataN("readMode")) = 1)
        '枠削除
        chkDeleteFrame.Checked = (CInt(UnitDataN("deleteFrame")) = 1)
        '回転補正
        chkRotationRobust.Checked = (CInt(UnitDataN("rotationRobust")) = 1)
        'イタリック補正
        chkItaricRobust.Checked = (CInt(UnitDataN("italicRobust")) = 1)

        '太い「‐」閾値
        limHyphen.LowValue = UnitDataN("hyphenLowThreshold")
        limHyphen.UppValue = UnitDataN("hyphenHighThreshold")

        'フォントタイプ
        rdoFontNormal.Checked = (CInt(UnitDataN("fontNo")) = 0)
        rdoFontDot.Checked = (CInt(UnitDataN("fontNo")) = 1)

        '閾値
        sldTreshold.Measurement = UnitDataN("threshold")
        'ドットピッチ幅
        sldDotPitchX.Measurement = UnitDataN("dotPitchX")
        'ドットピッチ高さ
        sldDotPitchY.Measurement = UnitDataN("dotPitchY")

        '最大幅設定(手動)
        chkMaxWidthSet.Checked = (CInt(UnitDataN("maxWidthSettingManual")) = 1)
        '最大幅
        valMaxWidth.Value = UnitDataN("maxWidth")
        '最大高さ
        valMaxHeight.Value = UnitDataN("maxHeight")
        '最小高さ
        valMinHeight.Value = UnitDataN("minHeight")
        '長文字幅閾値
        valLongCharaThreshold.Value = UnitDataN("longCharaThreshold")

        '検証文字列 0 - 3
        skbFormat0.TextString = UnitDataS("formatString0")
        skbFormat1.TextString = UnitDataS("formatString1")
        skbFormat2.TextString = UnitDataS("formatString2")
        skbFormat3.TextString = UnitDataS("formatString3")

        ' Back to UNIT_DATA only after every value is written, so the loads above all happen in
        ' SCENE_DATA mode.
        rdoFontNormal.DataType = DATATYPE.UNIT_DATA
        rdoFontDot.DataType = DATATYPE.UNIT_DATA
        sldTreshold.DataType = DATATYPE.UNIT_DATA
        sldDotPitchX.DataType = DATATYPE.UNIT_DATA
        sldDotPitchY.DataType = DATATYPE.UNIT_DATA

        chkMaxWidthSet.DataType = DATATYPE.UNIT_DATA
        valMaxWidth.DataType = DATATYPE.UNIT_DATA
        valMaxHeight.DataType = DATATYPE.UNIT_DATA
        valMinHeight.DataType = DATATYPE.UNIT_DATA
        valLongCharaThreshold.DataType = DATATYPE.UNIT_DATA
        limHyphen.DataType = DATATYPE.UNIT_DATA

        ' Change events come back on only after all four format strings are set, so loading them
        ' fires no change handling.
        skbFormat0.StopChangeEvent = False
        skbFormat1.StopChangeEvent = False
        skbFormat2.StopChangeEvent = False
        skbFormat3.StopChangeEvent = False


        ' Links to imgMain are restored last, each control getting the same window it lost at the
        ' start; a control left out here would stop redrawing the image.
        rdoBlack.RefreshWindow = imgMain
        rdoWhite.RefreshWindow = imgMain
        rdoNormal.RefreshWindow = imgMain
        rdoHighSpeed.RefreshWindow = imgMain
        chkDeleteFrame.RefreshWindow = imgMain
        chkRotationRobust.RefreshWindow = imgMain
        chkItaricRobust.RefreshWindow = imgMain
        limHyphen.RefreshWindow = imgMain
        rdoFontNormal.RefreshWindow = imgMain
        rdoFontDot.RefreshWindow = imgMain
        sldTreshold.RefreshWindow = imgMain
        sldDotPitchX.RefreshWindow = imgMain
        sldDotPitchY.RefreshWindow = imgMain

        chkMaxWidthSet.RefreshWindow = imgMain
        valMaxWidth.RefreshWindow = imgMain
        valMaxHeight.RefreshWindow = imgMain
        valMinHeight.RefreshWindow = imgMain
        valLongCharaThreshold.RefreshWindow = imgMain
        skbFormat0.RefreshWindow = imgMain
        skbFormat1.RefreshWindow = imgMain
        skbFormat2.RefreshWindow = imgMain
        skbFormat3.RefreshWindow = imgMain
    End Sub

    ''' <summary>
    ''' Any edit to the figure is compared with the figure stored for the unit and, if different,
    ''' rolled back, so the user cannot change it from this screen.
    ''' </summary>
    Private Sub figMain_FigureChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles figMain.FigureChanged
        Dim i As Integer
        Dim newFigure(0) As Integer
        figMain.GetFigureData(newFigure)

        Dim cdt(0) As Integer, fig As Integer
        GetUnitFigure(0, fig, cdt)

        Dim isSameFigure As Boolean = True
        ' And 65535 keeps the low 16 bits of the first word of each array; if they differ the
        ' figures count as different without further checks.
        Dim figNum1 As Integer = newFigure(0) And 65535
        Dim figNum2 As Integer = cdt(0) And 65535
        ' 座標の数が異なっていたら違う座標
        If figNum1 = figNum2 Then
            ' With equal low bits the loop compares Ceiling(n / 4) words; for low bits of 10 that
            ' is Ceiling(2.5) = 3, so elements 0 to 2 are compared and the first mismatch stops
            ' the loop.
            For i = 0 To CInt(Math.Ceiling(figNum2 / 4)) - 1
                If newFigure(i) <> cdt(i) Then
                    isSameFigure = False
                    Exit For
                End If
            Next
        Else
            isSameFigure = False
        End If

        If Not isSameFigure Then
            ' The kind is restored before the data, so SetFigureData applies the stored
            ' coordinates to the stored figure kind.
            figMain.FigureKind = fig
            figMain.SetFigureData(cdt)
            MessageDialog.Show(GetText("Message"), GetText("MsgboxTitle"), _
                    MessageBoxButtons.OK)
        End If


    End Sub

    Private Sub btnTeach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTeach.Click
        ' The teaching dialog is opened modally with this form as its argument; only an OK result
        ' marks the unit as taught by setting "teaching" to 1.
        Dim teachForm As New TeachForm(Me)
        If (teachForm.ShowDialog() = DialogResult.OK) Then
            UnitDataN("teaching") = 1
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        teachForm.Dispose()

        ' The controls are reloaded whatever the dialog result was, then the image is redrawn with
        ' the reloaded settings.
        UpdateUIParams()

        imgMain.Refresh()
    End Sub

    Private Sub chkDispBinImage_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDispBinImage.CheckStateChanged
        ' 二値化画像の表示
        If chkDispBinImage.Checked Then
            imgMain.subNo = 11824
        Else
            imgMain.subNo = 11568
        End If
    End Sub

    Private Sub chkMaxWidthSet_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMaxWidthSet.CheckStateChanged
        UpdateMaxWidthSet()
    End Sub

    Private Sub UpdateMaxWidthSet()
        ' The enable state follows the stored "maxWidthSettingManual" value, not the check box
        ' itself: zero disables the width field and any other value enables it.
        If UnitDataN("maxWidthSettingManual") = 0.0 Then
            valMaxWidth.Enabled = False
        Else
            valMaxWidth.Enabled = True
        End If
    End Sub

    Private Sub btnDetailSetParams_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDetailSetParams.Click
        ' The detail panel is placed exactly over the measurement-parameter panel and shown on top
        ' of it; the Back button only hides it again, so the panel underneath keeps its state.
        grpDetailParameter.Location = grpMeasParameter.Location
        grpDetailParameter.Visible = True
    End Sub

    Private Sub btnDetailParamsBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDetailParamsBack.Click
        grpDetailParameter.Visible = False
    End Sub

    ''' <summary>
    ''' The four character counts are always shown; the target strings are shown only in check mode
    ''' 2, going to the lblCompare labels when "checkSet" is 0 and to the lbl0Val to lbl3Val labels
    ''' when it is 1, and any other "checkSet" value leaves both sets of labels as they were.
    ''' </summary>
    Private Sub UpdateMeasureData()
        lblCharaCount0Val.Text = UnitDataN("characterNum0").ToString()
        lblCharaCount1Val.Text = UnitDataN("characterNum1").ToString()
        lblCharaCount2Val.Text = UnitDataN("characterNum2").ToString()
        lblCharaCount3Val.Text = UnitDataN("characterNum3").ToString()

        Dim updateLoc As Integer
        If (UnitDataN("checkMode") = 2) Then
            If (UnitDataN("checkSet") = 0) Then
                lblCompare0Val.Text = UnitDataS("targetString0")
                lblCompare1Val.Text = UnitDataS("targetString1")
                lblCompare2Val.Text = UnitDataS("targetString2")
                lblCompare3Val.Text = UnitDataS("targetString3")
            ElseIf (UnitDataN("checkSet") = 1) Then
                updateLoc = CInt(UnitDataN("updateDivString"))
                lbl0Val.Text = UnitDataS("targetString0")
                lbl1Val.Text = UnitDataS("targetString1")
                lbl2Val.Text = UnitDataS("targetString2")
                lbl3Val.Text = UnitDataS("targetString3")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Reads the "measure" entry, then refreshes the count and compare labels and redraws imgMain,
    ''' so the screen shows the unit data as it now stands.
    ''' </summary>
    Private Sub btnMeasJudge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeasJudge.Click
        Dim measureId As Integer
        '   機能：計測を行なう
        measureId = CInt(UnitDataN("measure"))

        '取得した値を更新
        UpdateMeasureData()

        imgMain.Refresh()
    End Sub
End Class
