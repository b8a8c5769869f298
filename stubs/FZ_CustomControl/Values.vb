' Stand-in for the controller library FZ_CustomControl: the value controls. Each holds plain WinForms
' boxes that a person steps or types in; a change made there is stored, a value set from code is not.
' ValueChanged is raised for every change once SetControls has bound the control, also for a value set
' from code while StopChangeEvent is True (the designers set it True on nearly every control, and the
' page buttons of tab 3 and the listProcessFlag guards rely on that event); before binding (the designer's
' own settings, forms that never call SetControls) a value set from code raises nothing.
Namespace FZ_CustomControl
    Public Class ValueSetControl
        Inherits UserControl
        Implements IBoundControl
        Public Property DataIdent As String = ""
        Public Property DataType As DATATYPE
        Public Property RefreshWindow As Control
        Public Property StopChangeEvent As Boolean
        Public Property TextIdent As String = ""
        Public Property TransparentBackground As Boolean
        Public Property UnitNo As Integer = -1
        Public Property AdjustMode As ARRAYSTYLE
        Public Property Interval As Integer
        Public Property PushMargin As Integer
        Public Event ValueChanged As EventHandler
        Protected WithEvents Box As New NumericUpDown With {.Dock = DockStyle.Fill, .Minimum = -1000000000D, .Maximum = 1000000000D, .Name = "box"}
        Private owner As ProcItemForm.ProcItemForm
        Private fromCode As Boolean

        Public Sub New()
            Controls.Add(Box)
            Height = Box.Height
        End Sub

        Public Property Value As Double
            Get
                Return CDbl(Box.Value)
            End Get
            Set(value As Double)
                fromCode = True
                Try
                    Box.Value = Math.Max(Box.Minimum, Math.Min(Box.Maximum, CDec(value)))
                Finally
                    fromCode = False
                End Try
            End Set
        End Property

        Public Property MinValue As Double
            Get
                Return CDbl(Box.Minimum)
            End Get
            Set(value As Double)
                Box.Minimum = CDec(value)
            End Set
        End Property

        Public Property MaxValue As Double
            Get
                Return CDbl(Box.Maximum)
            End Get
            Set(value As Double)
                Box.Maximum = CDec(value)
            End Set
        End Property

        Public Property DecimalDigits As Integer
            Get
                Return Box.DecimalPlaces
            End Get
            Set(value As Integer)
                Box.DecimalPlaces = value
            End Set
        End Property

        Public Property PushChange As Double
            Get
                Return CDbl(Box.Increment)
            End Get
            Set(value As Double)
                Box.Increment = CDec(value)
            End Set
        End Property

        Friend ReadOnly Property IsBound As Boolean Implements IBoundControl.IsBound
            Get
                Return DataIdent <> ""
            End Get
        End Property

        Friend Sub Bind(form As ProcItemForm.ProcItemForm) Implements IBoundControl.Bind
            owner = form
            Value = form.UnitDataN(DataIdent)
        End Sub

        Private Sub Box_ValueChanged(sender As Object, e As EventArgs) Handles Box.ValueChanged
            If Binding.Loading OrElse (fromCode AndAlso owner Is Nothing) Then Return
            If Not fromCode Then Binding.StoreN(owner, DataIdent, Value, RefreshWindow)
            RaiseEvent ValueChanged(Me, e)
        End Sub
    End Class

    ''' <summary>A value box whose Measurement is its Value.</summary>
    Public Class NumericBox
        Inherits ValueSetControl
        Public Property Measurement As Double
            Get
                Return Value
            End Get
            Set(value As Double)
                Me.Value = value
            End Set
        End Property
    End Class

    ''' <summary>A track bar beside a value box under its title; Measurement is the value.</summary>
    Public Class SliderSet
        Inherits ValueSetControl
        Private WithEvents bar As New TrackBar With {.Dock = DockStyle.Fill, .AutoSize = False, .Name = "bar"}
        Public Property LargeChange As Integer
        Public Property SmallChange As Integer
        Private ReadOnly titleLabel As New Label With {.Dock = DockStyle.Top, .AutoSize = True, .Name = "title"}
        Public Property SliderStyle As ARRAYSTYLE
        Public Property TickStyle As TickStyle
        Public Property TrackBarOnly As Boolean

        Public Sub New()
            Box.Dock = DockStyle.Right
            Box.Width = 70
            Controls.Add(bar)
            bar.BringToFront()
            Controls.Add(titleLabel)
        End Sub

        Public Property Title As String
            Get
                Return titleLabel.Text
            End Get
            Set(value As String)
                titleLabel.Text = value
            End Set
        End Property

        Public Property TickFrequency As Integer
            Get
                Return bar.TickFrequency
            End Get
            Set(value As Integer)
                bar.TickFrequency = value
            End Set
        End Property

        Public Property Measurement As Double
            Get
                Return Value
            End Get
            Set(value As Double)
                Me.Value = value
            End Set
        End Property

        Private Sub bar_Scroll(sender As Object, e As EventArgs) Handles bar.Scroll
            Box.Value = bar.Value
        End Sub

        Private Sub Me_ValueChanged(sender As Object, e As EventArgs) Handles Box.ValueChanged
            bar.Minimum = CInt(Math.Max(Integer.MinValue / 2, Box.Minimum))
            bar.Maximum = CInt(Math.Min(Integer.MaxValue / 2, Box.Maximum))
            bar.Value = CInt(Box.Value)
        End Sub
    End Class

    ''' <summary>A pair of value boxes, stored under DataIdentLow and DataIdentUpp.</summary>
    Public Class LimitBox
        Inherits UserControl
        Implements IBoundControl
        Public Property DataIdent As String = ""
        Public Property DataType As DATATYPE
        Public Property RefreshWindow As Control
        Public Property TextIdent As String = ""
        Public Property TransparentBackground As Boolean
        Public Property UnitNo As Integer = -1
        Public Property ArrayMode As ARRAYSTYLE
        Public Property DataIdentLow As String = ""
        Public Property DataIdentUpp As String = ""
        Public Property ZeroPaddingIgnored As Boolean
        Public Event ValueChanged As EventHandler
        Private WithEvents low As New ValueSetControl With {.Dock = DockStyle.Left, .Name = "low"}
        Private WithEvents upp As New ValueSetControl With {.Dock = DockStyle.Right, .Name = "upp"}

        Public Sub New()
            Controls.Add(low)
            Controls.Add(upp)
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            low.Width = Width \ 2 - 4
            upp.Width = Width \ 2 - 4
        End Sub

        Public Property StopChangeEvent As Boolean
            Get
                Return low.StopChangeEvent
            End Get
            Set(value As Boolean)
                low.StopChangeEvent = value
                upp.StopChangeEvent = value
            End Set
        End Property

        Public Property LowValue As Double
            Get
                Return low.Value
            End Get
            Set(value As Double)
                low.Value = value
            End Set
        End Property

        Public Property UppValue As Double
            Get
                Return upp.Value
            End Get
            Set(value As Double)
                upp.Value = value
            End Set
        End Property

        Public Property MinValue As Double
            Get
                Return low.MinValue
            End Get
            Set(value As Double)
                low.MinValue = value
                upp.MinValue = value
            End Set
        End Property

        Public Property MaxValue As Double
            Get
                Return low.MaxValue
            End Get
            Set(value As Double)
                low.MaxValue = value
                upp.MaxValue = value
            End Set
        End Property

        Public Property DecimalDigits As Integer
            Get
                Return low.DecimalDigits
            End Get
            Set(value As Integer)
                low.DecimalDigits = value
                upp.DecimalDigits = value
            End Set
        End Property

        Friend ReadOnly Property IsBound As Boolean Implements IBoundControl.IsBound
            Get
                Return DataIdentLow <> "" OrElse DataIdentUpp <> ""
            End Get
        End Property

        Friend Sub Bind(form As ProcItemForm.ProcItemForm) Implements IBoundControl.Bind
            low.DataIdent = DataIdentLow
            upp.DataIdent = DataIdentUpp
            low.RefreshWindow = RefreshWindow
            upp.RefreshWindow = RefreshWindow
            low.Bind(form)
            upp.Bind(form)
        End Sub

        Private Sub Part_ValueChanged(sender As Object, e As EventArgs) Handles low.ValueChanged, upp.ValueChanged
            RaiseEvent ValueChanged(Me, e)
        End Sub
    End Class
End Namespace
