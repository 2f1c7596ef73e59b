Public Module Module1

    Function StrLeft(ByVal InString As String, ByVal LeftLen As Integer) As String
        ' Text that is only spaces returns "" rather than the spaces, so trailing blanks are never
        ' kept.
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

    Function StrRight(ByVal InString As String, ByVal RightLen As Integer) As String
        If RightLen > Len(InString) Then
            StrRight = InString
        Else
            ' For "ABCDE" with 2, the start is 5-2+1=4, which gives "DE".
            StrRight = Mid(InString, Len(InString) - RightLen + 1, RightLen)
        End If
    End Function

End Module
'/// STRING MANIPULATION FUNCTIONS ///

' StrLeft
'    Returns a string containing a specified number
'    of characters from the left side of a string.

' StrRight
'    Returns a string containing a specified number
'    of characters from the right side of a string.
