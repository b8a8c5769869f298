Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region "デザイン コード"

#End Region

End Class
