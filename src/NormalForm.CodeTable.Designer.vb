Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    ' The code table of tab 6: lblc00-lblc99 and skc00-skc99 in pnlDetailString below the field buttons,
    ' five columns of twenty slots; LabelChange finds them by name and CodeChanged stores an edited code.
    Private Sub InitializeComponentPart8()
        For i As Integer = 0 To 99
            Dim lblc As New FZ_CustomControl.LabelEx With {.Name = "lblc" & i.ToString("00"), .Text = i.ToString("00") & ":", .Location = New Point(12 + (i \ 20) * 158, 88 + (i Mod 20) * 27), .Size = New Size(36, 20)}
            Dim skc As New FZ_CustomControl.SoftKeyboard With {.Name = "skc" & i.ToString("00"), .Location = New Point(48 + (i \ 20) * 158, 85 + (i Mod 20) * 27), .Size = New Size(110, 22)}
            Me.GetType().GetProperty(lblc.Name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(Me, lblc, Nothing)
            Me.GetType().GetProperty(skc.Name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(Me, skc, Nothing)
            AddHandler skc.TextChanged, AddressOf CodeChanged
            Me.pnlDetailString.Controls.AddRange({lblc, skc})
        Next
    End Sub
End Class
