' Stand-in for the vision controller behind the plug-in (scenes, units, unit data, figures).
' It does not measure, register or draw: it holds what a plain-text scene file says.
'
' Scene file, one entry a line ("#" starts a comment):
'   scene N = title              a scene and its title
'   current scene = N            the scene that is current
'   unit S U = ItemIdent, title  unit U of scene S
'   edited unit = U              the unit that the screens edit (in the current scene)
'   figure N = kind d0 d1 ...    figure N of the edited unit
'   ident = value                the edited unit's numbers and strings by ident
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions

Public NotInheritable Class Controller

    Private Shared ReadOnly LineIdents As String() = {"termYear", "termMonth", "termDay", "zeroSuppress", "orderMonthDay", "adjustMonthEnd", "firstYearJpnEra"}
    Private Shared ReadOnly SlotIdent As New Regex("^string(Year|Month|Day|Hour|Minute)[12]$", RegexOptions.IgnoreCase)
    Private Shared ReadOnly CodeIdent As New Regex("^(flag(Year|Month|Day|Hour|Minute)[12]|string(Year|Month|Day|Hour|Minute)[12]_\d\d)$", RegexOptions.IgnoreCase)

    Public Shared SceneTitles As New List(Of String)
    Public Shared CurrentScene As Integer
    ' Per scene: each unit's item ident and title.
    Public Shared Units As New List(Of List(Of String()))
    Public Shared EditedUnit As Integer
    Public Shared Figures As New SortedDictionary(Of Integer, Integer())
    Public Shared Data As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Private Sub New()
    End Sub

    Public Shared Sub Load(path As String)
        LoadText(File.ReadAllText(path))
    End Sub

    Public Shared Sub LoadText(text As String)
        SceneTitles.Clear() : Units.Clear() : Figures.Clear() : Data.Clear()
        CurrentScene = 0 : EditedUnit = 0
        ' Splitting on line feeds and trimming a trailing carriage return reads files with Windows
        ' or Unix line ends alike.
        For Each raw As String In text.Split({vbLf}, StringSplitOptions.None)
            Dim line As String = raw.TrimEnd(ChrW(13))
            If line.Trim() = "" OrElse line.TrimStart().StartsWith("#") Then Continue For
            Dim eq As Integer = line.IndexOf("="c)
            If eq < 0 Then Continue For
            Dim key() As String = line.Substring(0, eq).Trim().Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            Dim value As String = line.Substring(eq + 1).Trim()
            Select Case key(0).ToLowerInvariant()
                Case "scene"
                    If key.Length = 2 Then SetScene(CInt(key(1)), value) : Continue For
                Case "current"
                    If key.Length = 2 Then CurrentScene = CInt(value) : Continue For
                Case "unit"
                    If key.Length = 3 Then
                        Dim s As Integer = CInt(key(1)), u As Integer = CInt(key(2))
                        SetScene(s, Nothing)
                        While Units(s).Count <= u
                            Units(s).Add({"", ""})
                        End While
                        Dim comma As Integer = value.IndexOf(","c)
                        Units(s)(u) = If(comma < 0, {value, ""}, {value.Substring(0, comma).Trim(), value.Substring(comma + 1).Trim()})
                        Continue For
                    End If
                Case "edited"
                    If key.Length = 2 Then EditedUnit = CInt(value) : Continue For
                Case "figure"
                    If key.Length = 2 Then
                        Figures(CInt(key(1))) = Array.ConvertAll(value.Split({" "c}, StringSplitOptions.RemoveEmptyEntries), Function(v) CInt(v))
                        Continue For
                    End If
            End Select
            ' A known first word with the wrong part count falls through to here and is kept only
            ' with one part, so "scene = x" stores the ident scene.
            If key.Length = 1 Then Data(key(0)) = value
        Next
    End Sub

    Private Shared Sub SetScene(no As Integer, title As String)
        While SceneTitles.Count <= no
            SceneTitles.Add("")
            Units.Add(New List(Of String()))
        End While
        If title IsNot Nothing Then SceneTitles(no) = title
    End Sub

    Public Shared Sub Save(path As String)
        Dim w As New System.Text.StringBuilder
        For s As Integer = 0 To SceneTitles.Count - 1
            w.AppendLine("scene " & s & " = " & SceneTitles(s))
        Next
        w.AppendLine("current scene = " & CurrentScene)
        For s As Integer = 0 To Units.Count - 1
            For u As Integer = 0 To Units(s).Count - 1
                w.AppendLine("unit " & s & " " & u & " = " & Units(s)(u)(0) & ", " & Units(s)(u)(1))
            Next
        Next
        w.AppendLine("edited unit = " & EditedUnit)
        For Each f In Figures
            w.AppendLine("figure " & f.Key & " = " & String.Join(" ", f.Value))
        Next
        For Each d In Data
            w.AppendLine(d.Key & " = " & d.Value)
        Next
        File.WriteAllText(path, w.ToString())
    End Sub

    ''' <summary>Maps a line-selected or slot-selected ident to the stored one.</summary>
    Public Shared Function Resolve(ident As String) As String
        For Each name As String In LineIdents
            ' With operateLineNo 2, termYear resolves to termYear2; CInt rounds a fractional
            ' number, so 1.5 gives 2.
            If String.Equals(name, ident, StringComparison.OrdinalIgnoreCase) Then Return ident & CInt(GetN("operateLineNo"))
        Next
        ' With operateStringNo 3, stringYear1 resolves to stringYear1_03, the shape CodeIdent
        ' matches for the code tables.
        If SlotIdent.IsMatch(ident) Then Return ident & "_" & CInt(GetN("operateStringNo")).ToString("00")
        Return ident
    End Function

    Public Shared Function GetS(ident As String) As String
        Dim value As String = Nothing
        If Data.TryGetValue(Resolve(ident), value) Then Return value
        Return ""
    End Function

    Public Shared Sub SetS(ident As String, value As String)
        Data(Resolve(ident)) = If(value, "")
    End Sub

    Public Shared Function GetN(ident As String) As Double
        Dim value As Double
        If Double.TryParse(GetS(ident), NumberStyles.Float, CultureInfo.InvariantCulture, value) Then Return value
        Return 0
    End Function

    Public Shared Sub SetN(ident As String, value As Double)
        SetS(ident, value.ToString("R", CultureInfo.InvariantCulture))
    End Sub

    ''' <summary>savefile and loadfile handle the code tables; any other ident stores the string.</summary>
    Public Shared Function SetUnitData(ident As String, value As String) As Integer
        Try
            Select Case ident.ToLowerInvariant()
                Case "savefile"
                    File.WriteAllLines(value, (From d In Data Where CodeIdent.IsMatch(d.Key) Select d.Key & "=" & d.Value).ToArray())
                Case "loadfile"
                    Dim lines As String() = File.ReadAllLines(value)
                    For Each line As String In lines
                        Dim eq As Integer = line.IndexOf("="c)
                        ' Every line is checked before any is stored, so one bad line leaves Data
                        ' as it was and gives 1.
                        If line.Trim() <> "" AndAlso (eq < 0 OrElse Not CodeIdent.IsMatch(line.Substring(0, eq))) Then Return 1
                    Next
                    For Each line As String In lines
                        If line.Trim() <> "" Then Data(line.Substring(0, line.IndexOf("="c))) = line.Substring(line.IndexOf("="c) + 1)
                    Next
                Case Else
                    SetS(ident, value)
            End Select
            Return 0
        Catch ex As IOException
            Return 1
        Catch ex As UnauthorizedAccessException
            Return 1
        End Try
    End Function

    ''' <summary>Item ident and title of unit U of scene S; both "" past the last unit.</summary>
    Private Shared Function UnitEntry(scene As Integer, unit As Integer) As String()
        If scene < 0 OrElse scene >= Units.Count OrElse unit < 0 OrElse unit >= Units(scene).Count Then Return {"", ""}
        Return Units(scene)(unit)
    End Function

    Public Shared Function UnitItemIdent(scene As Integer, unit As Integer) As String
        Return UnitEntry(scene, unit)(0)
    End Function

    Public Shared Function UnitTitle(scene As Integer, unit As Integer) As String
        Return UnitEntry(scene, unit)(1)
    End Function
End Class
