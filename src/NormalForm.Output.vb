' Enables the RS-232C and Ethernet radio buttons only when the unit data's output flag equals 1,
' and re-checks this whenever the output flag checkbox changes state.
Option Explicit On
Option Strict On

Imports System.Drawing.Imaging

Imports FZ_CustomControl
Imports ProcItemForm
Imports UI_Common
Imports CASS_Common
Imports CASS_BasicClasses

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region "Sub"
    ''' <summary>
    ''' フラグを更新
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateOutputFlag()
        ' Any value other than exactly 1, such as 0 or 2, disables both buttons.
        If CInt(UnitDataN("outputFlag")) = 1 Then
            Me.rdoRS232C.Enabled = True
            Me.rdoEthernet.Enabled = True
        Else
            Me.rdoRS232C.Enabled = False
            Me.rdoEthernet.Enabled = False
        End If
    End Sub
#End Region

#Region "Event"

    ''' <summary>
    ''' 出力フラグの変更イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkOutputFlag_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkOutputFlag.CheckStateChanged
        ' The state comes from UnitDataN rather than from the checkbox itself, so the buttons
        ' follow whatever value it holds when this event fires.
        UpdateOutputFlag()
    End Sub


#End Region
 
End Class
