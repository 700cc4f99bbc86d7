''' <summary>
''' Left and right substring helpers that clamp the requested length, so asking for more characters
''' than the string holds returns the whole input.
''' </summary>
Module Module1
    '左邊算出指定長度(適用於中英文)
    Public Function StrLeft(InString As String, LeftLen As Integer) As String
        StrLeft = ""
        ' Blank or whitespace-only input yields an empty string whatever LeftLen is.
        If Trim(InString) = "" Then
            StrLeft = ""
        Else
            If LeftLen > Len(InString) Then
                StrLeft = InString
            Else
                StrLeft = Mid(InString, 1, LeftLen)
            End If
        End If
    End Function
    '右邊算出指定長度(適用於中英文)
    Public Function StrRight(InString As String, RightLen As Integer) As String
        StrRight = ""
        If RightLen > Len(InString) Then
            StrRight = InString
        Else
            ' For "abcde" with 2, start is 5-2+1=4, giving "de".
            StrRight = Mid(InString, Len(InString) - RightLen + 1, RightLen)
        End If
    End Function
End Module
