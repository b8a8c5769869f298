' Handlers in this part keep per-line date settings and per-field code strings in the UnitDataN
' and UnitDataS stores in step with the form's controls. Four radio buttons, rdoLineNo0 to
' rdoLineNo3, choose the line slot, and each numeric setting is written under its key with that
' digit appended. A second set of radio buttons picks a time field, and LabelChange then relabels,
' shows or hides, and fills the numbered labels and soft keyboards in pnlDetailString for that
' field's range. CodeChanged writes keyboard edits back, except while LabelChange has stopSetting
' raised. Check-box changes, file load and file save all end with FlagRefresh followed by
' CodeRefresh, so that flags read from the store set which field buttons are enabled before the
' code list is rebuilt.
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    ''' <summary>
    ''' The value goes to the TermYear key of whichever line button is checked, for example
    ''' TermYear2 when rdoLineNo2 is checked; if no line button is checked, nothing is stored.
    ''' </summary>
    Private Sub vsTermYear_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsTermYear.ValueChanged
        If rdoLineNo0.Checked Then
            UnitDataN("TermYear0") = vsTermYear.Value

        ElseIf rdoLineNo1.Checked Then
            UnitDataN("TermYear1") = vsTermYear.Value

        ElseIf rdoLineNo2.Checked Then
            UnitDataN("TermYear2") = vsTermYear.Value

        ElseIf rdoLineNo3.Checked Then
            UnitDataN("TermYear3") = vsTermYear.Value

        End If
    End Sub

    ''' <summary>
    ''' Same line-slot rule as the year handler, writing TermMonth0 to TermMonth3.
    ''' </summary>
    Private Sub vsTermMonth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsTermMonth.ValueChanged
        If rdoLineNo0.Checked Then
            UnitDataN("TermMonth0") = vsTermMonth.Value

        ElseIf rdoLineNo1.Checked Then
            UnitDataN("TermMonth1") = vsTermMonth.Value

        ElseIf rdoLineNo2.Checked Then
            UnitDataN("TermMonth2") = vsTermMonth.Value

        ElseIf rdoLineNo3.Checked Then
            UnitDataN("TermMonth3") = vsTermMonth.Value

        End If
    End Sub

    ''' <summary>
    ''' Same line-slot rule, writing TermDay0 to TermDay3.
    ''' </summary>
    Private Sub vsTermDay_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsTermDay.ValueChanged
        If rdoLineNo0.Checked Then
            UnitDataN("TermDay0") = vsTermDay.Value

        ElseIf rdoLineNo1.Checked Then
            UnitDataN("TermDay1") = vsTermDay.Value

        ElseIf rdoLineNo2.Checked Then
            UnitDataN("TermDay2") = vsTermDay.Value

        ElseIf rdoLineNo3.Checked Then
            UnitDataN("TermDay3") = vsTermDay.Value

        End If
    End Sub

    ''' <summary>
    ''' ptn starts at -1 to mean that neither option is checked. CheckedChanged fires both on the
    ''' button being cleared and on the one being set, so a firing in which neither is checked
    ''' stores nothing, and any firing in which one is checked stores its current state.
    ''' </summary>
    Private Sub rbZero_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbZero0.CheckedChanged, rbZero1.CheckedChanged
        Dim ptn As Double = -1
        If rbZero0.Checked Then
            ptn = 0
        ElseIf rbZero1.Checked Then
            ptn = 1
        End If
        If ptn > -1 Then
            If rdoLineNo0.Checked Then
                UnitDataN("zeroSuppress0") = ptn

            ElseIf rdoLineNo1.Checked Then
                UnitDataN("zeroSuppress1") = ptn

            ElseIf rdoLineNo2.Checked Then
                UnitDataN("zeroSuppress2") = ptn

            ElseIf rdoLineNo3.Checked Then
                UnitDataN("zeroSuppress3") = ptn
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the zero-suppress handler, storing 0 or 1 under orderMonthDay plus the line
    ''' digit.
    ''' </summary>
    Private Sub rbOrder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOrder0.CheckedChanged, rbOrder1.CheckedChanged
        Dim ptn As Double = -1
        If rbOrder0.Checked Then
            ptn = 0
        ElseIf rbOrder1.Checked Then
            ptn = 1
        End If
        If ptn > -1 Then
            If rdoLineNo0.Checked Then
                UnitDataN("orderMonthDay0") = ptn

            ElseIf rdoLineNo1.Checked Then
                UnitDataN("orderMonthDay1") = ptn

            ElseIf rdoLineNo2.Checked Then
                UnitDataN("orderMonthDay2") = ptn

            ElseIf rdoLineNo3.Checked Then
                UnitDataN("orderMonthDay3") = ptn
            End If
        End If
    End Sub

    ''' <summary>
    ''' Three options map to 0, 1 and 2 under adjustMonthEnd plus the line digit; -1 again marks the
    ''' moment when no option is checked.
    ''' </summary>
    Private Sub rbAdjust_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAdjust2.CheckedChanged, rbAdjust1.CheckedChanged, rbAdjust0.CheckedChanged
        Dim ptn As Double = -1
        If rbAdjust0.Checked Then
            ptn = 0
        ElseIf rbAdjust1.Checked Then
            ptn = 1
        ElseIf rbAdjust2.Checked Then
            ptn = 2
        End If
        If ptn > -1 Then
            If rdoLineNo0.Checked Then
                UnitDataN("adjustMonthEnd0") = ptn

            ElseIf rdoLineNo1.Checked Then
                UnitDataN("adjustMonthEnd1") = ptn

            ElseIf rdoLineNo2.Checked Then
                UnitDataN("adjustMonthEnd2") = ptn

            ElseIf rdoLineNo3.Checked Then
                UnitDataN("adjustMonthEnd3") = ptn
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same line-slot rule, writing firstYearJpnEra0 to firstYearJpnEra3.
    ''' </summary>
    Private Sub vsFirstYearJpnEra_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsFirstYearJpnEra.ValueChanged
        If rdoLineNo0.Checked Then
            UnitDataN("firstYearJpnEra0") = vsFirstYearJpnEra.Value

        ElseIf rdoLineNo1.Checked Then
            UnitDataN("firstYearJpnEra1") = vsFirstYearJpnEra.Value

        ElseIf rdoLineNo2.Checked Then
            UnitDataN("firstYearJpnEra2") = vsFirstYearJpnEra.Value

        ElseIf rdoLineNo3.Checked Then
            UnitDataN("firstYearJpnEra3") = vsFirstYearJpnEra.Value

        End If
    End Sub

    ''' <summary>
    ''' Only the button becoming checked rebuilds the list, so clearing the previous button does no
    ''' work. Year fields use offset 0 and max 99; the other handlers use 1 to 12 for month, 1 to 31
    ''' for day, 0 to 23 for hour and 0 to 59 for minute.
    ''' </summary>
    Private Sub rbYear1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbYear1.CheckedChanged
        If rbYear1.Checked Then
            LabelChange(0, 99, "stringYear1")
        End If
    End Sub
    Private Sub rbYear2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbYear2.CheckedChanged
        If rbYear2.Checked Then
            LabelChange(0, 99, "stringYear2")
        End If
    End Sub
    Private Sub rbMonth1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMonth1.CheckedChanged
        If rbMonth1.Checked Then
            LabelChange(1, 12, "stringMonth1")
        End If
    End Sub
    Private Sub rbMonth2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMonth2.CheckedChanged
        If rbMonth2.Checked Then
            LabelChange(1, 12, "stringMonth2")
        End If
    End Sub
    Private Sub rbDay1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDay1.CheckedChanged
        If rbDay1.Checked Then
            LabelChange(1, 31, "stringDay1")
        End If
    End Sub
    Private Sub rbDay2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDay2.CheckedChanged
        If rbDay2.Checked Then
            LabelChange(1, 31, "stringDay2")
        End If
    End Sub
    Private Sub rbHour1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHour1.CheckedChanged
        If rbHour1.Checked Then
            LabelChange(0, 23, "stringHour1")
        End If
    End Sub
    Private Sub rbHour2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHour2.CheckedChanged
        If rbHour2.Checked Then
            LabelChange(0, 23, "stringHour2")
        End If
    End Sub
    Private Sub rbMinute1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMinute1.CheckedChanged
        If rbMinute1.Checked Then
            LabelChange(0, 59, "stringMinute1")
        End If
    End Sub
    Private Sub rbMinute2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMinute2.CheckedChanged
        If rbMinute2.Checked Then
            LabelChange(0, 59, "stringMinute2")
        End If
    End Sub

    ''' <summary>
    ''' Relabels the panel for one field: each label or keyboard shows its two-digit name number
    ''' plus offset, and is hidden when that sum exceeds max. For example, with offset 1 and max 12,
    ''' lblc00 reads "01:", lblc11 reads "12:", and lblc12 (13) is hidden. Every control in the
    ''' panel must have a name of at least four characters for the Substring checks.
    ''' </summary>
    Private Sub LabelChange(ByVal offset As Integer, ByVal max As Integer, ByVal ident As String)
        Dim name As String = ""

        SuspendLayout()

        ' CodeChanged exits at once while stopSetting is True, so the strings pushed into the
        ' keyboards below are not written back to the store.
        stopSetting = True

        Dim ctl1 As Control
        Dim rb As FZ_CustomControl.RadioButtonEx
        ' Takes the Text of the first checked rb control in panel order as the caption prefix for
        ' every keyboard; if none is checked, the prefix stays empty.
        For Each ctl1 In pnlDetailString.Controls
            If (ctl1.Name.Substring(0, 2) = "rb") Then ' ラジオボタンを取得して名前確認
                rb = ctl1
                If rb.Checked Then
                    name = rb.Text
                    Exit For
                End If
            End If
        Next

        Dim ctl2 As Control
        Dim lblc As FZ_CustomControl.LabelEx
        Dim sk As FZ_CustomControl.SoftKeyboard

        For Each ctl2 In pnlDetailString.Controls
            If (ctl2.Name.Substring(0, 4) = "lblc") Then ' ラベルを取得して番号確認
                lblc = ctl2
                ' Characters 4 and 5 of the name are the slot number, so "lblc07" gives 7.
                Dim No As Integer = Integer.Parse(lblc.Name.Substring(4, 2))
                If (No + offset) <= max Then ' max以下なら許可
                    ' Values below 10 get a leading "0", so every label is two digits wide.
                    If (No + offset) < 10 Then
                        lblc.Text = "0" & (No + offset).ToString & ":"  ' 01~09
                    Else
                        lblc.Text = (No + offset).ToString & ":"        ' 10~
                    End If
                    lblc.Visible = True
                Else
                    lblc.Visible = False ' max超過のラベルを不許可
                End If
            End If
            If (ctl2.Name.Substring(0, 3) = "skc") Then
                sk = ctl2
                Dim No As Integer = Integer.Parse(sk.Name.Substring(3, 2))
                If (No + offset) <= max Then ' max以下なら許可

                    ' operateStringNo must be set before UnitDataS(ident) is read, so that the
                    ' store returns the string for this keyboard's number.
                    UnitDataN("operateStringNo") = No ' 辞書の操作対象文字列No指定
                    sk.TextString = UnitDataS(ident)

                    ' 前から見ていって最初にヒットしたrbのラベルテキストをコピー
                    sk.Caption = name & " " & (Integer.Parse(sk.Name.Substring(3, 2)) + offset).ToString("00")

                    ' DataIdent uses the raw slot number without the offset, e.g.
                    ' "stringMonth1_00" for skc00, even though its caption shows 01.
                    sk.DataIdent = ident & "_" & No.ToString("00")
                    sk.DataType = FZ_CustomControl.DATATYPE.SKDATASTRING
                    sk.Visible = True
                Else
                    sk.Visible = False ' max超過のソフトキーボードを不許可
                End If
            End If
        Next

        ' Lowered only after every keyboard is filled, so later user edits reach CodeChanged
        ' again.
        stopSetting = False

        ' Pairs with SuspendLayout above, so the panel lays out once after all the visibility
        ' changes.
        ResumeLayout()

    End Sub

    ''' <summary>
    ''' The sender must be a SoftKeyboard named "skc" plus two digits. The slot number is stored in
    ''' operateStringNo, then the text is written under the key of the currently checked field
    ''' button, not under the keyboard's DataIdent.
    ''' </summary>
    Private Sub CodeChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' どっかの値がかわた

        If stopSetting Then Exit Sub

        ' 変わったやつを検索
        Dim sk As FZ_CustomControl.SoftKeyboard = sender
        ' The same name parse as in LabelChange, so "skc05" addresses string number 5 of the
        ' checked field.
        Dim No As Integer = Integer.Parse(sk.Name.Substring(3, 2))
        UnitDataN("operateStringNo") = No
        If rbYear1.Checked Then
            UnitDataS("stringYear1") = sk.TextString
        ElseIf rbYear2.Checked Then
            UnitDataS("stringYear2") = sk.TextString
        ElseIf rbMonth1.Checked Then
            UnitDataS("stringMonth1") = sk.TextString
        ElseIf rbMonth2.Checked Then
            UnitDataS("stringMonth2") = sk.TextString
        ElseIf rbDay1.Checked Then
            UnitDataS("stringDay1") = sk.TextString
        ElseIf rbDay2.Checked Then
            UnitDataS("stringDay2") = sk.TextString
        ElseIf rbHour1.Checked Then
            UnitDataS("stringHour1") = sk.TextString
        ElseIf rbHour2.Checked Then
            UnitDataS("stringHour2") = sk.TextString
        ElseIf rbMinute1.Checked Then
            UnitDataS("stringMinute1") = sk.TextString
        ElseIf rbMinute2.Checked Then
            UnitDataS("stringMinute2") = sk.TextString
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the list for whichever field button is checked, using the same ranges as the
    ''' individual handlers; if none is checked, the panel is left as it is.
    ''' </summary>
    Private Sub CodeRefresh()
        If rbYear1.Checked Then
            LabelChange(0, 99, "stringYear1")
        ElseIf rbYear2.Checked Then
            LabelChange(0, 99, "stringYear2")
        ElseIf rbMonth1.Checked Then
            LabelChange(1, 12, "stringMonth1")
        ElseIf rbMonth2.Checked Then
            LabelChange(1, 12, "stringMonth2")
        ElseIf rbDay1.Checked Then
            LabelChange(1, 31, "stringDay1")
        ElseIf rbDay2.Checked Then
            LabelChange(1, 31, "stringDay2")
        ElseIf rbHour1.Checked Then
            LabelChange(0, 23, "stringHour1")
        ElseIf rbHour2.Checked Then
            LabelChange(0, 23, "stringHour2")
        ElseIf rbMinute1.Checked Then
            LabelChange(0, 59, "stringMinute1")
        ElseIf rbMinute2.Checked Then
            LabelChange(0, 59, "stringMinute2")
        End If

    End Sub


    ''' <summary>
    ''' A flag counts as on only when its stored value equals 1; any other value clears the box.
    ''' </summary>
    Private Sub FlagRefresh()

        ' Changing a box here raises CheckStateChanged, which runs FlagRefresh and CodeRefresh
        ' again; the nesting stops once every box matches its flag, because assigning an unchanged
        ' value raises no event.
        If UnitDataN("flagYear1") = 1 Then
            cbYear1.Checked = True
        Else
            cbYear1.Checked = False
        End If

        If UnitDataN("flagYear2") = 1 Then
            cbYear2.Checked = True
        Else
            cbYear2.Checked = False
        End If

        If UnitDataN("flagMonth1") = 1 Then
            cbMonth1.Checked = True
        Else
            cbMonth1.Checked = False
        End If

        If UnitDataN("flagMonth2") = 1 Then
            cbMonth2.Checked = True
        Else
            cbMonth2.Checked = False
        End If

        If UnitDataN("flagDay1") = 1 Then
            cbDay1.Checked = True
        Else
            cbDay1.Checked = False
        End If

        If UnitDataN("flagDay2") = 1 Then
            cbDay2.Checked = True
        Else
            cbDay2.Checked = False
        End If

        If UnitDataN("flagHour1") = 1 Then
            cbHour1.Checked = True
        Else
            cbHour1.Checked = False
        End If

        If UnitDataN("flagHour2") = 1 Then
            cbHour2.Checked = True
        Else
            cbHour2.Checked = False
        End If

        If UnitDataN("flagMinute1") = 1 Then
            cbMinute1.Checked = True
        Else
            cbMinute1.Checked = False
        End If

        If UnitDataN("flagMinute2") = 1 Then
            cbMinute2.Checked = True
        Else
            cbMinute2.Checked = False
        End If

        ' Each field's radio buttons are enabled only while their check box is ticked, so a
        ' disabled field cannot be chosen for editing.
        rbYear1.Enabled = cbYear1.Checked
        rbYear2.Enabled = cbYear2.Checked

        rbMonth1.Enabled = cbMonth1.Checked
        rbMonth2.Enabled = cbMonth2.Checked

        rbDay1.Enabled = cbDay1.Checked
        rbDay2.Enabled = cbDay2.Checked

        rbHour1.Enabled = cbHour1.Checked
        rbHour2.Enabled = cbHour2.Checked

        rbMinute1.Enabled = cbMinute1.Checked
        rbMinute2.Enabled = cbMinute2.Checked

    End Sub

    ''' <summary>
    ''' FlagRefresh must run first so that the button enable states are current before CodeRefresh
    ''' picks the checked field.
    ''' </summary>
    Private Sub cb_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbMinute2.CheckStateChanged, cbMinute1.CheckStateChanged, cbHour2.CheckStateChanged, cbHour1.CheckStateChanged, cbDay2.CheckStateChanged, cbDay1.CheckStateChanged, cbMonth2.CheckStateChanged, cbMonth1.CheckStateChanged, cbYear2.CheckStateChanged, cbYear1.CheckStateChanged
        FlagRefresh()
        CodeRefresh()
    End Sub


    ''' <summary>
    ''' Opens a file chooser over the data path, RAM disk and USB memory, and passes the chosen path
    ''' to SetUnitData with the "loadfile" command.
    ''' </summary>
    Private Sub btnLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadFile.Click
        Dim FileExplr As New FZ_CustomControl.FileExplorer
        FileExplr.Filter = GetText("FileFilter")
        FileExplr.FilterIndex = 0                     ' Txtファイル

        FileExplr.ModeOpen = True           ' ファイルを開く
        FileExplr.IsImage = False           ' ファイルを読み込む
        FileExplr.IsLocalPC = True          ' ローカルPC参照ボタン表示
        FileExplr.IsMem = True              ' RAMDISK参照ボタン表示
        FileExplr.IsUSBMemory = True        ' USBメモリ参照ボタン表示
        FileExplr.ExSupportFolder = {"RAMDISK"}    ' RAMDISK
        FileExplr.RootFolder = FZ_FormBase.FZ_FormBase.GetFzPath(FZ_FormBase.FZ_FormBase.FzPathKind.FZ_DATA_PATH)
        FileExplr.SelectedFile = ""         ' 選択ファイル初期化

        If (FileExplr.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            'ファイル読み込み/検査
            Dim LoadResult As Integer = 0

            If FileExplr.RootFolder.Substring(FileExplr.RootFolder.Length - 1, 1) = "\" Then
                ' The full path is SelectedFolder, a backslash and SelectedFile.
                LoadResult = SetUnitData("loadfile", FileExplr.SelectedFolder & "\" & FileExplr.SelectedFile)
            Else
                LoadResult = SetUnitData("loadfile", FileExplr.SelectedFolder & "\" & FileExplr.SelectedFile)
            End If

            ' A nonzero result counts as True here and is reported as a load failure; zero means
            ' success.
            If LoadResult Then
                FZ_CustomControl.MessageDialog.Show(GetText("FailedLoadFile"), GetText("MsgboxTitle"), MessageBoxButtons.OK)

            End If
        End If

        ' Disposed on every path, whether the dialog was cancelled, the load failed or the load
        ' succeeded.
        FileExplr.Dispose()

        ' Runs even after a cancel or failure, so the controls always show what the store now
        ' holds.
        FlagRefresh()
        CodeRefresh()

    End Sub

    ''' <summary>
    ''' Same chooser setup as loading, with "code.csv" offered as the default name, then a
    ''' "savefile" command to SetUnitData.
    ''' </summary>
    Private Sub btnSaveFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveFile.Click
        ' 検査用エクスプローラ設定
        Dim FileExplr As New FZ_CustomControl.FileExplorer
        FileExplr.Filter = GetText("FileFilter")
        FileExplr.FilterIndex = 0                   ' テキストファイル（*.txt）
        FileExplr.IsImage = False           ' 上書き保存されるのでプレビュー変換できない
        FileExplr.IsLocalPC = True          ' ローカルPC参照ボタン表示
        FileExplr.IsMem = True              ' RAMDISK参照ボタン表示
        FileExplr.IsUSBMemory = True        ' USBメモリ参照ボタン表示
        FileExplr.ExSupportFolder = {"RAMDISK"}    ' RAMDISK
        FileExplr.RootFolder = FZ_FormBase.FZ_FormBase.GetFzPath(FZ_FormBase.FZ_FormBase.FzPathKind.FZ_DATA_PATH)
        FileExplr.SelectedFile = "code.csv"               ' 選択ファイル初期化

        If (FileExplr.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            ' Built the same way as the load path: the folder, a backslash and the file name.
            Dim SavePath As String = FileExplr.SelectedFolder & "\" & FileExplr.SelectedFile

            ' 保存先に同一ファイル名があるかチェック(上書きしない場合はやめる)
            If FZ_FormBase.FZ_FormBase.IsExistFile(SavePath) Then
                ' Answering No disposes the chooser and returns at once, so this path skips the
                ' refresh below.
                If FZ_CustomControl.MessageDialog.Show(Chr(34) & SavePath & Chr(34) & GetText("OverwriteMessage1") & vbCrLf & GetText("OverwriteMessage2"), GetText("OverwriteTitle"), MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                    FileExplr.Dispose()
                    Exit Sub
                End If
            End If

            ' A nonzero return from SetUnitData is shown as a save failure.
            If SetUnitData("savefile", SavePath) Then
                FZ_CustomControl.MessageDialog.Show(GetText("FailedSaveFile"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
            End If
        End If

        FileExplr.Dispose()


        ' 日時のデータからフラグ復元
        ' 文字列データから実態復元
        FlagRefresh()
        ' Rebuilds the code list last, so it reflects the flags that FlagRefresh has just
        ' restored.
        CodeRefresh()

    End Sub

End Class
