' Stand-in for the controller library FZ_CustomControl: how its controls are bound to the edited unit.
' SetControls loads every bound control and stores nothing; only a CheckBoxEx whose state the load changes
' raises its change events. Afterwards a person's change is stored under the control's current DataIdent
' before the control raises its change event, and its RefreshWindow redrawn.
Namespace FZ_CustomControl
    Friend Interface IBoundControl
        ReadOnly Property IsBound As Boolean
        Sub Bind(form As ProcItemForm.ProcItemForm)
    End Interface

    Friend NotInheritable Class Binding
        ''' <summary>True while SetControls loads the controls: nothing is stored then.</summary>
        Friend Shared Loading As Boolean

        Friend Shared Sub BindAll(form As ProcItemForm.ProcItemForm, parent As Control)
            Loading = True
            Try
                BindBelow(form, parent)
            Finally
                Loading = False
            End Try
        End Sub

        Private Shared Sub BindBelow(form As ProcItemForm.ProcItemForm, parent As Control)
            For Each child As Control In parent.Controls
                Dim bound As IBoundControl = TryCast(child, IBoundControl)
                If bound IsNot Nothing AndAlso bound.IsBound Then bound.Bind(form)
                BindBelow(form, child)
            Next
        End Sub

        Friend Shared Sub StoreN(form As ProcItemForm.ProcItemForm, ident As String, value As Double, refreshWindow As Control)
            If form Is Nothing OrElse String.IsNullOrEmpty(ident) Then Return
            form.UnitDataN(ident) = value
            If refreshWindow IsNot Nothing Then refreshWindow.Refresh()
        End Sub

        Friend Shared Sub StoreS(form As ProcItemForm.ProcItemForm, ident As String, value As String, refreshWindow As Control)
            If form Is Nothing OrElse String.IsNullOrEmpty(ident) Then Return
            form.UnitDataS(ident) = value
            If refreshWindow IsNot Nothing Then refreshWindow.Refresh()
        End Sub
    End Class
End Namespace
