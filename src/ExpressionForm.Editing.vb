' Edits the expression in txtString with backspace, delete and clear buttons that treat a token
' (an m, v, e or i, up to four characters, then "#") as one unit, and warns when the text reaches
' a length limit. GetLeftLength and GetRightLength size each deletion. After every edit,
' txtString_TextChanged refreshes lblStringTooLong from isOverLength, which relies on
' GetStringLength.
Partial Public Class ExpressionForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns how many characters backspace removes: 0 at the start of the text, the whole token
    ''' when the caret follows a "#" whose token letter is found within the search, otherwise 1. For
    ''' "ab m12#" with the caret at 7, "m" is hit at i = 2, giving 4.
    ''' </summary>
    Private Function GetLeftLength() As Integer
        Dim selectStart As Integer = Me.txtString.SelectionStart

        If selectStart = 0 Then Return 0

        Dim searchChar As String
        searchChar = Me.txtString.Text.Substring(selectStart - 1, 1)
        If searchChar = "#" Then
            For i As Integer = 0 To 4
                If selectStart - 2 - i < 0 Or Me.txtString.Text.Length - 1 < selectStart - 2 - i Then Return 1
                searchChar = Me.txtString.Text.Substring(selectStart - 2 - i, 1)

                If searchChar = "m" Or searchChar = "v" Or searchChar = "e" Or searchChar = "i" Then
                    Return i + 2
                End If
            Next
            Return 1
        Else
            Return 1
        End If
    End Function

    ''' <summary>
    ''' Mirrors GetLeftLength for delete: 0 at the end of the text, the whole token when the caret
    ''' precedes a token letter whose "#" is found within the search, otherwise 1.
    ''' </summary>
    Private Function GetRightLength() As Integer
        Dim selectStart As Integer = Me.txtString.SelectionStart

        If selectStart = Me.txtString.Text.Length Then Return 0

        Dim searchChar As String
        searchChar = Me.txtString.Text.Substring(selectStart, 1)
        If searchChar = "m" Or searchChar = "v" Or searchChar = "e" Or searchChar = "i" Then
            For i As Integer = 0 To 4
                If selectStart + 1 + i < 0 Or Me.txtString.Text.Length - 1 < selectStart + 1 + i Then Return 1
                searchChar = Me.txtString.Text.Substring(selectStart + 1 + i, 1)
                If searchChar = "#" Then
                    Return i + 2
                End If
            Next
            Return 1
        Else
            Return 1
        End If
    End Function

    Private Sub btnFBS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBS.Click
        Dim selectStart As Integer = Me.txtString.SelectionStart
        Dim bsLen As Integer = GetLeftLength()

        Me.txtString.Text = Me.txtString.Text.Substring(0, selectStart - bsLen) + Me.txtString.Text.Substring(selectStart, Me.txtString.Text.Length - selectStart)
        ' Assigning Text moves the caret, so it is put back where the removed span began.
        Me.txtString.SelectionStart = selectStart - bsLen
        ' Called directly because it is not bound to the TextChanged event.
        Me.txtString_TextChanged()
    End Sub

    Private Sub btnFDEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFDEL.Click
        Dim selectStart As Integer = Me.txtString.SelectionStart
        Dim delLen As Integer = GetRightLength()

        ' delLen is 0 at the end of the text, which keeps both Substring ranges valid.
        Me.txtString.Text = Me.txtString.Text.Substring(0, selectStart) + Me.txtString.Text.Substring(selectStart + delLen, Me.txtString.Text.Length - selectStart - delLen)
        Me.txtString.SelectionStart = selectStart
        Me.txtString_TextChanged()
    End Sub

    Private Sub btnFClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFClear.Click
        Me.txtString.Text = ""
        Me.txtString_TextChanged()
    End Sub

    ''' <summary>
    ''' Counts the shown length: plain characters count 1, an m or v token counts the characters
    ''' between its letter and "#", an e or i token counts 1, and letters and "#" count nothing.
    ''' "ab" + "m12#" + "e7#" gives 2 + 2 + 1 = 5.
    ''' </summary>
    Private Function GetStringLength() As Integer
        Dim retLen As Integer = 0

        Dim exprText As String
        Dim textLen As Integer
        exprText = Me.txtString.Text
        textLen = exprText.Length()
        If textLen = 0 Then Return 0

        Dim searchChar As String
        Dim mvFlag As Integer = 0
        Dim tokenCount As Integer
        For i As Integer = 0 To textLen - 1
            searchChar = exprText.Substring(i, 1)

            If searchChar = "m" Or searchChar = "v" Then
                mvFlag = 1
            ElseIf searchChar = "e" Or searchChar = "i" Then
                mvFlag = 2
            ElseIf searchChar = "#" Then
                mvFlag = 0
                retLen = retLen + tokenCount
                tokenCount = 0
            ElseIf mvFlag = 0 Then
                retLen = retLen + 1
            ElseIf mvFlag = 1 Then
                tokenCount = tokenCount + 1
            ElseIf mvFlag = 2 Then
                tokenCount = 1
            End If

        Next

        Return retLen
    End Function

    Private Function isOverLength() As Boolean
        ' The selection is subtracted because typing replaces it; True means there is no room for
        ' one more character under either limit.
        If (Me.txtString.Text.Length - Me.txtString.SelectionLength >= Me.txtString.MaxLength) Or _
            (Me.GetStringLength() >= Me.StringMax) Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub txtString_TextChanged()
        Me.lblStringTooLong.Visible = Me.isOverLength()
    End Sub

End Class
