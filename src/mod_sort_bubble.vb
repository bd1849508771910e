''' <summary>
''' Bubble-sorts in place by exEvaluateChar of each part's first character, each pass moving the
''' smallest remaining part down to index i-1, redrawing after every swap and returning early,
''' partly sorted, once G_ABORT_SORT is set.
''' </summary>
Module mod_sort_bubble

    Function exBubbleSort(ByRef arr As System.Array)
        On Error Resume Next

        Dim i As Integer = 0
        Dim j As Integer = 0

        For i = 1 To arr.Length()
            For j = arr.Length() - 1 To i Step -1
                If (exEvaluateChar(arr(j)) < exEvaluateChar(arr(j - 1))) Then
                    arr = exArraySwap(arr, j, j - 1)
                    exVisualizeStepwise(arr, j)
                    System.Windows.Forms.Application.DoEvents()
                End If

                If (G_ABORT_SORT) Then
                    Return arr
                End If
            Next j


        Next i

        Return arr
    End Function

End Module
