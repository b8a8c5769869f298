' Test helper: opens a screen as the host example does, finds its controls and answers modal dialogs.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Screens
    ''' <summary>A scene with a CharacterRecognition unit (edited), two dictionary units, a barcode and a 2D code unit.</summary>
    Friend Const BaseScene As String =
        "scene 0 = Line A" & vbLf & "scene 1 = Line B" & vbLf & "current scene = 0" & vbLf &
        "unit 0 0 = CharacterRecognition, Read" & vbLf & "unit 0 1 = CharacterDictionary, Dict A" & vbLf &
        "unit 0 2 = Barcode, Code" & vbLf & "unit 0 3 = CharacterDictionary, Dict B" & vbLf &
        "unit 0 4 = 2DCode, Matrix" & vbLf & "unit 0 5 = Position, Other" & vbLf &
        "unit 1 0 = CharacterDictionary, Dict C" & vbLf & "edited unit = 0" & vbLf

    ''' <summary>Loads BaseScene plus the given ident=value lines, creates the screen and shows it.</summary>
    Friend Function Open(kind As String, ParamArray data As String()) As ProcItemForm.ProcItemForm
        Controller.LoadText(BaseScene & String.Join(vbLf, data))
        Dim screen As ProcItemForm.ProcItemForm = Host.CreateScreen(kind)
        screen.Show()
        Application.DoEvents()
        Return screen
    End Function

    Friend Function Find(Of T As Control)(parent As Control, name As String) As T
        Dim found As Control() = parent.Controls.Find(name, True)
        Assert.True(found.Length > 0, "no control " & name)
        Return CType(found(0), T)
    End Function

    ''' <summary>Chooses an item as a person does: from the open list.</summary>
    Friend Sub Choose(list As ComboBox, index As Integer)
        list.DroppedDown = True
        list.SelectedIndex = index
        list.DroppedDown = False
        Application.DoEvents()
    End Sub

    ''' <summary>Types a value into a value control's box (name "box" inside it), as a person does.</summary>
    Friend Sub Enter(valueControl As Control, value As Decimal)
        Find(Of NumericUpDown)(valueControl, "box").Value = value
        Application.DoEvents()
    End Sub

    Friend Function N(ident As String) As Double
        Return Controller.GetN(ident)
    End Function


    Friend Function S(ident As String) As String
        Return Controller.GetS(ident)
    End Function

    ''' <summary>Clicks the named button or radio button, as a person does.</summary>
    Friend Sub Click(parent As Control, name As String)
        Dim control As Object = Find(Of Control)(parent, name)
        control.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Shows tab page n of NormalForm by its tab switch button.</summary>
    Friend Sub ShowTab(screen As Form, page As Integer)
        Click(screen, "tabButton" & page)
    End Sub

    ''' <summary>Runs act and answers the dialogs that it opens one after another with answers, in order (a
    ''' dialog that never opens is not answered); a failure inside an answer closes its dialog and is thrown
    ''' once act has returned.</summary>
    Friend Sub AnswerDialog(act As Action, ParamArray answers As Action(Of Form)())
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim known As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If Not known.Contains(f) AndAlso f.Visible AndAlso pending.Count > 0 Then
                                           known.Add(f)
                                           Try
                                               Application.DoEvents()
                                               pending.Dequeue()(f)
                                           Catch ex As Exception
                                               failure = ex
                                               If f.Visible Then f.Close()
                                           End Try
                                           Return
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception("in the dialog: " & failure.Message, failure)
    End Sub
End Module
