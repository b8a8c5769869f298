' Declares the fields and disposal logic of a Windows Forms dialog as designer-generated partial
' code. It holds one text box, one label and many image buttons whose names group them as digits
' (N), letters (A), symbols (S), D-prefixed sets and F-prefixed editing and OK/Cancel keys.
' Dispose releases the designer's component container before the base Form cleans up its window
' and child controls. A private field keeps a reference to the ProcItemForm screen that opens this
' dialog.
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExpressionForm
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed objects are released only when disposing is True, meaning the call came from
        ' Dispose() and not from a finalizer. In the finalizer case, referenced objects may
        ' already be finalized. The Nothing check covers forms that never needed a component
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both cases so the Form base class can release its window handle and dispose the
        ' controls in its Controls collection. Skipping it would leak those resources.
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared elsewhere with Handles clauses attach automatically, and
    ''' they re-attach if the field is assigned a new instance. Friend makes each control reachable
    ''' from any code in the same assembly. Layout and tab order come from control properties, not
    ''' from the order of these declarations.
    ''' </summary>
    Friend WithEvents btnDid2 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDim2 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDiy2 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDid1 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDim1 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDiy1 As FZ_CustomControl.ImageButton
    ''' <summary>
    ''' This is the only text-entry control among the fields; every other field here is an
    ''' ImageButton apart from one label.
    ''' </summary>
    Friend WithEvents txtString As FZ_CustomControl.TextBoxEx
    Friend WithEvents btnFCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnFOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnDen2 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDer2 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDed2 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDem2 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDey2 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDen1 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDer1 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDed1 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDem1 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDey1 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDvmm As FZ_CustomControl.ImageButton
    Friend WithEvents btnDvhh As FZ_CustomControl.ImageButton
    Friend WithEvents btnDvdd As FZ_CustomControl.ImageButton
    Friend WithEvents btnDvyyyy As FZ_CustomControl.ImageButton
    Friend WithEvents btnDvyy As FZ_CustomControl.ImageButton
    Friend WithEvents btnDmnn As FZ_CustomControl.ImageButton
    Friend WithEvents btnDmdd As FZ_CustomControl.ImageButton
    Friend WithEvents btnDmMM As FZ_CustomControl.ImageButton
    Friend WithEvents btnDmrr As FZ_CustomControl.ImageButton
    Friend WithEvents btnDmhh As FZ_CustomControl.ImageButton
    Friend WithEvents btnDmyyyy As FZ_CustomControl.ImageButton
    Friend WithEvents btnDmyy As FZ_CustomControl.ImageButton
    ''' <summary>
    ''' This group shares the F prefix with the OK and Cancel buttons above it. Each is a separate
    ''' field, so each needs its own handler or Handles entry to respond to clicks.
    ''' </summary>
    Friend WithEvents btnFClear As FZ_CustomControl.ImageButton
    Friend WithEvents btnFDEL As FZ_CustomControl.ImageButton
    Friend WithEvents btnFBS As FZ_CustomControl.ImageButton
    Friend WithEvents btnFRight As FZ_CustomControl.ImageButton
    Friend WithEvents btnFLeft As FZ_CustomControl.ImageButton
    ''' <summary>
    ''' These symbol buttons are spelled as declared, for example Conma and Slush. Any handler that
    ''' names them in a Handles clause must use these exact spellings.
    ''' </summary>
    Friend WithEvents btnSDoll As FZ_CustomControl.ImageButton
    Friend WithEvents btnSAstarisk As FZ_CustomControl.ImageButton
    Friend WithEvents btnSSlush As FZ_CustomControl.ImageButton
    Friend WithEvents btnSColon As FZ_CustomControl.ImageButton
    Friend WithEvents btnSConma As FZ_CustomControl.ImageButton
    Friend WithEvents btnSMinus As FZ_CustomControl.ImageButton
    Friend WithEvents btnSSingle As FZ_CustomControl.ImageButton
    Friend WithEvents btnAZ As FZ_CustomControl.ImageButton
    Friend WithEvents btnAY As FZ_CustomControl.ImageButton
    Friend WithEvents btnAX As FZ_CustomControl.ImageButton
    Friend WithEvents btnAW As FZ_CustomControl.ImageButton
    Friend WithEvents btnAV As FZ_CustomControl.ImageButton
    Friend WithEvents btnAT As FZ_CustomControl.ImageButton
    Friend WithEvents btnAS As FZ_CustomControl.ImageButton
    Friend WithEvents btnAR As FZ_CustomControl.ImageButton
    Friend WithEvents btnAQ As FZ_CustomControl.ImageButton
    Friend WithEvents btnAP As FZ_CustomControl.ImageButton
    Friend WithEvents btnAO As FZ_CustomControl.ImageButton
    Friend WithEvents btnAN As FZ_CustomControl.ImageButton
    Friend WithEvents btnAM As FZ_CustomControl.ImageButton
    Friend WithEvents btnAL As FZ_CustomControl.ImageButton
    Friend WithEvents btnAJ As FZ_CustomControl.ImageButton
    Friend WithEvents btnAI As FZ_CustomControl.ImageButton
    Friend WithEvents btnAH As FZ_CustomControl.ImageButton
    Friend WithEvents btnAG As FZ_CustomControl.ImageButton
    Friend WithEvents btnAF As FZ_CustomControl.ImageButton
    Friend WithEvents btnAE As FZ_CustomControl.ImageButton
    Friend WithEvents btnAD As FZ_CustomControl.ImageButton
    Friend WithEvents btnAC As FZ_CustomControl.ImageButton
    Friend WithEvents btnAB As FZ_CustomControl.ImageButton
    ''' <summary>
    ''' The digit buttons run from N9 down to N1 here, and N0 is declared further down with the
    ''' later letter fields.
    ''' </summary>
    Friend WithEvents btnN9 As FZ_CustomControl.ImageButton
    Friend WithEvents btnN8 As FZ_CustomControl.ImageButton
    Friend WithEvents btnN7 As FZ_CustomControl.ImageButton
    Friend WithEvents btnN6 As FZ_CustomControl.ImageButton
    Friend WithEvents btnN5 As FZ_CustomControl.ImageButton
    Friend WithEvents btnN4 As FZ_CustomControl.ImageButton
    Friend WithEvents btnN3 As FZ_CustomControl.ImageButton
    Friend WithEvents btnN2 As FZ_CustomControl.ImageButton
    Friend WithEvents btnN1 As FZ_CustomControl.ImageButton
    ''' <summary>
    ''' This is a LabelEx, not an ImageButton, so it has no click role like the surrounding key
    ''' fields.
    ''' </summary>
    Friend WithEvents lblStringTooLong As FZ_CustomControl.LabelEx
    Friend WithEvents btnAU As FZ_CustomControl.ImageButton
    Friend WithEvents btnAK As FZ_CustomControl.ImageButton
    Friend WithEvents btnAA As FZ_CustomControl.ImageButton
    Friend WithEvents btnN0 As FZ_CustomControl.ImageButton
    ''' <summary>
    ''' The bracket and plus buttons follow the same S prefix as the other symbol keys declared
    ''' earlier.
    ''' </summary>
    Friend WithEvents btnSBracketL As FZ_CustomControl.ImageButton
    Friend WithEvents btnSBracketR As FZ_CustomControl.ImageButton
    Friend WithEvents btnSPlus As FZ_CustomControl.ImageButton

    ''' <summary>
    ''' Dim at class level makes this field Private to ExpressionForm. The constructor sets it to the
    ''' screen that opened the dialog, whose texts the Load handler reads.
    ''' </summary>
    Dim ParentProcItem As ProcItemForm.ProcItemForm

End Class
