Module Module1

    Function StrLeft(InString As String, LeftLen As Integer) As String
        'This function mimics the left$ function
        '. . you supply the in_string and the left_len, the function will return that many characters if the in_string is that long
        If Trim(InString) = "" Then
            StrLeft = ""
            Exit Function
        Else
            If LeftLen > Len(InString) Then         ': pull entire string if the left_len is longer than the lenght of the string
                StrLeft = InString
                Exit Function
            Else
                StrLeft = Mid(InString, 1, LeftLen)         ': if they want less than the entire string, give it to them
            End If
        End If
    End Function


#Region "functions"

    Function StrRight(InString As String, RightLen As Integer) As String
        'This function mimics the right$ function
        '. . you supply the in_string and the right_len, the function will return that many characters if the in_string is that long
        If RightLen > Len(InString) Then         ': if right_len is longer than the length of in_string, just give them the entire in_string
            StrRight = InString
            Exit Function
        Else
            ' For "ABCDE" and right_len 2 the start is 5 - 2 + 1 = 4, giving "DE".
            StrRight = Mid(InString, Len(InString) - RightLen + 1, RightLen)        ': if they want less than the entire string, give it to them
        End If
    End Function

#End Region

End Module
