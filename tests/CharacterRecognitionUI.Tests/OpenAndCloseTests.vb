Imports CharacterRecognition_UI

''' <summary>
''' Each test opens a real screen through Open, which loads BaseScene plus the given ident lines
''' into Controller and then shows the form, so the asserts check how stored values reach the
''' controls.
''' </summary>
Public Class OpenAndCloseTests
    <Fact>
    Public Sub NormalFormOpensWithListsCaptionsAndCounts()
        ' With dicScene = -1, the scene list starts at "Current scene", so the unit lists come
        ' from scene 0 and Dict C in scene 1 is left out.
        Dim screen As NormalForm = Open("normal", "characterNum0 = 7", "characterNum3 = 2", "dicScene = -1", "dicUnit = 3", "unitChoose = 4")
        Try
            Dim scenes As ComboBox = Find(Of ComboBox)(screen, "cmbDicScene")
            Assert.Equal({"Current scene", "0.Line A", "1.Line B"}, scenes.Items.Cast(Of String)().ToArray())
            ' Only dictionary units 1 and 3 appear in this list, and only the code units 2 and 4
            ' appear in the next one, each under "None".
            Assert.Equal({"None", "1.Dict A", "3.Dict B"}, Find(Of ComboBox)(screen, "cmbDicUnitNo").Items.Cast(Of String)().ToArray())
            Assert.Equal({"None", "2.Code", "4.Matrix"}, Find(Of ComboBox)(screen, "cmbUnitSet").Items.Cast(Of String)().ToArray())
            Assert.Equal("3.Dict B", Find(Of ComboBox)(screen, "cmbDicUnitNo").Text)
            Assert.Equal("4.Matrix", Find(Of ComboBox)(screen, "cmbUnitSet").Text)
            ' This checks that dicUnit is still 3 after the form has opened.
            Assert.Equal(3.0, N("dicUnit"))
            Assert.Equal("Measurement", Find(Of TabControl)(screen, "tcNormal").TabPages(1).Text)
            Assert.Equal("Detail settings", Find(Of Button)(screen, "btnDetailSetParams").Text)
            Assert.Equal("Character colour", Find(Of Label)(screen, "lblCharacterColor").Text)
            Assert.Equal("Line 1", Find(Of RadioButton)(screen, "rdoLineNo0").Text)
            Assert.Equal("Generate verify string", Find(Of ComboBox)(screen, "cmbVerifyFormatMode").Items(0))
            ' Label n shows characterNumN as it is stored, so 7 and 2 appear here and the other
            ' counts are not set.
            Assert.Equal("7", Find(Of Label)(screen, "lblCharaCount0Val").Text)
            Assert.Equal("2", Find(Of Label)(screen, "lblCharaCount3Val").Text)
        Finally
            screen.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub OkAndCancelCloseWithTheirResults()
        Dim screen As NormalForm = Open("normal")
        Find(Of Button)(screen, "btnOK").PerformClick()
        Assert.Equal(DialogResult.OK, screen.DialogResult)
        Assert.False(screen.Visible)
        screen.Dispose()
        ' The first screen was disposed, so Cancel needs a fresh one.
        screen = Open("normal")
        Find(Of Button)(screen, "btnCancel").PerformClick()
        Assert.Equal(DialogResult.Cancel, screen.DialogResult)
        screen.Dispose()
    End Sub

    <Fact>
    Public Sub NonstopFormOpensWithStoredValuesAndLayout()
        Dim screen As NonstopForm = Open("nonstop", "judgeScore = 70", "upperCharacterCount1 = 9",
                                         "compareString2 = AB", "lowerScore5 = 44", "checkMode = 2", "checkSet = 1", "chkChoose2 = 1")
        Try
            Assert.Equal(70.0, Find(Of FZ_CustomControl.ValueSetControl)(screen, "valJudgeScore").Value)
            Assert.Equal("Cancel", Find(Of Button)(screen, "btnCancel").Text)
            Assert.Equal(9.0, Find(Of FZ_CustomControl.LimitBox)(screen, "limCharaCount1").UppValue)
            Assert.Equal("AB", Find(Of TextBox)(screen, "txtCompareString2").Text)
            ' Row 5 of listParam shows lowerScore5 in its second column.
            Assert.Equal("44", Find(Of ListView)(screen, "listParam").Items(5).SubItems(1).Text)
            ' These group visibilities are what checkMode = 2 and checkSet = 1 are expected to
            ' produce.
            Assert.False(Find(Of Control)(screen, "grpCharaCount").Visible)
            Assert.True(Find(Of Control)(screen, "grpUnitSetting").Visible)
            Assert.False(Find(Of Control)(screen, "grpCompare").Visible)
            ' Only chkChoose2 is set, so only the second compare limit is enabled.
            Assert.True(Find(Of Control)(screen, "LimCompare2").Enabled)
            Assert.False(Find(Of Control)(screen, "LimCompare1").Enabled)
        Finally
            screen.Dispose()
        End Try
    End Sub
End Class
