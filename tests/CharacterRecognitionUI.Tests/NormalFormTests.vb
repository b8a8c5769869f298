Imports CharacterRecognition_UI
Imports FZ_CustomControl

''' <summary>NormalForm's jobs that rest on the bound controls: tabs, measurement, judgement, compare, dictionary, output and refresh, and the binding rules.</summary>
Public Class NormalFormTests
    ''' <summary>
    ''' The image window's subNo that the tests expect on tab 4 when registration is not armed, and
    ''' on tab 7.
    ''' </summary>
    Private Const SUBNO_COMMON As Integer = 10000

    ''' <summary>Clicks row n of a list view, as a person does: the list takes the focus and the row is focused and selected.</summary>
    Private Shared Sub ChooseRow(list As ListView, n As Integer)
        ' Taking the focus first and clearing the selection leaves row n as the only selected and
        ' focused item, as a click on it would. DoEvents then runs the messages that the focus and
        ' selection changes queue, before the test reads the value controls bound to the row.
        list.Focus()
        list.SelectedItems.Clear()
        list.Items(n).Focused = True
        list.Items(n).Selected = True
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reads subNo from the one image window that all tabs share. The tests use it to tell which
    ''' image a tab or a setting picked.
    ''' </summary>
    Private Shared Function SubNo(screen As Form) As Integer
        Return Find(Of SetupImageWindow)(screen, "imgMain").subNo
    End Function

    ''' <summary>
    ''' Walks tabs 1 to 7 and checks which page owns OK, Cancel, the image and its tool strip, and
    ''' which subNo the image takes. Tab 6 takes the buttons but leaves the image on page 5.
    ''' </summary>
    <Fact>
    Public Sub TabsMoveTheSharedControlsAndPickTheImage()
        Dim screen As NormalForm = Open("normal", "dispBinImage = 1", "dispDictionary = 1", "dicUnit = 3", "operateLineNo = 0",
                                        "termYear2 = 7", "flagMonth1 = 1")
        Try
            Dim tabs As TabControl = Find(Of TabControl)(screen, "tcNormal")
            Dim image As Control = Find(Of Control)(screen, "imgMain")
            ShowTab(screen, 2)
            Assert.Equal(2, tabs.SelectedIndex)
            Assert.Same(tabs.TabPages(2), Find(Of Control)(screen, "btnOK").Parent)
            Assert.Same(tabs.TabPages(2), Find(Of Control)(screen, "btnCancel").Parent)
            Assert.Same(tabs.TabPages(2), image.Parent)
            Assert.Same(tabs.TabPages(2), Find(Of Control)(screen, "imgMainToolStrip").Parent)
            ' With dispBinImage and dispDictionary both 1, tabs 2, 1 and 3 give three different
            ' subNo values. The 100000 on tab 3 is the value the dictionary test reads for page 1.
            Assert.Equal(&H3310, SubNo(screen))
            ShowTab(screen, 1)
            Assert.Equal(&H2E30, SubNo(screen))
            ShowTab(screen, 3)
            Assert.Equal(100000, SubNo(screen))
            ShowTab(screen, 4)
            Assert.Equal(SUBNO_COMMON, SubNo(screen))
            Assert.True(Find(Of Control)(screen, "btnMeasDicRegist").Enabled)
            Assert.True(Find(Of Control)(screen, "lblMessage").Visible)
            Assert.False(Find(Of Control)(screen, "btnRegister").Enabled)
            ' Index 0 of the unit list is "None" in the dictionary test. Choosing it disables
            ' measuring for registration and hides the prompt on tab 4.
            ShowTab(screen, 3)
            Choose(Find(Of ComboBox)(screen, "cmbDicUnitNo"), 0)
            ShowTab(screen, 4)
            Assert.False(Find(Of Control)(screen, "btnMeasDicRegist").Enabled)
            Assert.False(Find(Of Control)(screen, "lblMessage").Visible)
            ShowTab(screen, 5)
            ' The radio is clicked, then the stored line number is set back to 0 behind the form.
            ' The check after returning to tab 5 expects 2, so showing that tab stores the radio's
            ' line again.
            Find(Of RadioButton)(screen, "rdoLineNo2").PerformClick()
            Controller.SetN("operateLineNo", 0)
            ShowTab(screen, 6)
            Assert.Same(tabs.TabPages(6), Find(Of Control)(screen, "btnOK").Parent)
            Assert.Same(tabs.TabPages(5), image.Parent)
            ' flagMonth1 = 1 checks cbMonth1 and enables rbMonth1 but not rbMonth2.
            Assert.True(Find(Of CheckBox)(screen, "cbMonth1").Checked)
            Assert.True(Find(Of Control)(screen, "rbMonth1").Enabled)
            Assert.False(Find(Of Control)(screen, "rbMonth2").Enabled)
            ' termYear2 is changed behind the form while tab 6 is shown. The line number is 2, so
            ' vsTermYear shows the new 9 once tab 5 is shown again.
            Controller.SetN("termYear2", 9)
            ShowTab(screen, 5)
            Assert.Equal(2.0, N("operateLineNo"))
            Assert.Equal(9.0, Find(Of ValueSetControl)(screen, "vsTermYear").Value)
            ShowTab(screen, 7)
            Assert.Same(tabs.TabPages(7), image.Parent)
            Assert.Equal(SUBNO_COMMON, SubNo(screen))
        Finally
            screen.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The data opens with characterColor, readMode, deleteFrame, fontNo and maxWidth set so that
    ''' each write below shows as a change in the store.
    ''' </summary>
    <Fact>
    Public Sub MeasurementParametersAreStoredThroughTheirControls()
        Dim screen As NormalForm = Open("normal", "characterColor = 0", "readMode = 0", "deleteFrame = 1", "fontNo = 0",
                                        "maxWidthSettingManual = 1", "maxWidth = 80")
        Try
            ShowTab(screen, 1)
            Click(screen, "rdoWhite")
            Click(screen, "rdoHighSpeed")
            Find(Of CheckBox)(screen, "chkDeleteFrame").Checked = False
            Find(Of CheckBox)(screen, "chkItaricRobust").Checked = True
            Find(Of CheckBox)(screen, "chkRotationRobust").Checked = True
            ' limHyphen holds two inner controls, low and upp, which store hyphenLowThreshold and
            ' hyphenHighThreshold.
            Dim hyphen As Control = Find(Of Control)(screen, "limHyphen")
            Enter(Find(Of Control)(hyphen, "low"), 20)
            Enter(Find(Of Control)(hyphen, "upp"), 40)
            ' Each box skbFormat i stores its text under formatString i, for i from 0 to 3.
            For i As Integer = 0 To 3
                Find(Of TextBox)(screen, "skbFormat" & i).Text = "A9" & i
            Next
            Assert.Equal({1.0, 1.0, 0.0, 1.0, 1.0, 20.0, 40.0},
                         {N("characterColor"), N("readMode"), N("deleteFrame"), N("italicRobust"), N("rotationRobust"),
                          N("hyphenLowThreshold"), N("hyphenHighThreshold")})
            Assert.Equal({"A90", "A91", "A92", "A93"}, {Controller.GetS("formatString0"), Controller.GetS("formatString1"),
                                                        Controller.GetS("formatString2"), Controller.GetS("formatString3")})

            ' The detail group opens in place of the measurement group, at the same location, and
            ' btnDetailParamsBack hides it again.
            Dim detail As Control = Find(Of Control)(screen, "grpDetailParameter")
            Click(screen, "btnDetailSetParams")
            Assert.True(detail.Visible)
            Assert.Equal(Find(Of Control)(screen, "grpMeasParameter").Location, detail.Location)
            Click(screen, "rdoFontDot")
            Enter(Find(Of Control)(screen, "sldTreshold"), 25)
            Enter(Find(Of Control)(screen, "sldDotPitchX"), 5)
            Enter(Find(Of Control)(screen, "sldDotPitchY"), 6)
            Enter(Find(Of Control)(screen, "valMaxWidth"), 90)
            Enter(Find(Of Control)(screen, "valMaxHeight"), 70)
            Enter(Find(Of Control)(screen, "valMinHeight"), 10)
            Enter(Find(Of Control)(screen, "valLongCharaThreshold"), 4)
            Assert.Equal({1.0, 25.0, 5.0, 6.0, 90.0, 70.0, 10.0, 4.0},
                         {N("fontNo"), N("threshold"), N("dotPitchX"), N("dotPitchY"), N("maxWidth"), N("maxHeight"),
                          N("minHeight"), N("longCharaThreshold")})
            ' Unchecking the manual width setting stores 0 and disables the width entry; checking
            ' it stores 1 and enables the entry again.
            Dim manual As CheckBox = Find(Of CheckBox)(screen, "chkMaxWidthSet")
            manual.Checked = False
            Assert.Equal(0.0, N("maxWidthSettingManual"))
            Assert.False(Find(Of Control)(screen, "valMaxWidth").Enabled)
            manual.Checked = True
            Assert.Equal(1.0, N("maxWidthSettingManual"))
            Assert.True(Find(Of Control)(screen, "valMaxWidth").Enabled)
            Click(screen, "btnDetailParamsBack")
            Assert.False(detail.Visible)

            ' On tab 1 the binary-image check box switches the image window between two subNo
            ' values.
            Dim binary As CheckBox = Find(Of CheckBox)(screen, "chkDispBinImage")
            binary.Checked = True
            Assert.Equal(&H2E30, SubNo(screen))
            binary.Checked = False
            Assert.Equal(&H2D30, SubNo(screen))
        Finally
            screen.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' rdoStringOnly, rdoStringAndCount and rdoCompare store checkMode 0, 1 and 2. Each mode
    ''' changes which groups show and the judge group's height: 425 with the count group enabled,
    ''' 113 in compare mode.
    ''' </summary>
    <Fact>
    Public Sub JudgementLayoutsAndTheCharacterList()
        Dim screen As NormalForm = Open("normal", "checkMode = 0", "respectiveSetting = 0", "lowerScore5 = 44", "lowerDiff5 = 11",
                                        "characterNum0 = 3", "checkSet = 0", "targetString0 = OLD", "allSetting = 0")
        Try
            ShowTab(screen, 2)
            Dim count As Control = Find(Of Control)(screen, "grpCharaCount")
            Dim judge As Control = Find(Of Control)(screen, "grpJudgeSetting")
            Click(screen, "rdoStringAndCount")
            Assert.Equal(1.0, N("checkMode"))
            Assert.True(count.Visible AndAlso count.Enabled)
            Assert.Equal(425, judge.Height)
            Click(screen, "rdoStringOnly")
            Assert.Equal(0.0, N("checkMode"))
            Assert.True(count.Visible)
            Assert.False(count.Enabled)
            Assert.False(Find(Of Control)(screen, "grpCompareSetting").Visible)
            Click(screen, "rdoCompare")
            Assert.Equal(2.0, N("checkMode"))
            Assert.False(count.Visible)
            Assert.True(Find(Of Control)(screen, "grpCompare").Visible)
            Assert.True(Find(Of Control)(screen, "grpCompareSetting").Visible)
            Assert.Equal(113, judge.Height)

            ' Respective setting stores 1, enables the detail button and disables the single judge
            ' score entry. The detail group then opens at the judge group's location.
            Find(Of CheckBox)(screen, "chkRespectiveSetting").Checked = True
            Assert.Equal(1.0, N("respectiveSetting"))
            Assert.True(Find(Of Control)(screen, "btnDetailSetJudge").Enabled)
            Assert.False(Find(Of Control)(screen, "valJudgeScore").Enabled)
            Click(screen, "btnDetailSetJudge")
            Dim detail As Control = Find(Of Control)(screen, "grpRespectiveSetting")
            Assert.True(detail.Visible)
            Assert.Equal(judge.Location, detail.Location)

            Dim list As ListView = Find(Of ListView)(screen, "listParam")
            Dim score As ValueSetControl = Find(Of ValueSetControl)(screen, "valRespectiveScore")
            Dim diff As ValueSetControl = Find(Of ValueSetControl)(screen, "valRespectiveDiff")
            Dim allSet As CheckBox = Find(Of CheckBox)(screen, "chkAllSet")
            Assert.True(list.Enabled)
            ' Row 5 shows lowerScore5 and lowerDiff5 from the data. The entries write back to that
            ' row only, so lowerScore4 stays 0, and the list's score column shows 70. Row names
            ' use the plain number, so "lowerScore05" must not appear; enableDB names, by
            ' contrast, pad to two digits.
            ChooseRow(list, 5)
            Assert.Equal({44.0, 11.0}, {score.Value, diff.Value})
            Enter(score, 70)
            Enter(diff, 20)
            Assert.Equal({70.0, 20.0, 0.0}, {N("lowerScore5"), N("lowerDiff5"), N("lowerScore4")})
            Assert.False(Controller.Data.ContainsKey("lowerScore05"), "the row is stored under one name only")
            Assert.Equal("70", list.Items(5).SubItems(1).Text)
            ' Row 2 has no stored score, so the score entry reads 0.
            ChooseRow(list, 2)
            Assert.Equal(0.0, score.Value)
            ' With all-setting on, the list is disabled and one diff entry goes to all 41 rows.
            ' That covers lowerDiff0 through lowerDiff40 and the list's diff column, while
            ' lowerScore5 keeps its own 70.
            allSet.Checked = True
            Assert.Equal(1.0, N("allSetting"))
            Assert.False(list.Enabled)
            Enter(diff, 9)
            Assert.True(Enumerable.Range(0, 41).All(Function(i) N("lowerDiff" & i) = 9.0 AndAlso list.Items(i).SubItems(2).Text = "9"))
            Assert.Equal(70.0, N("lowerScore5"))
            Click(screen, "btnDetailJudgeBack")
            Assert.False(detail.Visible)

            ' Values set behind the form reach the count and compare labels through the
            ' measure-judge button.
            Controller.SetN("characterNum0", 6)
            Controller.SetS("targetString0", "LOT7")
            Click(screen, "btnMeasJudge")
            Assert.Equal("6", Find(Of Control)(screen, "lblCharaCount0Val").Text)
            Assert.Equal("LOT7", Find(Of Control)(screen, "lblCompare0Val").Text)
        Finally
            screen.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' checkSet chooses between the string comparison group (0) and the unit comparison group (1).
    ''' </summary>
    <Fact>
    Public Sub CompareSettings()
        Dim screen As NormalForm = Open("normal", "checkMode = 2", "checkSet = 0", "unitChoose = 2", "chkChoose1 = 1",
                                        "targetString0 = LOT", "targetString1 = 1226")
        Try
            ShowTab(screen, 2)
            ' Unit set stores checkSet 1, shows the unit group and puts targetString1 into
            ' lbl1Val.
            Click(screen, "rdoUnitSet")
            Assert.Equal(1.0, N("checkSet"))
            Assert.True(Find(Of Control)(screen, "grpUnitSetting").Visible)
            Assert.False(Find(Of Control)(screen, "grpCompare").Visible)
            Assert.Equal("1226", Find(Of Control)(screen, "lbl1Val").Text)
            Dim units As ComboBox = Find(Of ComboBox)(screen, "cmbUnitSet")
            ' The stored value is not the list index: index 2 stores 4 and index 0 stores -1.
            Choose(units, 2)
            Assert.Equal(4.0, N("unitChoose"))
            Choose(units, 0)
            Assert.Equal(-1.0, N("unitChoose"))
            ' Each chkCompare n stores chkChoose n and enables LimCompare n. The bounds are stored
            ' one lower, so the upper bound of LimCompare3 goes to unitCompareUpp2.
            Assert.True(Find(Of Control)(screen, "LimCompare1").Enabled)
            Assert.False(Find(Of Control)(screen, "LimCompare3").Enabled)
            Find(Of CheckBox)(screen, "chkCompare3").Checked = True
            Assert.Equal(1.0, N("chkChoose3"))
            Assert.True(Find(Of Control)(screen, "LimCompare3").Enabled)
            Enter(Find(Of Control)(Find(Of Control)(screen, "LimCompare3"), "upp"), 12)
            Assert.Equal(12.0, N("unitCompareUpp2"))
            Find(Of CheckBox)(screen, "chkCompare1").Checked = False
            Assert.Equal(0.0, N("chkChoose1"))
            Assert.False(Find(Of Control)(screen, "LimCompare1").Enabled)

            ' targetString0 is changed behind the form. Choosing string set again must show LOT2
            ' in the compare label.
            Controller.SetS("targetString0", "LOT2")
            Click(screen, "rdoStringSet")
            Assert.Equal(0.0, N("checkSet"))
            Assert.True(Find(Of Control)(screen, "grpCompare").Visible)
            Assert.False(Find(Of Control)(screen, "grpUnitSetting").Visible)
            Assert.Equal("LOT2", Find(Of Control)(screen, "lblCompare0Val").Text)
            Choose(Find(Of ComboBox)(screen, "cmbVerifyFormatMode"), 1)
            Assert.Equal(1.0, N("verifyFormatMode"))
        Finally
            screen.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Index 0 of both dictionary lists stores -1, and the unit list is refilled for whichever
    ''' scene is chosen.
    ''' </summary>
    <Fact>
    Public Sub DictionarySettings()
        Dim screen As NormalForm = Open("normal", "dicScene = -1", "dicUnit = 3", "enableDB09 = 1", "enableDB10 = 0", "enableDB36 = 1",
                                        "dispDictionary = 1")
        Try
            Dim page As Control = Find(Of Control)(screen, "grpPage")
            ' Reads the enabled state of the four page buttons in the order btnLL, btnL, btnR,
            ' btnRR.
            Dim buttons As Func(Of Boolean()) = Function() {"btnLL", "btnL", "btnR", "btnRR"}.Select(Function(b) Find(Of Control)(screen, b).Enabled).ToArray()
            Assert.True(page.Enabled)
            ' On the first page the two left buttons are disabled and the two right ones enabled.
            Assert.Equal({False, False, True, True}, buttons())
            ShowTab(screen, 3)
            Dim units As ComboBox = Find(Of ComboBox)(screen, "cmbDicUnitNo")
            ' Scene index 2 stores dicScene 1, and the unit list is refilled with "None" first.
            ' dicUnit 3 is not in the new list, so it becomes -1 and "None" is shown.
            Choose(Find(Of ComboBox)(screen, "cmbDicScene"), 2)
            Assert.Equal({1.0, -1.0}, {N("dicScene"), N("dicUnit")})
            Assert.Equal({"None", "0.Dict C"}, units.Items.Cast(Of String)().ToArray())
            Assert.Equal("None", units.Text)
            ShowTab(screen, 4)
            Assert.False(Find(Of Control)(screen, "btnMeasDicRegist").Enabled)
            ShowTab(screen, 3)
            Choose(Find(Of ComboBox)(screen, "cmbDicScene"), 0)
            Assert.Equal(-1.0, N("dicScene"))
            ' Scene -1 offers units 1 and 3. Index 1 stores 1, so the stored unit is the number
            ' before the dot, not the list index.
            Assert.Equal({"None", "1.Dict A", "3.Dict B"}, units.Items.Cast(Of String)().ToArray())
            Choose(units, 1)
            Assert.Equal(1.0, N("dicUnit"))
            Choose(units, 0)
            Assert.Equal(-1.0, N("dicUnit"))

            ' enableDB names pad the index to two digits, so 9 gives enableDB09.
            Dim enabled As Func(Of Integer, Double) = Function(i) N("enableDB" & i.ToString("00"))
            ' The three groups of buttons cover indexes 0-9, 10-35 and 36-40, 41 in all. Each ON
            ' or OFF button sets only its own range, so the groups can be checked independently.
            Click(screen, "btnAllNumOFF")
            Click(screen, "btnAllAlpON")
            Click(screen, "btnAllSymOFF")
            Assert.True(Enumerable.Range(0, 10).All(Function(i) enabled(i) = 0.0))
            Assert.True(Enumerable.Range(10, 26).All(Function(i) enabled(i) = 1.0))
            Assert.True(Enumerable.Range(36, 5).All(Function(i) enabled(i) = 0.0))
            Click(screen, "btnAllNumON")
            Click(screen, "btnAllAlpOFF")
            Click(screen, "btnAllSymON")
            Assert.True(Enumerable.Range(0, 10).All(Function(i) enabled(i) = 1.0))
            Assert.True(Enumerable.Range(10, 26).All(Function(i) enabled(i) = 0.0))
            Assert.True(Enumerable.Range(36, 5).All(Function(i) enabled(i) = 1.0))
            ' enableDB12 lies in the 10-35 range just switched off, so its check box follows the
            ' stored 0.
            Assert.False(Find(Of CheckBox)(screen, "chkEnableDB12").Checked)
            Click(screen, "btnMeasDicSet")

            Dim dictRef As CheckBox = Find(Of CheckBox)(screen, "chkDispDictRef")
            dictRef.Checked = False
            Assert.Equal(0.0, N("dispDictionary"))
            Assert.False(page.Enabled)
            dictRef.Checked = True
            Assert.True(page.Enabled)
            Assert.Equal(100000, SubNo(screen))
            ' Page n gives subNo 100000 + (n - 1) * 10000, so page 3 gives 120000. btnRR goes to
            ' page 5 (140000), where both right buttons are disabled; btnLL returns to page 1.
            Dim pageNo As Control = Find(Of Control)(screen, "numPageNo")
            Enter(pageNo, 3)
            Assert.Equal({3.0, 120000.0}, {N("pageNo"), SubNo(screen)})
            Assert.Equal({True, True, True, True}, buttons())
            Click(screen, "btnRR")
            Assert.Equal({5.0, 140000.0}, {N("pageNo"), SubNo(screen)})
            Assert.Equal({True, True, False, False}, buttons())
            Click(screen, "btnL")
            Assert.Equal({4.0, 130000.0}, {N("pageNo"), SubNo(screen)})
            Click(screen, "btnLL")
            Assert.Equal({1.0, 100000.0}, {N("pageNo"), SubNo(screen)})
            Assert.Equal({False, False, True, True}, buttons())
            Click(screen, "btnR")
            Assert.Equal({2.0, 110000.0}, {N("pageNo"), SubNo(screen)})
            ' Turning the dictionary reference off disables paging and sets the image back to the
            ' subNo that tab 2 showed.
            dictRef.Checked = False
            Assert.False(page.Enabled)
            Assert.Equal(&H3310, SubNo(screen))
        Finally
            screen.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' rdoUndo stores overallJudge 1 and rdoDo stores 0. The output flag enables or disables both
    ''' device radios together.
    ''' </summary>
    <Fact>
    Public Sub OutputSettings()
        Dim screen As NormalForm = Open("normal", "overallJudge = 0", "outputFlag = 1", "outputDevice = 0")
        Try
            ShowTab(screen, 7)
            Click(screen, "rdoUndo")
            Assert.Equal(1.0, N("overallJudge"))
            Click(screen, "rdoDo")
            Assert.Equal(0.0, N("overallJudge"))
            Dim device As Control = Find(Of Control)(screen, "rdoEthernet")
            Assert.True(device.Enabled)
            Click(screen, "rdoEthernet")
            Assert.Equal(1.0, N("outputDevice"))
            Dim output As CheckBox = Find(Of CheckBox)(screen, "chkOutputFlag")
            output.Checked = False
            Assert.Equal(0.0, N("outputFlag"))
            Assert.False(device.Enabled)
            Assert.False(Find(Of Control)(screen, "rdoRS232C").Enabled)
            output.Checked = True
            Assert.Equal(1.0, N("outputFlag"))
            Assert.True(device.Enabled)
        Finally
            screen.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' UpdateTargetData must carry values set behind the form into combo boxes, the list, enabled
    ''' states and labels. Refilling the lists must not write back a different dicUnit or
    ''' unitChoose, as the final check shows.
    ''' </summary>
    <Fact>
    Public Sub RefreshShowsValuesChangedMeanwhile()
        Dim screen As NormalForm = Open("normal", "checkMode = 0", "dicUnit = 1", "unitChoose = 2", "characterNum0 = 3",
                                        "lowerScore3 = 50", "termYear0 = 2", "maxWidthSettingManual = 1", "outputFlag = 1")
        Try
            screen.UpdateTargetData()
            Controller.SetN("checkMode", 1)
            Controller.SetN("dicUnit", 3)
            Controller.SetN("unitChoose", 4)
            Controller.SetN("characterNum0", 8)
            Controller.SetN("lowerScore3", 33)
            Controller.SetN("termYear0", 6)
            Controller.SetN("maxWidthSettingManual", 0)
            Controller.SetN("outputFlag", 0)
            screen.UpdateTargetData()
            Assert.Equal("3.Dict B", Find(Of ComboBox)(screen, "cmbDicUnitNo").Text)
            Assert.Equal("4.Matrix", Find(Of ComboBox)(screen, "cmbUnitSet").Text)
            Assert.Equal("33", Find(Of ListView)(screen, "listParam").Items(3).SubItems(1).Text)
            Assert.True(Find(Of Control)(screen, "grpCharaCount").Enabled)
            Assert.False(Find(Of Control)(screen, "valMaxWidth").Enabled)
            Assert.False(Find(Of Control)(screen, "rdoRS232C").Enabled)
            Assert.Equal(6.0, Find(Of ValueSetControl)(screen, "vsTermYear").Value)
            Assert.Equal("8", Find(Of Control)(screen, "lblCharaCount0Val").Text)
            Assert.Equal({3.0, 4.0}, {N("dicUnit"), N("unitChoose")})
        Finally
            screen.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Opening the form with this data must leave the store unchanged. The store is copied, the
    ''' same text is loaded again, and the two are compared pair by pair after sorting by key.
    ''' </summary>
    <Fact>
    Public Sub LoadingStoresNothingAndRaisesOnlyCheckBoxEvents()
        Dim data As String() = {"dispBinImage = 1", "checkMode = 1", "respectiveSetting = 1", "dicScene = 1", "dicUnit = 0",
                                "unitChoose = 4", "enableDB05 = 1", "lowerScore7 = 42", "judgeScore = 61", "maxWidth = 80",
                                "upperCharacterCount0 = 9", "characterColor = 1", "formatString1 = AB", "compareString0 = X",
                                "verifyFormatMode = 1", "pageNo = 1", "operateLineNo = 0", "termYear0 = 3", "zeroSuppress0 = 1",
                                "orderMonthDay0 = 0", "adjustMonthEnd0 = 2", "firstYearJpnEra0 = 2019", "outputFlag = 1"}
        Dim screen As NormalForm = Open("normal", data)
        Try
            ' The copy is taken before the reload, so any value the form wrote while opening shows
            ' as a difference.
            Dim stored As New Dictionary(Of String, String)(Controller.Data, StringComparer.OrdinalIgnoreCase)
            Controller.LoadText(BaseScene & String.Join(vbLf, data))
            Assert.Equal(Controller.Data.OrderBy(Function(d) d.Key).ToArray(), stored.OrderBy(Function(d) d.Key).ToArray())
            ' subNo already shows the binary image value, so the binary-image check box acted on
            ' its loaded state.
            Assert.True(Find(Of CheckBox)(screen, "chkDispBinImage").Checked)
            Assert.Equal(&H2E30, SubNo(screen))
            ' The value, combo and list controls show the loaded values even though the store was
            ' left untouched.
            Assert.Equal(61.0, Find(Of ValueSetControl)(screen, "valJudgeScore").Value)
            Assert.Equal("1.Line B", Find(Of ComboBox)(screen, "cmbDicScene").Text)
            Assert.Equal("0.Dict C", Find(Of ComboBox)(screen, "cmbDicUnitNo").Text)
            Assert.Equal(1, Find(Of ComboBox)(screen, "cmbVerifyFormatMode").SelectedIndex)
        Finally
            screen.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CodeSetRadioAndValueControlsAreNotStored()
        Dim screen As NormalForm = Open("normal", "termYear0 = 2", "termYear1 = 5", "zeroSuppress0 = 1", "zeroSuppress1 = 0")
        Try
            ShowTab(screen, 5)
            Click(screen, "rdoLineNo1")
            Assert.Equal(1.0, N("operateLineNo"))
            Assert.Equal(5.0, Find(Of ValueSetControl)(screen, "vsTermYear").Value)
            ' zeroSuppress1 is 0 and rbZero0 is checked, so the radio's index follows the stored
            ' value.
            Assert.True(Find(Of RadioButton)(screen, "rbZero0").Checked)
            Assert.Equal({2.0, 5.0, 1.0, 0.0}, {N("termYear0"), N("termYear1"), N("zeroSuppress0"), N("zeroSuppress1")})
            ' Edits go to index 1 only; index 0 keeps its 2 and 1.
            Enter(Find(Of Control)(screen, "vsTermYear"), 8)
            Click(screen, "rbZero1")
            Assert.Equal({2.0, 8.0, 1.0, 1.0}, {N("termYear0"), N("termYear1"), N("zeroSuppress0"), N("zeroSuppress1")})
        Finally
            screen.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' dicScene 1 and dicUnit 0 must survive two refreshes in a row on the dictionary tab, with the
    ''' lists refilled each time.
    ''' </summary>
    <Fact>
    Public Sub RefillingTheDictionaryListsKeepsDicSceneAndDicUnit()
        Dim screen As NormalForm = Open("normal", "dicScene = 1", "dicUnit = 0")
        Try
            ShowTab(screen, 3)
            screen.UpdateTargetData()
            screen.UpdateTargetData()
            Assert.Equal({1.0, 0.0}, {N("dicScene"), N("dicUnit")})
            Assert.Equal("1.Line B", Find(Of ComboBox)(screen, "cmbDicScene").Text)
            Assert.Equal("0.Dict C", Find(Of ComboBox)(screen, "cmbDicUnitNo").Text)
        Finally
            screen.Dispose()
        End Try
    End Sub
End Class
