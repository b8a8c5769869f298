' Stand-in for the controller library FZ_CustomControl: the image display. The controller's renderer is
' not rebuilt: the window is a plain panel that draws the figure of the FigureSetControl pointing at it,
' and a rectangle a person drags on it becomes that control's figure.
Namespace FZ_CustomControl
    Public Class SetupImageWindow
        Inherits Panel
        Public Property CurrentCursorState As CursorState
        Public Property DrawColor As Color = Color.Green
        Public Property DrawWidth As Integer = 2
        Public Property FrameColor As Color
        Public Property FrameVisible As Boolean
        Public Property FrameWidth As UInteger
        Public Property HandMode As Boolean
        Public Property IgnoreHandMode As Boolean
        Public Property Image As Image
        Public Property ImageGraphic As Object
        ''' <summary>
        ''' Only magnification and origin enter FigureSetControl's drawing and mapping; ZoomPosX,
        ''' ZoomPosY and ZoomRate are only held.
        ''' </summary>
        Public Property ZoomPosX As Integer
        Public Property ZoomPosY As Integer
        Public Property ZoomRate As Integer
        Public Property magnification As Double = 1
        Public Property origin As Point
        Public Property subNo As Integer
        Public Property throughDisp As Boolean
        Public Property unitNo As Integer
        Public Property TransparentBackground As Boolean

        Public Sub New()
            BackColor = Color.Black
            DoubleBuffered = True
        End Sub

        Public Function GetMagnification() As Double
            ' A magnification of zero or less is treated as 1, so ToImage and ToWindow never
            ' divide by zero.
            Return If(magnification > 0, magnification, 1)
        End Function
    End Class

    Public Class SetupImageWindowToolStrip
        Inherits ToolStrip
        Public Property DataIdent As String = ""
        Public Property DataType As DATATYPE
        Public Property RefreshWindow As Control
        Public Property StopChangeEvent As Boolean
        Public Property TextIdent As String = ""
        Public Property TransparentBackground As Boolean
        Public Property UnitNo As Integer = -1
        Public Property HandMode As Boolean
        Public Property ImageWindow As SetupImageWindow
        Public Property MoveLength As Integer
        Public Property MoveMode As Boolean
        Public Property ThumbnailVisible As Boolean
        Public Property ZoomMax As Double
        Public Property ZoomMin As Double
        Public Property ZoomRatio As Double

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            Dock = DockStyle.None
        End Sub
    End Class

    ''' <summary>Holds one figure: element 0 carries the coordinate count in its low 16 bits, the
    ''' coordinates follow (a rectangle: left, top, right, bottom in image coordinates). A dragged
    ''' rectangle replaces the figure and its kind (RectangleKind, as in the example scene file).</summary>
    Public Class FigureSetControl
        Inherits Control
        Implements IBoundControl
        Public Property DataIdent As String = ""
        Public Property DataType As DATATYPE
        Public Property RefreshWindow As Control
        Public Property StopChangeEvent As Boolean
        Public Property TextIdent As String = ""
        Public Property TransparentBackground As Boolean
        Public Property UnitNo As Integer = -1
        Public Property CautionMessage As String = ""
        Public Property CautionMessageFont As Font
        Public Property CircleMode As Short
        Public Property DataIdentNum_Figure As Integer
        Public Property DeleteDisable As Boolean
        Public Property ExclusionMode As Boolean
        Public Property FigureKind As Integer
        Public Property FigureMax As Integer
        Public Property LineArrowMode As Boolean
        Public Property NotOnlyFigureEnabled As Boolean
        Public Property OrNotEnabled As Boolean
        Public Property SelectedIndex As Integer
        Public Event FigureChanged As EventHandler
        Private Const RectangleKind As Integer = 1
        Private figure As Integer() = {0}
        Private WithEvents window As SetupImageWindow
        Private dragStart As Point?
        Private dragEnd As Point

        Public Property ImageWindow As SetupImageWindow
            Get
                Return window
            End Get
            Set(value As SetupImageWindow)
                window = value
            End Set
        End Property

        Public Sub GetFigureData(ByRef data As Integer())
            data = CType(figure.Clone(), Integer())
        End Sub

        Public Sub SetFigureData(data As Integer())
            figure = CType(data.Clone(), Integer())
            If window IsNot Nothing Then window.Invalidate()
        End Sub

        Friend ReadOnly Property IsBound As Boolean Implements IBoundControl.IsBound
            Get
                Return DataIdent <> ""
            End Get
        End Property

        Friend Sub Bind(form As ProcItemForm.ProcItemForm) Implements IBoundControl.Bind
            Dim kind As Integer
            form.GetUnitFigure(DataIdentNum_Figure, kind, figure)
            FigureKind = kind
            If window IsNot Nothing Then window.Invalidate()
        End Sub

        Private Function ToImage(p As Point) As Point
            Dim m As Double = window.GetMagnification()
            ' With magnification 2 and origin (10, 20), window point (50, 60) maps to image point
            ' (20, 20); CInt rounds halves to even.
            Return New Point(CInt((p.X - window.origin.X) / m), CInt((p.Y - window.origin.Y) / m))
        End Function

        Private Function ToWindow(x As Integer, y As Integer) As Point
            Dim m As Double = window.GetMagnification()
            Return New Point(CInt(x * m) + window.origin.X, CInt(y * m) + window.origin.Y)
        End Function

        Private Sub window_Paint(sender As Object, e As PaintEventArgs) Handles window.Paint
            Using pen As New Pen(window.DrawColor, window.DrawWidth)
                ' Only the low 16 bits count coordinates; a count past the array end is capped to
                ' the array, and an odd last coordinate is dropped.
                Dim count As Integer = figure(0) And &HFFFF
                Dim points As New List(Of Point)
                For i As Integer = 1 To Math.Min(count, figure.Length - 1) - 1 Step 2
                    points.Add(ToWindow(figure(i), figure(i + 1)))
                Next
                ' Two points draw as a rectangle from its corners, three or more as a closed
                ' polygon, and fewer draw nothing.
                If points.Count = 2 Then
                    e.Graphics.DrawRectangle(pen, Rectangle.FromLTRB(points(0).X, points(0).Y, points(1).X, points(1).Y))
                ElseIf points.Count > 2 Then
                    e.Graphics.DrawPolygon(pen, points.ToArray())
                End If
                If dragStart.HasValue Then
                    Dim a As Point = dragStart.Value
                    e.Graphics.DrawRectangle(Pens.Yellow, Math.Min(a.X, dragEnd.X), Math.Min(a.Y, dragEnd.Y), Math.Abs(dragEnd.X - a.X), Math.Abs(dragEnd.Y - a.Y))
                End If
            End Using
        End Sub

        Private Sub window_MouseDown(sender As Object, e As MouseEventArgs) Handles window.MouseDown
            If e.Button = MouseButtons.Left Then dragStart = e.Location : dragEnd = e.Location
        End Sub

        Private Sub window_MouseMove(sender As Object, e As MouseEventArgs) Handles window.MouseMove
            If dragStart.HasValue Then dragEnd = e.Location : window.Invalidate()
        End Sub

        Private Sub window_MouseUp(sender As Object, e As MouseEventArgs) Handles window.MouseUp
            If Not dragStart.HasValue Then Return
            Dim a As Point = ToImage(dragStart.Value), b As Point = ToImage(e.Location)
            dragStart = Nothing
            ' A click without a drag leaves the figure unchanged and raises no FigureChanged.
            If a = b Then window.Invalidate() : Return
            FigureKind = RectangleKind
            figure = {4, Math.Min(a.X, b.X), Math.Min(a.Y, b.Y), Math.Max(a.X, b.X), Math.Max(a.Y, b.Y)}
            window.Invalidate()
            RaiseEvent FigureChanged(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
