''' <summary>
''' Sorts with the framework's default string ordering, not exEvaluateChar.
''' </summary>
Module mod_sort_intern

    Function exInternSort(ByVal arr As System.Array)
        On Error Resume Next

        Array.Sort(arr)
        Return arr
    End Function


End Module
