''' <summary>
''' Sorts the array with alternating forward and backward bubble passes, comparing exEvaluateChar
''' keys, redrawing after each swap and returning early once G_ABORT_SORT is set.
''' </summary>
Module mod_sort_ripple

    Public Function exRippleSort(ByVal arr As System.Array)

        On Error Resume Next

        Dim endpos As Integer
        Dim k As Integer = 0
        Dim i As Integer = 0

        ' Each round k fixes positions k-1 and Length-k, so about half the length in rounds
        ' suffices; the Integer conversion rounds to even, e.g. 5/2 = 2.5 becomes 2.
        endpos = arr.Length / 2

        For k = 1 To endpos

            For i = 1 To arr.Length - k

                If exEvaluateChar(arr(i - 1)) > exEvaluateChar(arr(i)) Then

                    arr = mod_helper.exArraySwap(arr, i - 1, i)
                    exVisualizeStepwise(arr, i + 1)
                    Application.DoEvents()

                    If G_ABORT_SORT = True Then
                        Return arr

                    End If
                End If

            Next i

            For i = arr.Length - 1 To k Step -1

                If exEvaluateChar(arr(i - 1)) > exEvaluateChar(arr(i)) Then

                    arr = mod_helper.exArraySwap(arr, i - 1, i)
                    exVisualizeStepwise(arr, i)
                    Application.DoEvents()

                    If G_ABORT_SORT = True Then
                        Return arr

                    End If
                End If

            Next i

        Next k

        Return arr

    End Function

End Module
