' Stand-in for the controller library FZ_CustomControl: labels, buttons, check boxes, radio buttons and panels.
Namespace FZ_CustomControl
    Public Class LabelEx
        Inherits Label
        Public Property DataIdent As String = ""
        Public Property DataType As DATATYPE
        Public Property RefreshWindow As Control
        Public Property StopChangeEvent As Boolean
        Public Property TextIdent As String = ""
        Public Property TransparentBackground As Boolean
        Public Property UnitNo As Integer = -1
        Public Property PasswordChar As Char

        ''' <summary>Mono's Label leaves out a caption as tall as the label or taller (a 10 pt caption on a 16 pixel
        ''' high label), so such a caption is drawn here from the top left.</summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If Font.Height < ClientSize.Height Then MyBase.OnPaint(e) : Return
            TextRenderer.DrawText(e.Graphics, Text, Font, Point.Empty, If(Enabled, ForeColor, SystemColors.GrayText))
        End Sub
    End Class

    ''' <summary>A button that, like the controller's key buttons, takes no focus: a click leaves the focus
    ''' where it is (ExpressionForm's keys insert only while its text box has the focus). Under Mono a real
    ''' click selects a button through Select(directed, forward), which does nothing here; CanSelect stays
    ''' True, so PerformClick still clicks.</summary>
    Public Class ImageButton
        Inherits Button

        Public Sub New()
            TabStop = False
        End Sub

        Protected Overrides Sub [Select](directed As Boolean, forward As Boolean)
        End Sub

        Private pressed As Boolean

        Protected Overrides Sub OnMouseDown(mevent As MouseEventArgs)
            pressed = True
            Invalidate()
            MyBase.OnMouseDown(mevent)
        End Sub

        Protected Overrides Sub OnMouseUp(mevent As MouseEventArgs)
            pressed = False
            Invalidate()
            MyBase.OnMouseUp(mevent)
        End Sub

        ''' <summary>Mono's Button leaves out a caption taller than its face allows (a 10 pt caption on a
        ''' 23 pixel high button), so the face and its caption are drawn here.</summary>
        Protected Overrides Sub OnPaint(pevent As PaintEventArgs)
            Dim state As VisualStyles.PushButtonState = If(Not Enabled, VisualStyles.PushButtonState.Disabled,
                If(pressed, VisualStyles.PushButtonState.Pressed, VisualStyles.PushButtonState.Normal))
            ButtonRenderer.DrawButton(pevent.Graphics, ClientRectangle, Text, Font, False, state)
        End Sub

        Public Property DataIdent As String = ""
        Public Property DataType As DATATYPE
        Public Property RefreshWindow As Control
        Public Property StopChangeEvent As Boolean
        Public Property TextIdent As String = ""
        Public Property TransparentBackground As Boolean
        Public Property UnitNo As Integer = -1
        Public Property BorderColor As Color
        Public Property ButtonStyle As ButtonStyle
        Public Property DropDownMenu As ContextMenu
        Public Property Icon As Image
        Public Property IconDisabled As Image
        Public Property ImageDisabled As Image
        Public Property ImageEnabledOFF As Image
        Public Property ImageEnabledON As Image
    End Class

    ''' <summary>Stores ValueOn or ValueOff on every change once bound, and raises CheckStateChanged also for a change from code;
    ''' a change made by SetControls' load raises both events, as a plain CheckBox does, and stores nothing.</summary>
    Public Class CheckBoxEx
        Inherits CheckBox
        Implements IBoundControl
        Public Property DataIdent As String = ""
        Public Property DataType As DATATYPE
        Public Property RefreshWindow As Control
        Public Property TextIdent As String = ""
        Public Property UnitNo As Integer = -1
        Public Property ValueOn As Integer = 1
        Public Property ValueOff As Integer = 0
        Private owner As ProcItemForm.ProcItemForm
        Private raisedState As CheckState

        Friend ReadOnly Property IsBound As Boolean Implements IBoundControl.IsBound
            Get
                Return DataIdent <> ""
            End Get
        End Property

        Friend Sub Bind(form As ProcItemForm.ProcItemForm) Implements IBoundControl.Bind
            owner = form
            Checked = (form.UnitDataN(DataIdent) = ValueOn)
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Not Binding.Loading Then Binding.StoreN(owner, DataIdent, If(Checked, ValueOn, ValueOff), RefreshWindow)
            MyBase.OnCheckedChanged(e)
            OnCheckStateChanged(e)
        End Sub

        Protected Overrides Sub OnCheckStateChanged(e As EventArgs)
            If raisedState = CheckState Then Return
            raisedState = CheckState
            If Not Binding.Loading Then Binding.StoreN(owner, DataIdent, If(Checked, ValueOn, ValueOff), RefreshWindow)
            MyBase.OnCheckStateChanged(e)
        End Sub
    End Class

    ''' <summary>Stores its Value when a person checks it.</summary>
    Public Class RadioButtonEx
        Inherits RadioButton
        Implements IBoundControl
        Public Property DataIdent As String = ""
        Public Property DataType As DATATYPE
        Public Property RefreshWindow As Control
        Public Property TextIdent As String = ""
        Public Property TransparentBackground As Boolean
        Public Property UnitNo As Integer = -1
        Public Property Value As Integer
        Private owner As ProcItemForm.ProcItemForm
        Private clicked As Boolean

        Friend ReadOnly Property IsBound As Boolean Implements IBoundControl.IsBound
            Get
                Return DataIdent <> ""
            End Get
        End Property

        Friend Sub Bind(form As ProcItemForm.ProcItemForm) Implements IBoundControl.Bind
            owner = form
            If CInt(form.UnitDataN(DataIdent)) = Value Then Checked = True
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            clicked = True
            Try
                MyBase.OnClick(e)
            Finally
                clicked = False
            End Try
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Binding.Loading Then Return
            If clicked AndAlso Checked Then Binding.StoreN(owner, DataIdent, Value, RefreshWindow)
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    ''' <summary>A panel with a frame and its title.</summary>
    Public Class GroupPanel
        Inherits Panel
        Public Property TextIdent As String = ""
        Public Property TransparentBackground As Boolean
        Public Property FrameColor As Color = Color.RoyalBlue
        Public Property FrameWidth As Integer = 2
        Public Property TitleColor As Color = Color.Black
        Public Property TitleFont As Font
        Public Property TitleText As String = ""

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If FrameWidth > 0 Then
                Using pen As New Pen(FrameColor, FrameWidth)
                    e.Graphics.DrawRectangle(pen, FrameWidth \ 2, FrameWidth \ 2, Width - FrameWidth, Height - FrameWidth)
                End Using
            End If
            If TitleText <> "" Then
                Using brush As New SolidBrush(TitleColor)
                    e.Graphics.DrawString(TitleText, If(TitleFont, Font), brush, FrameWidth + 2, FrameWidth + 1)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>One button per page of its TabControl, each selecting its page.</summary>
    Public Class TabSwitchButtons
        Inherits FlowLayoutPanel
        Private tabs As TabControl
        Public Property ButtonImageDisabled As Image
        Public Property ButtonImageOFF As Image
        Public Property ButtonImageON As Image
        Public Property ButtonWidth As Integer = 120

        Public Property TabControl As TabControl
            Get
                Return tabs
            End Get
            Set(value As TabControl)
                tabs = value
                Controls.Clear()
                If value Is Nothing Then Return
                For i As Integer = 0 To value.TabPages.Count - 1
                    Dim page As Integer = i
                    Dim button As New Button With {.Text = value.TabPages(i).Text, .Width = ButtonWidth, .Height = Height, .Margin = Padding.Empty, .Font = New Font(Font.FontFamily, 6), .Name = "tabButton" & i}
                    AddHandler button.Click, Sub() tabs.SelectedIndex = page
                    Controls.Add(button)
                Next
            End Set
        End Property
    End Class

    ''' <summary>A message box that returns the button chosen: a small form whose label "message" holds the
    ''' text and whose buttons (OK, or Yes and No) close it with their result.</summary>
    Public NotInheritable Class MessageDialog
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Using box As New Form With {.Text = caption, .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterScreen, .ClientSize = New Size(360, 110), .MinimizeBox = False, .MaximizeBox = False, .ShowInTaskbar = False}
                box.Controls.Add(New Label With {.Name = "message", .Text = text, .Location = New Point(10, 10), .Size = New Size(340, 60)})
                Dim results As DialogResult() = If(buttons = MessageBoxButtons.YesNo, {DialogResult.Yes, DialogResult.No}, {DialogResult.OK})
                For i As Integer = 0 To results.Length - 1
                    box.Controls.Add(New Button With {.Text = results(i).ToString(), .Name = results(i).ToString(), .DialogResult = results(i), .Location = New Point(270 - 90 * (results.Length - 1 - i), 75)})
                Next
                Return box.ShowDialog()
            End Using
        End Function
    End Class
End Namespace
