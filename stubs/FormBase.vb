' Stand-in for the controller library FZ_FormBase: the data folder and a file check.
' The data folder is CHARACTERRECOGNITION_DATA when set, else the folder "data" beside the host example.
Namespace FZ_FormBase
    Public Class FZ_FormBase
        Public Enum FzPathKind
            FZ_DATA_PATH
        End Enum

        Public Shared Function GetFzPath(kind As FzPathKind) As String
            Dim folder As String = Environment.GetEnvironmentVariable("CHARACTERRECOGNITION_DATA")
            If String.IsNullOrEmpty(folder) Then folder = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")
            IO.Directory.CreateDirectory(folder)
            Return folder
        End Function

        Public Shared Function IsExistFile(path As String) As Boolean
            Return IO.File.Exists(path)
        End Function
    End Class
End Namespace
