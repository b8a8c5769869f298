Imports CharacterRecognition_UI

''' <summary>The dialogs: teaching, compare expressions, NonstopForm edits and its OK and Cancel.</summary>
Public Class DialogTests

    ''' <summary>The expression keyboard's text box with its caret at position.</summary>
    Private Shared Function Caret(dialog As Form, text As String, position As Integer) As TextBox
        Dim box As TextBox = Find(Of TextBox)(dialog, "txtString")
        ' Text is set before SelectionStart because assigning a TextBox's Text moves the caret
        ' back to the start.
        box.Text = text
        box.SelectionStart = position
        Return box
    End Function

    Private Shared Function Snapshot() As Dictionary(Of String, String)
        ' The copy is a separate case-insensitive dictionary, so later changes to Controller.Data
        ' leave the snapshot as it was, and two snapshots can be compared by content.
        Return New Dictionary(Of String, String)(Controller.Data, StringComparer.OrdinalIgnoreCase)
    End Function

    <Fact>
    Public Sub TeachShowsStoredStringsReflectsResultAndOkStoresThem()
        ' teachString1 and teachString2 are absent and show as "". readString0 to readString3 are
        ' what btnTellMeasResult copies into the four fields. LiteTeach = 0 opens the dialog with
        ' chkLiteTeach cleared and grpTeach enabled.
        Dim screen As NormalForm = Open("normal", "teachString0 = AB12", "teachString3 = Z9", "LiteTeach = 0",
                                        "readString0 = R0", "readString1 = R1", "readString2 = R2", "readString3 = R3", "threshold = 40")
        Try
            ShowTab(screen, 1)
            Dim shown As String() = Nothing, reflected As String() = Nothing
            Dim simple As Boolean = True, groupEnabled As Boolean = False
            AnswerDialog(Sub() Click(screen, "btnTeach"),
                           Sub(teach)
                               Dim fields = Enumerable.Range(0, 4).Select(Function(i) Find(Of TextBox)(teach, "skbFormat" & i)).ToArray()
                               shown = fields.Select(Function(f) f.Text).ToArray()
                               simple = Find(Of CheckBox)(teach, "chkLiteTeach").Checked
                               groupEnabled = Find(Of Control)(teach, "grpTeach").Enabled
                               ' btnTellMeasResult replaces all four fields with readString0 to
                               ' readString3 but stores nothing yet: teachString1 is still "".
                               Click(teach, "btnTellMeasResult")
                               reflected = fields.Select(Function(f) f.Text).ToArray()
                               Assert.Equal("", S("teachString1"))
                               fields(2).Text = "R2X"
                               ' the controller's teaching changes the measurement parameters
                               Controller.SetN("threshold", 77)
                               Controller.SetN("hyphenLowThreshold", 25)
                               Controller.SetN("hyphenHighThreshold", 65)
                               ' OK stores the four fields, including the edited R2X, as
                               ' teachString0 to teachString3 and sets teaching to 1. Afterwards
                               ' the main screen shows the threshold and hyphen values set just
                               ' above, 77 and 25 to 65.
                               Click(teach, "btnOK")
                           End Sub)
            Assert.Equal({"AB12", "", "", "Z9"}, shown)
            Assert.False(simple)
            Assert.True(groupEnabled)
            Assert.Equal({"R0", "R1", "R2", "R3"}, reflected)
            Assert.Equal({"R0", "R1", "R2X", "R3"}, Enumerable.Range(0, 4).Select(Function(i) S("teachString" & i)).ToArray())
            Assert.Equal(1.0, N("teaching"))
            Assert.Equal(77.0, Find(Of FZ_CustomControl.SliderSet)(screen, "sldTreshold").Measurement)
            Dim hyphen As FZ_CustomControl.LimitBox = Find(Of FZ_CustomControl.LimitBox)(screen, "limHyphen")
            Assert.Equal({25.0, 65.0}, {hyphen.LowValue, hyphen.UppValue})
        Finally
            screen.Dispose()
        End Try
    End Sub

    ' The simple-teach box stores at once; Cancel stores no string and no teaching
    <Fact>
    Public Sub TeachSimpleBoxStoresAtOnceAndCancelStoresNoString()
        ' LiteTeach = 1 opens the dialog with chkLiteTeach checked and grpTeach disabled.
        Dim screen As NormalForm = Open("normal", "teachString0 = AB", "LiteTeach = 1", "readString0 = R0")
        Try
            ShowTab(screen, 1)
            Dim loaded As Boolean = False, enabledLoaded As Boolean = True, enabledOff As Boolean = False
            Dim storedOff As Double = -1, enabledOn As Boolean = True, storedOn As Double = -1
            AnswerDialog(Sub() Click(screen, "btnTeach"),
                           Sub(teach)
                               Dim box As CheckBox = Find(Of CheckBox)(teach, "chkLiteTeach")
                               Dim group As Control = Find(Of Control)(teach, "grpTeach")
                               loaded = box.Checked
                               enabledLoaded = group.Enabled
                               ' Toggling the box stores LiteTeach at once (0 when cleared, 1 when
                               ' checked) and enables grpTeach only while cleared.
                               box.Checked = False
                               storedOff = N("LiteTeach")
                               enabledOff = group.Enabled
                               Click(teach, "btnTellMeasResult")
                               box.Checked = True
                               storedOn = N("LiteTeach")
                               enabledOn = group.Enabled
                               ' Cancel after btnTellMeasResult keeps teachString0 as AB and
                               ' teaching as 0. LiteTeach keeps the 1 the check box already
                               ' stored.
                               Click(teach, "btnCancel")
                           End Sub)
            Assert.True(loaded)
            Assert.False(enabledLoaded)
            Assert.Equal(0.0, storedOff)
            Assert.True(enabledOff)
            Assert.Equal(1.0, storedOn)
            Assert.False(enabledOn)
            Assert.Equal("AB", S("teachString0"))
            Assert.Equal(0.0, N("teaching"))
            Assert.Equal(1.0, N("LiteTeach"))
        Finally
            screen.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CompareExpressionFromNormalFormInsertsKeysAndOkStoresIt()
        Dim screen As NormalForm = Open("normal", "checkMode = 2", "checkSet = 0", "compareString1 = AB")
        Try
            ShowTab(screen, 2)
            Dim opened As String = Nothing, typed As String = Nothing, stepped As String = Nothing
            AnswerDialog(Sub() Click(screen, "btnExpress1"),
                           Sub(dialog)
                               Dim box As TextBox = Find(Of TextBox)(dialog, "txtString")
                               opened = box.Text
                               ' btnN5 inserts 5, btnDmyy the token mYY# and btnAC the letter C,
                               ' giving AB5mYY#C. The first Left steps over C, the second over the
                               ' whole mYY# token to position 3, so BS then removes only the 5.
                               Click(dialog, "btnN5")
                               Click(dialog, "btnDmyy")
                               Click(dialog, "btnAC")
                               typed = box.Text
                               Click(dialog, "btnFLeft")
                               Click(dialog, "btnFLeft")
                               Click(dialog, "btnFBS")
                               stepped = box.Text
                               ' btnFOK fills txtCompareString1 and also stores compareString1.
                               Click(dialog, "btnFOK")
                           End Sub)
            Assert.Equal("AB", opened)
            Assert.Equal("AB5mYY#C", typed)
            Assert.Equal("ABmYY#C", stepped)
            Assert.Equal("ABmYY#C", Find(Of TextBox)(screen, "txtCompareString1").Text)
            Assert.Equal("ABmYY#C", S("compareString1"))
            AnswerDialog(Sub() Click(screen, "btnExpress1"),
                           Sub(dialog)
                               ' Clear followed by Cancel changes neither the field nor
                               ' compareString1, so Clear acts only on the dialog's own box.
                               Click(dialog, "btnFClear")
                               Click(dialog, "btnFCancel")
                           End Sub)
            Assert.Equal("ABmYY#C", Find(Of TextBox)(screen, "txtCompareString1").Text)
            Assert.Equal("ABmYY#C", S("compareString1"))
        Finally
            screen.Dispose()
        End Try
    End Sub

    ' From NonstopForm: OK puts the text in the field, Cancel leaves it, nothing is stored
    <Fact>
    Public Sub CompareExpressionFromNonstopFormFillsOnlyTheField()
        Dim screen As NonstopForm = Open("nonstop", "checkMode = 2", "checkSet = 0", "compareString2 = X1")
        Try
            ' The snapshot is taken before any edit. The equal snapshot at the end shows that this
            ' dialog changes only the field.
            Dim before = Snapshot()
            Dim opened As String = Nothing
            AnswerDialog(Sub() Click(screen, "btnExpress2"),
                           Sub(dialog)
                               opened = Find(Of TextBox)(dialog, "txtString").Text
                               ' The dialog opens with X1, and btnDvhh appends the token vHH#
                               ' after it.
                               Click(dialog, "btnDvhh")
                               Click(dialog, "btnFOK")
                           End Sub)
            Assert.Equal("X1", opened)
            Assert.Equal("X1vHH#", Find(Of TextBox)(screen, "txtCompareString2").Text)
            AnswerDialog(Sub() Click(screen, "btnExpress2"),
                           Sub(dialog)
                               Click(dialog, "btnAA")
                               ' Cancel discards the A added by btnAA, so the field keeps X1vHH#.
                               Click(dialog, "btnFCancel")
                           End Sub)
            Assert.Equal("X1vHH#", Find(Of TextBox)(screen, "txtCompareString2").Text)
            Assert.Equal(before, Snapshot())
        Finally
            screen.Dispose()
        End Try
    End Sub

    ' The expression keyboard's token rules: BS, DEL, Left and Right step over a whole token
    <Fact>
    Public Sub ExpressionKeysStepOverWholeTokens()
        Dim screen As NonstopForm = Open("nonstop", "checkMode = 2", "checkSet = 0")
        Try
            Dim results As New List(Of String)
            AnswerDialog(Sub() Click(screen, "btnExpress0"),
                           Sub(dialog)
                               Dim box As TextBox = Nothing
                               Dim report = Sub() results.Add(box.Text & "|" & box.SelectionStart)
                               ' at a token
                               box = Caret(dialog, "AeN1#B", 5) : Click(dialog, "btnFBS") : report()
                               ' The caret at 1 is before iD2#, so DEL deletes that whole token
                               ' and the caret stays at 1.
                               box = Caret(dialog, "AiD2#B", 1) : Click(dialog, "btnFDEL") : report()
                               ' Left from 5 jumps over mMM# to 1, and Right from 1 jumps back to
                               ' 5.
                               box = Caret(dialog, "AmMM#B", 5) : Click(dialog, "btnFLeft") : report()
                               Click(dialog, "btnFRight") : report()
                               ' at a plain character, and a "#" with no code letter before it
                               box = Caret(dialog, "AB#C", 3) : Click(dialog, "btnFBS") : report()
                               ' DEL at 1 removes the single plain B. Left and Right then move one
                               ' character each (1 to 0 to 1).
                               box = Caret(dialog, "ABC", 1) : Click(dialog, "btnFDEL") : report()
                               Click(dialog, "btnFLeft") : report()
                               Click(dialog, "btnFRight") : report()
                               ' at the ends
                               box = Caret(dialog, "vYY#", 0) : Click(dialog, "btnFBS") : report()
                               Click(dialog, "btnFLeft") : report()
                               box = Caret(dialog, "vYY#", 4) : Click(dialog, "btnFDEL") : report()
                               Click(dialog, "btnFRight") : report()
                               Click(dialog, "btnFCancel")
                           End Sub)
            Assert.Equal({"AB|1", "AB|1", "AmMM#B|1", "AmMM#B|5",
                          "ABC|2", "AC|1", "AC|0", "AC|1",
                          "vYY#|0", "vYY#|0", "vYY#|4", "vYY#|4"}, results.ToArray())
        Finally
            screen.Dispose()
        End Try
    End Sub

    ' The too-long label: at StringMax counted with m/v/e/i tokens, and at MaxLength
    <Fact>
    Public Sub ExpressionTooLongAtStringMaxOrMaxLength()
        Dim screen As NonstopForm = Open("nonstop", "checkMode = 2", "checkSet = 0")
        Try
            Dim results As New List(Of String)
            AnswerDialog(Sub() Click(screen, "btnExpress0"),
                           Sub(dialog)
                               Dim label As Control = Find(Of Control)(dialog, "lblStringTooLong")
                               Dim box As TextBox = Nothing
                               Dim report = Sub() results.Add(box.Text.Length & "|" & label.Visible)
                               ' counted: mYY# 2, vYYYY# 4, eN1# 1, iD2# 1, 22 plain = 30
                               Dim tokens As String = "mYY#vYYYY#eN1#iD2#" & New String("A"c, 22)
                               box = Caret(dialog, tokens, tokens.Length)
                               ' Starting from 40 characters counted 30, btnAB gives 41 characters
                               ' counted 31 and the label stays hidden. btnDmyy then adds a token
                               ' counted 2, reaching 33 in 45 characters; it is still inserted,
                               ' and the label shows.
                               Click(dialog, "btnAB") : report()
                               Click(dialog, "btnDmyy") : report()
                               ' While the label shows, btnN1 inserts nothing and the length stays
                               ' 45. BS removes the mYY# token back to 41 characters, count 31,
                               ' and hides the label.
                               Click(dialog, "btnN1") : report()
                               Click(dialog, "btnFBS") : report()
                               ' btnAC brings the count to exactly 32, which already shows the
                               ' label, and the next btnN1 is refused. Clear empties the box and
                               ' hides the label.
                               Click(dialog, "btnAC") : report()
                               Click(dialog, "btnN1") : report()
                               Click(dialog, "btnFClear") : report()
                               ' 127 characters that count 1 (one e token), MaxLength 128
                               Dim longText As String = "e" & New String("A"c, 125) & "#"
                               box = Caret(dialog, longText, longText.Length)
                               Click(dialog, "btnAB") : report()
                               Click(dialog, "btnAC") : report()
                               Click(dialog, "btnFCancel")
                           End Sub)
            Assert.Equal({"41|False", "45|True", "45|True", "41|False", "42|True", "42|True", "0|False", "128|True", "128|True"}, results.ToArray())
        Finally
            screen.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub NonstopEditsShowInControlsAndStoreNothing()
        ' Rows 0 and 5 get different scores so the list shows which row an edit reached.
        ' chkChoose3 = 0 leaves LimCompare3 disabled. targetString1 is added only later, while the
        ' screen is open.
        Dim screen As NonstopForm = Open("nonstop", "checkMode = 2", "checkSet = 1", "respectiveSetting = 0",
                                         "lowerScore0 = 10", "lowerScore5 = 55", "lowerDiff5 = 25", "chkChoose3 = 0",
                                         "targetString0 = T0", "targetString2 = T2")
        Try
            Dim before = Snapshot()
            Dim detail As Control = Find(Of Control)(screen, "btnDetailSetJudge")
            Dim score As Control = Find(Of Control)(screen, "valJudgeScore")
            ' With respectiveSetting = 0, btnDetailSetJudge is disabled and valJudgeScore enabled.
            ' Checking chkRespectiveSetting swaps them and also disables valJudgeDiff.
            Assert.False(detail.Enabled)
            Assert.True(score.Enabled)
            Find(Of CheckBox)(screen, "chkRespectiveSetting").Checked = True
            Assert.True(detail.Enabled)
            Assert.False(score.Enabled)
            Assert.False(Find(Of Control)(screen, "valJudgeDiff").Enabled)

            Click(screen, "btnDetailSetJudge")
            Dim panel As Control = Find(Of Control)(screen, "grpRespectiveSetting")
            Assert.True(panel.Visible)
            ' The detail panel is shown at the same Location as grpJudgeSetting.
            Assert.Equal(Find(Of Control)(screen, "grpJudgeSetting").Location, panel.Location)

            Dim list As ListView = Find(Of ListView)(screen, "listParam")
            Dim all As CheckBox = Find(Of CheckBox)(screen, "chkAllSet")
            ' chkAllSet starts checked with listParam disabled. Unchecking it enables the list so
            ' that single rows can be chosen.
            Assert.True(all.Checked)
            Assert.False(list.Enabled)
            all.Checked = False
            Assert.True(list.Enabled)
            list.Focus()
            ' After row 5 is focused, selected and messages have run, the editors show Character 5
            ' and its seeded 55 and 25.
            list.Items(5).Focused = True
            list.Items(5).Selected = True
            Application.DoEvents()
            Assert.Equal("Character 5", Find(Of Label)(screen, "lblCharacter").Text)
            Dim rowScore As FZ_CustomControl.ValueSetControl = Find(Of FZ_CustomControl.ValueSetControl)(screen, "valRespectiveScore")
            Assert.Equal(55.0, rowScore.Value)
            Assert.Equal(25.0, Find(Of FZ_CustomControl.ValueSetControl)(screen, "valRespectiveDiff").Value)
            ' Entering 60 changes only row 5's score column; row 0 still shows 10.
            Enter(rowScore, 60)
            Assert.Equal("60", list.Items(5).SubItems(1).Text)
            Assert.Equal("10", list.Items(0).SubItems(1).Text)

            all.Checked = True
            Assert.False(list.Enabled)
            ' With chkAllSet checked again, a difference of 33 goes into column 2 of every row,
            ' and row 5 keeps its score of 60.
            Enter(Find(Of Control)(screen, "valRespectiveDiff"), 33)
            Assert.All(list.Items.Cast(Of ListViewItem)(), Sub(item) Assert.Equal("33", item.SubItems(2).Text))
            Assert.Equal("60", list.Items(5).SubItems(1).Text)

            Click(screen, "btnDetailJudgeBack")
            Assert.False(panel.Visible)

            Dim range As Control = Find(Of Control)(screen, "LimCompare3")
            Assert.False(range.Enabled)
            ' targetString1 is set just before chkCompare3 is checked, and the four labels then
            ' show T0, T1, T2 and "". Removing the entry again lets the final snapshot match.
            Controller.SetS("targetString1", "T1")
            Find(Of CheckBox)(screen, "chkCompare3").Checked = True
            Assert.True(range.Enabled)
            Assert.Equal({"T0", "T1", "T2", ""}, Enumerable.Range(0, 4).Select(Function(i) Find(Of Label)(screen, "lbl" & i & "Val").Text).ToArray())
            Controller.Data.Remove("targetString1")
            ' Find on range reaches the LimitBox's inner value box named low, and entering 3 there
            ' must not store anything either.
            Enter(Find(Of Control)(range, "low"), 3)

            ' None of the edits above, the list and range changes included, altered
            ' Controller.Data.
            Assert.Equal(before, Snapshot())
        Finally
            screen.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub NonstopOkWritesEveryValueAndCancelWritesNothing()
        ' Both screens open with the same scene lines, so the Cancel half starts from the same
        ' seeds.
        Dim scene As String() = {"checkMode = 2", "checkSet = 1", "judgeScore = 70", "lowerScore7 = 40", "chkChoose2 = 1", "compareString1 = Q"}
        Dim screen As NonstopForm = Open("nonstop", scene)
        Try
            Find(Of CheckBox)(screen, "chkRespectiveSetting").Checked = True
            Click(screen, "btnDetailSetJudge")
            Find(Of CheckBox)(screen, "chkAllSet").Checked = True
            ' With chkAllSet checked, 72.6 entered as the score is stored as 73 for every row,
            ' including rows 7 and 40.
            Enter(Find(Of Control)(screen, "valRespectiveScore"), 72.6D)
            Find(Of CheckBox)(screen, "chkCompare4").Checked = True
            ' Checking chkCompare4 and entering 12 in its upper box stores unitCompareUpp3, one
            ' below the control's number.
            Enter(Find(Of Control)(Find(Of Control)(screen, "LimCompare4"), "upp"), 12)
            ' Unchecking chkCompare2 leaves chkChoose2 at 0, so after OK only chkChoose4 is 1.
            Find(Of CheckBox)(screen, "chkCompare2").Checked = False
            Click(screen, "btnOK")
            Assert.Equal(DialogResult.OK, screen.DialogResult)
            Assert.Equal(1.0, N("respectiveSetting"))
            ' judgeScore keeps its seeded 70 because only the per-character scores were edited.
            Assert.Equal(70.0, N("judgeScore"))
            Assert.Equal(73.0, N("lowerScore7"))
            Assert.Equal(73.0, N("lowerScore40"))
            Assert.Equal(12.0, N("unitCompareUpp3"))
            Assert.Equal({0.0, 0.0, 0.0, 1.0}, Enumerable.Range(1, 4).Select(Function(i) N("chkChoose" & i)).ToArray())
            Assert.Equal("Q", S("compareString1"))
            ' OK writes every listed entry, including ones never seeded: judgeDiff, the count,
            ' range and compare-string entries for indexes 0 to 3, and lowerScore and lowerDiff
            ' for all 41 rows, 0 to 40.
            Dim written As New List(Of String) From {"judgeDiff"}
            For i As Integer = 0 To 3
                written.AddRange({"lowerCharacterCount" & i, "upperCharacterCount" & i, "unitCompareLow" & i, "unitCompareUpp" & i, "compareString" & i})
            Next
            For i As Integer = 0 To 40
                written.AddRange({"lowerScore" & i, "lowerDiff" & i})
            Next
            Assert.All(written, Sub(ident) Assert.True(Controller.Data.ContainsKey(ident), ident & " not written"))
        Finally
            screen.Dispose()
        End Try

        screen = Open("nonstop", scene)
        Try
            ' The snapshot is taken after the second Open, so the comparison covers only this
            ' screen's edits, which Cancel must discard.
            Dim before = Snapshot()
            Find(Of CheckBox)(screen, "chkRespectiveSetting").Checked = True
            Find(Of CheckBox)(screen, "chkCompare4").Checked = True
            Click(screen, "btnCancel")
            Assert.Equal(DialogResult.Cancel, screen.DialogResult)
            Assert.Equal(before, Snapshot())
        Finally
            screen.Dispose()
        End Try
    End Sub
End Class
