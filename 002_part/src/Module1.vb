''' <summary>
''' Returns the first or last N characters of a string, giving back the whole string when N exceeds
''' its length.
''' </summary>
Module Module1

    '字串取前幾個字
    Public Function StrLeft(ByVal InString As String, ByVal LeftLen As Integer) As String
        ' 空字串,回傳空字串
        If Trim(InString) = "" Then
            ' Whitespace-only input also yields an empty string.
            Return ""
        Else
            ' 字串長度小於取字數,則回傳原字串
            If LeftLen > Len(InString) Then
                Return InString
                ' 字串長度大於取字數,則回傳取字數
            Else
                Return Microsoft.VisualBasic.Mid(InString, 1, LeftLen)
            End If
        End If
    End Function

    '字串取後幾個字
    Public Function StrRight(ByVal InString As String, ByVal RightLen As Integer) As String
        ' 字串長度小於取字數,則回傳原字串
        If RightLen > Len(InString) Then
            Return InString
            ' 字串長度大於取字數,則回傳取字數
        Else
            ' For "abcdef" and RightLen 2, the start is 6-2+1=5, giving "ef".
            Return Microsoft.VisualBasic.Mid(InString, Len(InString) - RightLen + 1, RightLen)
        End If
    End Function
End Module
