Imports CharacterRecognition_UI

''' <summary>Date verification (tab 5) and code strings with file load/save (tab 6).</summary>
Public Class DateAndCodeTests
    ''' <summary>Answers the file dialog as a person does: types the path as the file name and accepts.</summary>
    Private Shared Function ChooseFile(path As String, Optional shown As List(Of String) = Nothing) As Action(Of Form)
        ' Every test passes the returned handler to AnswerDialog. It looks only at the dialog
        ' form's own top-level controls. When shown is given, it first records the text of the
        ' ComboBox whose type is named DirComboBox, so a test can check which folder the dialog
        ' opened in.
        Return Sub(f)
                   Dim controls As List(Of Control) = f.Controls.Cast(Of Control)().ToList()
                   If shown IsNot Nothing Then shown.Add(controls.OfType(Of ComboBox)().First(Function(c) c.GetType().Name = "DirComboBox").Text)
                   ' The file-name box is the editable drop-down whose type is exactly ComboBox,
                   ' which excludes the DirComboBox subclass. First throws when nothing matches,
                   ' and that fails the test.
                   controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.GetType() Is GetType(ComboBox)).Text = path
                   ' Either a Save or an Open button is accepted, so the same handler answers both
                   ' btnSaveFile and btnLoadFile.
                   controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
               End Sub
    End Function

    ''' <summary>Answers a message with the button named, keeping its text in shown.</summary>
    Private Shared Function Reply(button As String, shown As List(Of String)) As Action(Of Form)
        Return Sub(f)
                   ' The text is recorded before the click so the test can assert on the exact
                   ' wording. f.Controls(name) gives Nothing for a missing name, so a wrong button
                   ' name fails at PerformClick.
                   shown.Add(f.Controls("message").Text)
                   CType(f.Controls(button), Button).PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub DateVerificationShowsAndStoresTheCheckedLine()
        Dim screen As NormalForm = Open("normal",
            "termYear0 = 1", "termMonth0 = 2", "termDay0 = 3", "zeroSuppress0 = 0", "orderMonthDay0 = 1", "adjustMonthEnd0 = 0", "firstYearJpnEra0 = 1989",
            "termYear2 = 5", "termMonth2 = 6", "termDay2 = 7", "zeroSuppress2 = 1", "orderMonthDay2 = 0", "adjustMonthEnd2 = 1", "firstYearJpnEra2 = 2019")
        Try
            ShowTab(screen, 5)
            Dim year As FZ_CustomControl.ValueSetControl = Find(Of FZ_CustomControl.ValueSetControl)(screen, "vsTermYear")
            Assert.Equal(1.0, year.Value)
            Click(screen, "rdoLineNo2")
            Assert.Equal(2.0, N("operateLineNo"))
            Assert.Equal({5.0, 6.0, 7.0, 2019.0}, {year.Value, Find(Of FZ_CustomControl.ValueSetControl)(screen, "vsTermMonth").Value,
                         Find(Of FZ_CustomControl.ValueSetControl)(screen, "vsTermDay").Value, Find(Of FZ_CustomControl.ValueSetControl)(screen, "vsFirstYearJpnEra").Value})
            ' The checked radio button's name ends in the stored value: zeroSuppress2 = 1 checks
            ' rbZero1, orderMonthDay2 = 0 checks rbOrder0, and adjustMonthEnd2 = 1 checks
            ' rbAdjust1.
            Assert.Equal({True, True, True}, {Find(Of RadioButton)(screen, "rbZero1").Checked, Find(Of RadioButton)(screen, "rbOrder0").Checked, Find(Of RadioButton)(screen, "rbAdjust1").Checked})
            Enter(year, 9)
            Click(screen, "rbAdjust2")
            Assert.Equal({9.0, 2.0}, {N("termYear2"), N("adjustMonthEnd2")})
            Click(screen, "rdoLineNo0")
            Assert.Equal({1.0, 2.0, 3.0, 1989.0, 0.0, 1.0, 0.0}, {N("termYear0"), N("termMonth0"), N("termDay0"), N("firstYearJpnEra0"), N("zeroSuppress0"), N("orderMonthDay0"), N("adjustMonthEnd0")})
            Assert.Equal({1.0, 2.0, 3.0, 1989.0}, {year.Value, Find(Of FZ_CustomControl.ValueSetControl)(screen, "vsTermMonth").Value,
                         Find(Of FZ_CustomControl.ValueSetControl)(screen, "vsTermDay").Value, Find(Of FZ_CustomControl.ValueSetControl)(screen, "vsFirstYearJpnEra").Value})
            Assert.Equal({True, True, True}, {Find(Of RadioButton)(screen, "rbZero0").Checked, Find(Of RadioButton)(screen, "rbOrder1").Checked, Find(Of RadioButton)(screen, "rbAdjust0").Checked})
            Click(screen, "rdoLineNo2")
            Assert.Equal(9.0, year.Value)
            Assert.True(Find(Of RadioButton)(screen, "rbAdjust2").Checked)
            Assert.Equal({9.0, 6.0, 7.0, 1.0, 0.0, 2.0, 2019.0}, {N("termYear2"), N("termMonth2"), N("termDay2"), N("zeroSuppress2"), N("orderMonthDay2"), N("adjustMonthEnd2"), N("firstYearJpnEra2")})
        Finally
            screen.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CodeTableShowsAndStoresTheChosenFieldsCodes()
        ' Only Month field 1 is flagged on. Its slots 00 and 11 are seeded, and stringYear1_03
        ' belongs to a different field, so it must not appear in the month table.
        Dim screen As NormalForm = Open("normal", "flagMonth1 = 1", "stringMonth1_00 = JA", "stringMonth1_11 = DE", "stringYear1_03 = Y3")
        Try
            ShowTab(screen, 6)
            Assert.True(Find(Of CheckBox)(screen, "cbMonth1").Checked)
            ' A field's radio button is enabled only while its check box is checked: rbMonth1 is
            ' on and rbDay1 is off.
            Assert.True(Find(Of RadioButton)(screen, "rbMonth1").Enabled)
            Assert.False(Find(Of RadioButton)(screen, "rbDay1").Enabled)
            ' Checking cbDay1 from code sets flagDay1 to 1 and enables rbDay1. DoEvents lets
            ' queued messages run before the asserts.
            Find(Of CheckBox)(screen, "cbDay1").Checked = True
            Application.DoEvents()
            Assert.Equal(1.0, N("flagDay1"))
            Assert.True(Find(Of RadioButton)(screen, "rbDay1").Enabled)
            Click(screen, "rbMonth1")
            ' The month table labels its slots from 01: (slot 00 shows "01:", slot 11 shows "12:")
            ' and hides slot 12, leaving twelve slots.
            Assert.Equal({"01:", "12:"}, {Find(Of Label)(screen, "lblc00").Text, Find(Of Label)(screen, "lblc11").Text})
            Assert.Equal({"JA", "DE"}, {Find(Of TextBox)(screen, "skc00").Text, Find(Of TextBox)(screen, "skc11").Text})
            Assert.Equal({True, False, False}, {Find(Of TextBox)(screen, "skc11").Visible, Find(Of Label)(screen, "lblc12").Visible, Find(Of TextBox)(screen, "skc12").Visible})
            ' Editing slot 03 while Month field 1 is shown stores only stringMonth1_03.
            ' stringMonth2_03 stays "" and stringYear1_03 keeps Y3.
            Find(Of TextBox)(screen, "skc03").Text = "AP"
            Application.DoEvents()
            Assert.Equal({"AP", "", "Y3", "JA"}, {S("stringMonth1_03"), S("stringMonth2_03"), S("stringYear1_03"), S("stringMonth1_00")})
        Finally
            screen.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CodeFileIsSavedAskedBeforeOverwritingAndLoadedIntoAFreshScreen()
        ' A new GUID-named folder set as CHARACTERRECOGNITION_DATA gives the dialog a known
        ' starting folder and keeps runs apart. The Finally block clears the variable and deletes
        ' the folder.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "codefiles" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Environment.SetEnvironmentVariable("CHARACTERRECOGNITION_DATA", folder)
        Dim path As String = IO.Path.Combine(folder, "codes.txt")
        Dim screen As NormalForm = Open("normal", "flagYear1 = 1", "stringYear1_07 = SEVEN")
        Try
            ShowTab(screen, 6)
            Dim startedIn As New List(Of String), shown As New List(Of String)
            AnswerDialog(Sub() Click(screen, "btnSaveFile"), ChooseFile(path, startedIn))
            ' The dialog opened in the data folder. Its DirComboBox shows only the folder's last
            ' name part, not the full path.
            Assert.Equal({IO.Path.GetFileName(folder)}, startedIn.ToArray())
            Assert.Contains("stringYear1_07=SEVEN", IO.File.ReadAllLines(path))
            Click(screen, "rbYear1")
            Find(Of TextBox)(screen, "skc07").Text = "CHANGED"
            ' Saving to the same path raises an overwrite question. Answering No keeps the first
            ' save's SEVEN on disk, although slot 07 now shows CHANGED.
            AnswerDialog(Sub() Click(screen, "btnSaveFile"), ChooseFile(path), Reply("No", shown))
            ' The message quotes the full path and puts the question on a second line after
            ' vbCrLf.
            Assert.Equal({"""" & folder & "\codes.txt"" already exists." & vbCrLf & "Overwrite it?"}, shown.ToArray())
            Assert.Contains("stringYear1_07=SEVEN", IO.File.ReadAllLines(path))
            ' The first screen is disposed here and the variable is reassigned, so the Finally
            ' block disposes only the second screen.
            screen.Dispose()

            screen = Open("normal")
            ShowTab(screen, 6)
            Assert.False(Find(Of CheckBox)(screen, "cbYear1").Checked)
            ' Loading into an empty screen stores stringYear1_07 and also checks cbYear1, so a
            ' load sets the field's flag as well as its strings.
            AnswerDialog(Sub() Click(screen, "btnLoadFile"), ChooseFile(path))
            Assert.Equal("SEVEN", S("stringYear1_07"))
            Assert.True(Find(Of CheckBox)(screen, "cbYear1").Checked)
            Click(screen, "rbYear1")
            Assert.Equal("SEVEN", Find(Of TextBox)(screen, "skc07").Text)

            IO.File.WriteAllText(IO.Path.Combine(folder, "bad.txt"), "not a code table")
            ' A file with no code-table lines produces an error message, answered with OK. Slot 07
            ' still shows SEVEN, so the failed load changed nothing on screen.
            AnswerDialog(Sub() Click(screen, "btnLoadFile"), ChooseFile(IO.Path.Combine(folder, "bad.txt")), Reply("OK", shown))
            Assert.Equal("The file could not be loaded.", shown.Last())
            Assert.Equal("SEVEN", Find(Of TextBox)(screen, "skc07").Text)
        Finally
            screen.Dispose()
            Environment.SetEnvironmentVariable("CHARACTERRECOGNITION_DATA", Nothing)
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub FieldsKeepTheirOwnSlotsAndTheMonthTableStartsAtMonthOne()
        ' Two month fields, a year field and an hour field are flagged on, each with different
        ' strings, to show that every field has its own slots and its own slot count.
        Dim screen As NormalForm = Open("normal", "flagMonth1 = 1", "flagMonth2 = 1", "flagYear1 = 1", "flagHour1 = 1",
                                        "stringMonth1_00 = M1", "stringMonth2_00 = M2", "stringYear1_00 = Y0", "stringYear1_01 = Y1")
        Try
            ShowTab(screen, 6)
            ' Every field reuses the same skc00 text box; clicking a field's radio button only
            ' swaps its contents.
            Dim slot0 As TextBox = Find(Of TextBox)(screen, "skc00")
            Click(screen, "rbMonth2")
            Assert.Equal({"01:", "M2"}, {Find(Of Label)(screen, "lblc00").Text, slot0.Text})
            ' X2 is typed while Month field 2 is shown. After switching to Month field 1 the box
            ' shows M1, so the edit stayed with Month 2.
            slot0.Text = "X2"
            Click(screen, "rbMonth1")
            Assert.Equal("M1", slot0.Text)
            Click(screen, "rbYear1")
            ' The year table runs from 00: to 99:, giving one hundred slots.
            Assert.Equal({"00:", "Y0", "99:"}, {Find(Of Label)(screen, "lblc00").Text, slot0.Text, Find(Of Label)(screen, "lblc99").Text})
            Click(screen, "rbHour1")
            ' The hour table shows slot 23 and hides slot 24, covering 00 to 23.
            Assert.Equal({True, False}, {Find(Of Label)(screen, "lblc23").Visible, Find(Of Label)(screen, "lblc24").Visible})
            Click(screen, "rbMonth2")
            Assert.Equal("X2", slot0.Text)
            ' Each field keeps its own values. stringHour1_00 was never typed and stays "".
            Assert.Equal({"M1", "X2", "Y0", "Y1", ""}, {S("stringMonth1_00"), S("stringMonth2_00"), S("stringYear1_00"), S("stringYear1_01"), S("stringHour1_00")})
        Finally
            screen.Dispose()
        End Try
    End Sub
End Class
