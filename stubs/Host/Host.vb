' The host example: does the controller program's part and no more. It loads a scene file into the
' controller stand-in, opens NormalForm or NonstopForm for the edited unit, calls UpdateTargetData
' whenever the screen is activated, and on OK writes the unit's data back to the scene file.
'   Host.exe normal|nonstop SCENEFILE
Public Module Host

    ''' <summary>Creates the screen named by kind (normal or nonstop) for the edited unit of the loaded scene.</summary>
    Public Function CreateScreen(kind As String) As ProcItemForm.ProcItemForm
        Dim screen As ProcItemForm.ProcItemForm
        If kind = "nonstop" Then
            screen = New CharacterRecognition_UI.NonstopForm()
        Else
            screen = New CharacterRecognition_UI.NormalForm()
        End If
        screen.unitNo = Controller.EditedUnit
        AddHandler screen.Activated, Sub() screen.UpdateTargetData()
        Return screen
    End Function

    <STAThread>
    Public Function Main(args As String()) As Integer
        If args.Length <> 2 OrElse (args(0) <> "normal" AndAlso args(0) <> "nonstop") Then
            Console.Error.WriteLine("usage: Host.exe normal|nonstop SCENEFILE")
            Return 2
        End If
        Controller.Load(args(1))
        Using screen As ProcItemForm.ProcItemForm = CreateScreen(args(0))
            If screen.ShowDialog() = DialogResult.OK Then
                Controller.Save(args(1))
                Console.WriteLine("OK")
            Else
                Console.WriteLine("Cancel")
            End If
        End Using
        Return 0
    End Function
End Module
