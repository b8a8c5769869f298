' Sets up a settings dialog. On load it links the image window to the figure control and the tab
' strip to the tab control, fills the scene and unit lists, refreshes each settings group, and
' resets paging and line selection to their first values. OK and Cancel set the dialog result and
' close the form. On each tab change, the shared OK and Cancel buttons, the image window and its
' tool strip move onto the selected page. The image window's sub number is then chosen from the
' tab index and that tab's options, with shared state kept in UnitDataN under keys such as
' "pageNo" and "operateLineNo".
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    Private Sub NormalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.imgMain.magnification = -1
        Me.imgMain.subNo = SUBNO_COMMON
        imgMain.unitNo = Me.unitNo
        figMain.FigureMax = 1
        figMain.ImageWindow = imgMain
        InitControl()
        tsbNormal.TabControl = tcNormal
        Dim typeCategory(0) As Integer
        Dim unitNo As Integer
        GetUnitFigure(0, unitNo, typeCategory)
        If (typeCategory(0) And &HFFFF0000) = 0 Then
        End If
        UpdateSceneList(Me.cmbDicScene)
        ' The unit list is built for the scene number stored under "dicScene", so the scene list
        ' is filled first.
        UpdateUnitList(CInt(Me.UnitDataN("dicScene")), Me.cmbDicUnitNo)
        UpdateUnitList2(Me.cmbUnitSet)
        SetUnitIndex(Me.cmbDicUnitNo)
        SetUnitIndex2(Me.cmbUnitSet)
        RefreshListParam()
        UpdateMaxWidthSet()
        UpdateCheckMode()
        UpdateRespectiveSetting()
        UpdateOutputFlag()
        ' Paging starts at page 1, so both backward buttons are disabled. Page and line state are
        ' written to UnitDataN and to the matching controls so the two agree.
        UnitDataN("pageNo") = 1
        numPageNo.Value = 1
        btnLL.Enabled = False
        btnL.Enabled = False
        UnitDataN("operateLineNo") = 0
        rdoLineNo0.Checked = True
        UpdateDateVerifiSetting()
        UpdateMeasureData()
    End Sub
    '
    '「OK」ボタンがクリックされた場合の処理
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    '
    '「キャンセル」ボタンがクリックされた場合の処理
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    '
    'タブが切り替わった場合の処理
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        Dim SelectedIndex As Integer
        SelectedIndex = Me.tcNormal.SelectedIndex
        If SelectedIndex >= 0 Then
            ' A control has only one parent, so adding the shared buttons here takes them off the
            ' previously selected page. One set of buttons and one image window then serves every
            ' tab.
            Me.tcNormal.TabPages(SelectedIndex).Controls.Add(Me.btnOK)
            Me.tcNormal.TabPages(SelectedIndex).Controls.Add(Me.btnCancel)
            ' Tab 6 gets no image window or tool strip, and its branch below leaves subNo
            ' unchanged.
            If SelectedIndex <> 6 Then
                Me.tcNormal.TabPages(SelectedIndex).Controls.Add(Me.imgMain)
                Me.tcNormal.TabPages(SelectedIndex).Controls.Add(Me.imgMainToolStrip)
            End If
        End If
        If SelectedIndex = 0 Then
            imgMain.subNo = SUBNO_COMMON
        ElseIf SelectedIndex = 1 Then
            ' The check box chooses between two sub numbers for this tab's image.
            If Me.chkDispBinImage.Checked Then
                imgMain.subNo = &H2E30
            Else
                imgMain.subNo = &H2D30
            End If
        ElseIf SelectedIndex = 2 Then
            imgMain.subNo = &H3310
        ElseIf SelectedIndex = 3 Then
            If Me.chkDispDictRef.Checked Then
                ' Only pages 1 to 5 have a sub number, so any other page value leaves subNo as it
                ' was.
                Select Case Me.numPageNo.Value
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
            Else
                imgMain.subNo = &H3310
            End If
        ElseIf SelectedIndex = 4 Then
            imgMain.subNo = SUBNO_COMMON
            ' A value of -1 in "dicUnit" disables measurement registration and hides its message.
            ' Any other value enables the button and shows the message.
            Me.btnMeasDicRegist.Enabled = (Me.UnitDataN("dicUnit") <> -1)
            Me.btnRegister.Enabled = False
            Me.lblMessage.Visible = (Me.UnitDataN("dicUnit") <> -1)
            Me.lblMessage2.Visible = False
        ElseIf SelectedIndex = 5 Then
            imgMain.subNo = SUBNO_COMMON
            ' The checked radio button is stored as operateLineNo 0 to 3, falling back to 0 when
            ' none is checked, before UpdateDateVerifiSetting runs.
            If Me.rdoLineNo0.Checked = True Then
                Me.UnitDataN("operateLineNo") = 0
            ElseIf Me.rdoLineNo1.Checked = True Then
                Me.UnitDataN("operateLineNo") = 1
            ElseIf Me.rdoLineNo2.Checked = True Then
                Me.UnitDataN("operateLineNo") = 2
            ElseIf Me.rdoLineNo3.Checked = True Then
                Me.UnitDataN("operateLineNo") = 3
            Else
                Me.UnitDataN("operateLineNo") = 0
            End If
            UpdateDateVerifiSetting()
        ElseIf SelectedIndex = 6 Then
            FlagRefresh()
        ElseIf SelectedIndex = 7 Then
            imgMain.subNo = SUBNO_COMMON
        End If
    End Sub
End Class
