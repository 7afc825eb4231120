''' <summary>
''' Takes the leftmost or rightmost characters of a string, and returns the whole string when the
''' requested length exceeds it.
''' </summary>
Public Module Module1


    Function StrLeft(InString As String, LeftLen As Integer) As String

        StrLeft = InString
        ' Blank or Nothing input gives "" here; StrRight has no such check.
        If Trim(InString) = "" Then
            StrLeft = ""
        Else
            If LeftLen > Len(InString) Then
                StrLeft = InString
            Else
                StrLeft = Mid(InString, 1, LeftLen)
            End If
        End If

        Exit Function

    End Function


    Function StrRight(InString As String, RightLen As Integer) As String

        If RightLen > Len(InString) Then
            StrRight = InString
        Else
            ' For "abcdef" with RightLen 2, Mid starts at 6-2+1=5, giving "ef".
            StrRight = Mid(InString, Len(InString) - RightLen + 1, RightLen)
        End If

        Exit Function

    End Function

End Module
