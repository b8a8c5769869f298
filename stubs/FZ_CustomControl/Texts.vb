' Stand-in for the controller library FZ_CustomControl: the text boxes, the soft keyboard and the list box.
Namespace FZ_CustomControl
    ''' <summary>Stores its text on every change once bound.</summary>
    Public Class TextBoxEx
        Inherits TextBox
        Implements IBoundControl
        Public Property DataIdent As String = ""
        Public Property DataType As DATATYPE
        Public Property RefreshWindow As Control
        Public Property TextIdent As String = ""
        Public Property UnitNo As Integer = -1
        Public Property DoSubClass As Boolean
        Private owner As ProcItemForm.ProcItemForm

        Friend ReadOnly Property IsBound As Boolean Implements IBoundControl.IsBound
            Get
                Return DataIdent <> ""
            End Get
        End Property

        Friend Sub Bind(form As ProcItemForm.ProcItemForm) Implements IBoundControl.Bind
            owner = form
            Text = form.UnitDataS(DataIdent)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            ' While loading, TextChanged is not raised, unlike a plain TextBox, which raises it on
            ' every change of Text.
            If Binding.Loading Then Return
            Binding.StoreS(owner, DataIdent, Text, RefreshWindow)
            MyBase.OnTextChanged(e)
        End Sub
    End Class

    ''' <summary>A text box standing in for the on-screen keyboard: TextString set from code is not stored,
    ''' text a person types is; TextChanged is its change event.</summary>
    Public Class SoftKeyboard
        Inherits TextBox
        Implements IBoundControl
        Public Property DataIdent As String = ""
        Public Property DataType As DATATYPE
        Public Property RefreshWindow As Control
        Public Property StopChangeEvent As Boolean
        Public Property TextIdent As String = ""
        Public Property TransparentBackground As Boolean
        Public Property UnitNo As Integer = -1
        Public Property Caption As String = ""
        Public Property ForFileName As Boolean
        Public Property JapaneseEnabled As Boolean
        Public Property MinLength As Integer
        Public Property TextIdentCaption As String = ""
        Private owner As ProcItemForm.ProcItemForm
        Private fromCode As Boolean

        Public Property TextString As String
            Get
                Return Text
            End Get
            Set(value As String)
                fromCode = True
                Try
                    Text = value
                Finally
                    fromCode = False
                End Try
            End Set
        End Property

        Friend ReadOnly Property IsBound As Boolean Implements IBoundControl.IsBound
            Get
                Return DataIdent <> ""
            End Get
        End Property

        Friend Sub Bind(form As ProcItemForm.ProcItemForm) Implements IBoundControl.Bind
            owner = form
            TextString = form.UnitDataS(DataIdent)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            ' With StopChangeEvent set, TextString from code raises no TextChanged; without it,
            ' the event is raised but nothing is stored.
            If Binding.Loading OrElse (fromCode AndAlso StopChangeEvent) Then Return
            If Not fromCode Then Binding.StoreS(owner, DataIdent, Text, RefreshWindow)
            MyBase.OnTextChanged(e)
        End Sub
    End Class

    ''' <summary>Stores its SelectedIndex when a person chooses an item (a key, or the open list).
    ''' A selection set from code stores nothing; it raises SelectedIndexChanged once the form's
    ''' Load has finished, as a plain ComboBox does, and nothing during Load.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox
        Implements IBoundControl
        Public Property DataIdent As String = ""
        Public Property DataType As DATATYPE
        Public Property RefreshWindow As Control
        Public Property UnitNo As Integer = -1
        Private owner As ProcItemForm.ProcItemForm

        Friend ReadOnly Property IsBound As Boolean Implements IBoundControl.IsBound
            Get
                Return DataIdent <> ""
            End Get
        End Property

        Friend Sub Bind(form As ProcItemForm.ProcItemForm) Implements IBoundControl.Bind
            owner = form
            Dim index As Integer = CInt(form.UnitDataN(DataIdent))
            ' A stored index outside the item list leaves the selection as it was; CInt rounds a
            ' fractional value first.
            If index >= 0 AndAlso index < Items.Count Then SelectedIndex = index
        End Sub

        Private keyed As Boolean

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            keyed = True
            Try
                MyBase.OnKeyDown(e)
            Finally
                keyed = False
            End Try
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            Dim chosen As Boolean = keyed OrElse DroppedDown
            Dim form As ProcItemForm.ProcItemForm = TryCast(FindForm(), ProcItemForm.ProcItemForm)
            If Binding.Loading OrElse Not (chosen OrElse (form IsNot Nothing AndAlso form.LoadFinished)) Then Return
            If chosen Then Binding.StoreN(owner, DataIdent, SelectedIndex, RefreshWindow)
            MyBase.OnSelectedIndexChanged(e)
        End Sub
    End Class
End Namespace
