' Stand-in for the controller library ProcItemForm: the base form of a processing item's screens.
' It reaches the controller stand-in (Controller) for the edited unit and reads the item's text file.
Imports System.IO

Namespace ProcItemForm

    ''' <summary>The accessor methods that NonstopForm calls by name.</summary>
    Public Class ProcItemFormAccess
        Inherits Form

        Public Function get_UnitDataN(ident As String) As Double
            Return Controller.GetN(ident)
        End Function

        Public Sub set_UnitDataN(ident As String, value As Double)
            Controller.SetN(ident, value)
        End Sub

        Public Function get_UnitDataS(ident As String) As String
            Return Controller.GetS(ident)
        End Function

        Public Sub set_UnitDataS(ident As String, value As String)
            Controller.SetS(ident, value)
        End Sub
    End Class

    Public Class ProcItemForm
        Inherits ProcItemFormAccess

        Private texts As Dictionary(Of String, String)

        Public unitNo As Integer

        ''' <summary>True once the form's Load has finished.</summary>
        Friend Property LoadFinished As Boolean

        ''' <summary>Before the form's own Load handler runs, the controls show their captions (see ShowCaptions).</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            ShowCaptions(Me)
            MyBase.OnLoad(e)
            LoadFinished = True
        End Sub

        Public Property UnitDataN(ident As String) As Double
            Get
                Return get_UnitDataN(ident)
            End Get
            Set(value As Double)
                set_UnitDataN(ident, value)
            End Set
        End Property

        Public Property UnitDataS(ident As String) As String
            Get
                Return get_UnitDataS(ident)
            End Get
            Set(value As String)
                set_UnitDataS(ident, value)
            End Set
        End Property

        Public Function SetUnitData(ident As String, value As String) As Integer
            Return Controller.SetUnitData(ident, value)
        End Function

        Public Sub GetUnitFigure(figureNo As Integer, ByRef kind As Integer, ByRef data As Integer())
            Dim figure As Integer() = Nothing
            If Controller.Figures.TryGetValue(figureNo, figure) AndAlso figure.Length > 0 Then
                kind = figure(0)
                data = figure.Skip(1).ToArray()
            Else
                kind = 0
                data = {0}
            End If
        End Sub

        Public Function GetUnitItemIdent(unit As Integer) As String
            Return Controller.UnitItemIdent(Controller.CurrentScene, unit)
        End Function

        Public Function GetUnitItemIdent(scene As Integer, unit As Integer) As String
            Return Controller.UnitItemIdent(scene, unit)
        End Function

        Public Function GetUnitTitle(unit As Integer) As String
            Return Controller.UnitTitle(Controller.CurrentScene, unit)
        End Function

        Public Function GetUnitTitle(scene As Integer, unit As Integer) As String
            Return Controller.UnitTitle(scene, unit)
        End Function

        ''' <summary>Each control below parent whose TextIdent the item's text file holds shows that text (a
        ''' GroupPanel as its title), and a list item written "##ident" shows the text for ident.</summary>
        Private Sub ShowCaptions(parent As Control)
            Dim text As String = Nothing
            For Each child As Control In parent.Controls
                If TypeOf child Is FZ_CustomControl.GroupPanel Then
                    Dim group As FZ_CustomControl.GroupPanel = DirectCast(child, FZ_CustomControl.GroupPanel)
                    If ItemTexts().TryGetValue(group.TextIdent, text) Then group.TitleText = text
                ElseIf TypeOf child Is FZ_CustomControl.LabelEx OrElse TypeOf child Is FZ_CustomControl.ImageButton OrElse
                       TypeOf child Is FZ_CustomControl.CheckBoxEx OrElse TypeOf child Is FZ_CustomControl.RadioButtonEx Then
                    If ItemTexts().TryGetValue(CObj(child).TextIdent, text) Then child.Text = text
                ElseIf TypeOf child Is ComboBox Then
                    Dim items As ComboBox.ObjectCollection = DirectCast(child, ComboBox).Items
                    For i As Integer = 0 To items.Count - 1
                        Dim item As String = TryCast(items(i), String)
                        If item IsNot Nothing AndAlso item.StartsWith("##") AndAlso ItemTexts().TryGetValue(item.Substring(2), text) Then items(i) = text
                    Next
                End If
                ShowCaptions(child)
            Next
        End Sub

        ''' <summary>The text for ident from the item's text file, else the ident.</summary>
        Public Function GetText(ident As String) As String
            Dim text As String = Nothing
            If ItemTexts().TryGetValue(ident, text) Then Return text
            Return ident
        End Function

        ''' <summary>The item's text file: ident=text lines in the file beside the plug-in named after it.</summary>
        Private Function ItemTexts() As Dictionary(Of String, String)
            If texts Is Nothing Then
                texts = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                Dim asm As Reflection.Assembly = Me.GetType().Assembly
                Dim path As String = IO.Path.Combine(IO.Path.GetDirectoryName(asm.Location), asm.GetName().Name & ".txt")
                If File.Exists(path) Then
                    For Each line As String In File.ReadAllLines(path)
                        Dim eq As Integer = line.IndexOf("="c)
                        If eq > 0 Then texts(line.Substring(0, eq)) = line.Substring(eq + 1)
                    Next
                End If
            End If
            Return texts
        End Function

        ''' <summary>Binds every control below the form that carries a DataIdent to the edited unit.</summary>
        Public Sub SetControls()
            FZ_CustomControl.Binding.BindAll(Me, Me)
        End Sub

        Public Overridable Function UpdateTargetData() As Integer
            Return 0
        End Function
    End Class
End Namespace
