' A dialog for editing one string with on-screen buttons. Load takes captions from the parent
' form. It then wires each button whose name starts with btnN, btnA or btnS to insert its caption
' at the text box caret, and each btnD button to insert its caption followed by "#". Both insert
' handlers do nothing if isOverLength reports true or the box lacks focus, and afterwards they
' call txtString_TextChanged. Load and Paint keep focus in the box, and OK and Cancel set
' DialogResult and close.
Imports FZ_CustomControl
Imports ProcItemForm

Partial Public Class ExpressionForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the parent form, which Load later asks for the localized title and captions through
    ''' GetText.
    ''' </summary>
    Sub New(ByVal ParentForm As ProcItemForm.ProcItemForm)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ParentProcItem = ParentForm
    End Sub

    Public StringMax As Int16 = 32

#Region "Form Event"
    Private Sub ExpressionForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim aCtrl As Control

        Me.Text = ParentProcItem.GetText("dialogTitle")
        btnFCancel.Text = ParentProcItem.GetText("CANCEL")
        lblStringTooLong.Text = ParentProcItem.GetText("KEY_TOOLONG")

        ' Only the form's direct child controls are scanned, so buttons placed inside containers
        ' get no handler here.
        For Each aCtrl In Controls
            If (aCtrl.Name.Substring(0, 3) = "btn") Then

                Dim btnCtrl As ImageButton = CType(aCtrl, ImageButton)
                If btnCtrl IsNot Nothing Then
                    ' For example, btnA1 gets the plain insert handler and btnD1 gets the date
                    ' handler, while btnFOK and btnFLeft match none of the four prefixes and keep
                    ' only their Handles-clause handlers.
                    If (btnCtrl.Name.Substring(0, 4) = "btnN") Or (btnCtrl.Name.Substring(0, 4) = "btnA") Or (btnCtrl.Name.Substring(0, 4) = "btnS") Then
                        AddHandler btnCtrl.Click, _
                            AddressOf btnNormal_Click
                    ElseIf (btnCtrl.Name.Substring(0, 4) = "btnD") Then
                        AddHandler btnCtrl.Click, _
                            AddressOf btnDate_Click
                    End If
                End If
            End If
        Next

        ' The insert handlers return early when the box is unfocused, so focus and an end-of-text
        ' caret are set up front.
        txtString.SelectionStart = txtString.Text.Length
        txtString.Focus()
    End Sub

    Private Sub ExpressionForm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Refocusing on every repaint keeps the Focused check in the insert handlers from
        ' rejecting later button presses.
        If txtString.Focused = False Then
            txtString.SelectionStart = txtString.Text.Length
            txtString.Focus()
        End If
    End Sub
    Private Sub ExpressionForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Reruns the same refresh the insert handlers call, whenever the dialog becomes active.
        txtString_TextChanged()
    End Sub
#End Region

#Region "Internal Methods"

    Private Sub btnNormal_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If isOverLength() Or (txtString.Focused = False) Then Return
        If txtString.Focused Then
            ' Assigning SelectedText replaces any selected characters, or inserts at the caret if
            ' nothing is selected, and leaves the caret after the new text.
            txtString.SelectedText = DirectCast(sender, ImageButton).Text
            txtString.ScrollToCaret()

        End If
        txtString_TextChanged()


    End Sub

    Private Sub btnDate_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If isOverLength() Or (txtString.Focused = False) Then Return
        If txtString.Focused Then
            ' Same as the plain insert, except a "#" is added after the button caption.
            txtString.SelectedText = DirectCast(sender, ImageButton).Text & "#"
            txtString.ScrollToCaret()

        End If
        txtString_TextChanged()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFOK.Click
        DialogResult = System.Windows.Forms.DialogResult.OK
        Close()
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFCancel.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub btnFLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFLeft.Click
        ' Moves the caret left by the count GetLeftLength returns; the right-hand button mirrors
        ' this with GetRightLength.
        txtString.SelectionStart = txtString.SelectionStart - GetLeftLength()

    End Sub

    Private Sub btnFRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFRight.Click
        txtString.SelectionStart = txtString.SelectionStart + GetRightLength()

    End Sub
#End Region

End Class
