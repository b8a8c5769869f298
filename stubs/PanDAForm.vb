' Stand-in for the controller library FZ_PanDAForm: the scene list of the controller stand-in.
Namespace FZ_PanDAForm
    Public Class FZ_PanDAForm
        Public Shared Function GetSceneCount() As Integer
            Return Controller.SceneTitles.Count
        End Function

        Public Shared Function GetSceneNo() As Integer
            Return Controller.CurrentScene
        End Function

        Public Shared Function GetSceneTitle(scene As Integer) As String
            Return Controller.SceneTitles(scene)
        End Function
    End Class
End Namespace
