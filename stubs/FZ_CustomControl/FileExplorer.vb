' Stand-in for the controller library FZ_CustomControl: the file explorer, as the Open or Save file dialog.
Namespace FZ_CustomControl
    Public Class FileExplorer
        Implements IDisposable
        Public Property Filter As String = ""
        Public Property FilterIndex As Integer
        Public Property ModeOpen As Boolean
        Public Property IsImage As Boolean
        Public Property IsLocalPC As Boolean
        Public Property IsMem As Boolean
        Public Property IsUSBMemory As Boolean
        Public Property ExSupportFolder As String()
        Public Property RootFolder As String = ""
        Public Property SelectedFile As String = ""
        Public Property SelectedFolder As String = ""

        Public Function ShowDialog() As DialogResult
            Using dialog As FileDialog = If(ModeOpen, CType(New OpenFileDialog, FileDialog), New SaveFileDialog With {.OverwritePrompt = False})
                dialog.InitialDirectory = RootFolder
                dialog.FileName = SelectedFile
                ' A filter without "|" is skipped because FileDialog.Filter throws on one;
                ' FilterIndex is read as zero-based, while FileDialog's counts from 1.
                If Filter.Contains("|") Then dialog.Filter = Filter : dialog.FilterIndex = FilterIndex + 1
                Dim result As DialogResult = dialog.ShowDialog()
                If result = DialogResult.OK Then
                    SelectedFolder = IO.Path.GetDirectoryName(dialog.FileName)
                    SelectedFile = IO.Path.GetFileName(dialog.FileName)
                End If
                Return result
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
