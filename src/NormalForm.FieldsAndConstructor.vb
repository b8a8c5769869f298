' Declares NormalForm's state fields plus construction and disposal for this ProcItemForm
' subclass.
Imports ProcItemForm
Imports FZ_CustomControl
Imports PanDAForm.DEF_Common
Imports PanDASystem.Result

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'Windows フォーム デザイナーで必要です。

    Private stopSetting As Boolean = False
    ''' <summary>
    ''' VB declares upper bounds, so both arrays hold MAX_CHARACTER slots, indexed 0 to
    ''' MAX_CHARACTER - 1.
    ''' </summary>
    Private chkEnableDBList(MAX_CHARACTER - 1) As CheckBoxEx
    Private menuIndexList(MAX_CHARACTER - 1) As MenuItem
    Private index As Integer = 0
    Private listProcessFlag As Boolean = False
    Private _updateFlag As Integer = 0
    Private activateFlag As Integer = 0
    Private _dicUnitNo As Integer = 0
    Private _refUnitNo As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on explicit disposal, and only when the designer created
        ' it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup runs in every case.
        MyBase.Dispose(disposing)
    End Sub

End Class
