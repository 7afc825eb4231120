''' <summary>
''' Returns the leftmost or rightmost characters of a string, giving back the whole string when the
''' requested length is longer than the string.
''' </summary>
Public Module Module1
    Function StrLeft(InString As String, LeftLen As Integer) As String
        ' Input that is empty or only spaces returns an empty string, so "   " gives "" rather
        ' than its spaces.
        If Trim(InString) = "" Then
            StrLeft = ""
        ElseIf LeftLen > Len(InString) Then
            StrLeft = InString
        Else
            StrLeft = Mid(InString, 1, LeftLen)
        End If
    End Function

    Function StrRight(InString As String, RightLen As Integer) As String

        If RightLen > Len(InString) Then
            StrRight = InString
        Else
            ' The start is one-based, so for "hello" with 3 it is 5 - 3 + 1 = 3, and the result is
            ' "llo".
            StrRight = Mid(InString, Len(InString) - RightLen + 1, RightLen)
        End If
    End Function

End Module
