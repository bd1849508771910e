''' <summary>
''' Converts between text and string arrays for the sorters: text is split into single characters or
''' separator parts, parts can get a suffix, and exEvaluateChar turns a part's first character into
''' a numeric sort key.
''' </summary>
Module mod_helper

    Function exGetArrayFromText(ByVal text As String)
        ' Empty text gives a zero-length array, because the upper bound is -1.
        Dim arr(text.Length() - 1) As String
        Dim i As Integer

        For i = 0 To text.Length() - 1
            arr(i) = text.Substring(i, 1)
        Next i

        Return arr
    End Function

    Function exGetTextFromArray(ByVal arr)
        Dim str As String = ""
        Dim i As Integer

        For i = 0 To arr.Length - 1
            str += arr(i)
        Next i

        Return str
    End Function

    Function exSplitArrayFromText(ByVal text As String, ByVal sep As String)
        Return text.Split(New String() {sep}, StringSplitOptions.None)
    End Function

    ''' <summary>
    ''' With last True every element gets str appended; otherwise the final element is skipped, so
    ''' {"a","b"} with " " becomes {"a ","b"}.
    ''' </summary>
    Function exAppendTextToArray(ByRef arr, ByVal str, Optional ByVal last = False)
        Dim i = 0
        Dim x = 2

        If (last) Then x = 1

        For i = 0 To arr.Length - x
            arr(i) = arr(i) + str
        Next i

        Return arr
    End Function

    ''' <summary>
    ''' Only the first character counts: accented vowels map to their base letter plus 0.75,
    ''' uppercase adds 0.5, then the lowercase character code is added, so "a" is 97, "Ä" is 98.25
    ''' and "B" is 98.5.
    ''' </summary>
    Function exEvaluateChar(ByVal str As String) As Double
        Dim conv As String = ""
        Dim ret As Double = 0.75

        If (str.Length <= 0) Then
            Return 0
        End If

        If (str.Length > 1) Then
            str = str.Substring(0, 1)
        End If

        Select Case (str)
            Case "ä", "â", "ã", "à", "á"
                conv = "a"
            Case "ö", "ô", "õ", "ò", "ó"
                conv = "o"
            Case "ü", "û", "ù", "ú"
                conv = "u"
            Case "Ä", "Â", "Ã", "À", "Á"
                conv = "A"
            Case "Ö", "Õ", "Ô", "Ò", "Ó"
                conv = "O"
            Case "Ü", "Û", "Ù", "Ú"
                conv = "U"
            Case Else
                conv = str
                ret = 0
        End Select

        If (conv.ToLower() <> conv) Then
            ret += 0.5
            conv = conv.ToLower()
        End If

        ret += Asc(conv)

        Return ret
    End Function

    Function exArraySwap(ByRef arr As System.Array, ByVal id1 As Long, ByVal id2 As Long)
        Dim s As Object

        s = arr(id1)
        arr(id1) = arr(id2)
        arr(id2) = s

        Return arr
    End Function

End Module
