''' <summary>
''' Sorts an array in place by recursive quicksort, ordering elements by the keys exEvaluateChar
''' returns. Swaps go through mod_helper.exArraySwap, the array is redrawn after each partition
''' step, and sorting stops once G_ABORT_SORT is set.
''' </summary>
Module mod_sort_quick

    Public Function exQuickSort(ByVal arr As System.Array)
        ' Arrays with fewer than two elements are returned unchanged.
        If 0 < arr.Length - 1 Then QuickSort(arr, 0, arr.Length - 1)
        Return arr
    End Function


    Public Sub QuickSort(ByRef arr, ByVal arr_start, ByVal arr_end)

        On Error Resume Next

        Dim idx_1 As Integer = arr_start
        Dim idx_2 As Integer = arr_end
        ' The pivot value is read once before any swaps, so moving that element later does not
        ' shift the bound.
        Dim mid_wert = arr((arr_start + arr_end) \ 2)

        Do

            Do While exEvaluateChar(arr(idx_1)) < exEvaluateChar(mid_wert)
                ' Nach rechts bis Wert >= MID gefunden

                idx_1 = idx_1 + 1

            Loop

            Do While exEvaluateChar(arr(idx_2)) > exEvaluateChar(mid_wert)
                ' Nach links bis Wert <= MID gefunden

                idx_2 = idx_2 - 1

            Loop

            If idx_1 <= idx_2 Then
                ' Tauschen

                arr = mod_helper.exArraySwap(arr, idx_1, idx_2)

                idx_1 = idx_1 + 1
                idx_2 = idx_2 - 1

            End If

            exVisualizeStepwise(arr, idx_1)
            Application.DoEvents()

            If G_ABORT_SORT Then
                ' This leaves only the current call; pending outer calls still recurse, and each
                ' exits after one step while the flag stays set.
                Exit Sub
            End If

        Loop Until idx_1 > idx_2

        If arr_start < idx_2 Then QuickSort(arr, arr_start, idx_2)
        If idx_1 < arr_end Then QuickSort(arr, idx_1, arr_end)

    End Sub

End Module
