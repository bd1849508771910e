''' <summary>
''' Runs one sort from the main form: exDoSort splits the input, exInitSort refuses a second run
''' while G_IS_SORTING is set and starts the timer, a sorter is chosen by name, and exFinishSort
''' shows the elapsed milliseconds and resets the form. Sorters call exVisualizeStepwise to redraw
''' while working.
''' </summary>
Module mod_sort

    '# Laufende Sortierung
    Public G_IS_SORTING As Boolean
    Public G_ABORT_SORT As Boolean
    Public G_LAST_SORT As String

    '# Zeitmessung
    Public G_TIME_COUNTER1 As Long
    Public G_TIME_COUNTER2 As Long
    Public G_TIME_FREQUENCY As Long

    Sub exDoSort(ByVal type)
        Dim temp As String = form_main.txtInput.Text
        Dim arr() As String

        temp = temp.Replace(vbLf, "")

        ' G_CFG_SPLIT picks characters, space-separated words without . ? ! and commas, or parts
        ' split on G_CFG_SPLIT_SEPARATOR; any other value, or an empty separator, ends the run.
        If (G_CFG_SPLIT = "Zeichen") Then
            'Get Array
            arr = exGetArrayFromText(temp)
        ElseIf (G_CFG_SPLIT = "Wörter") Then
            temp = temp.Replace(".", "")
            temp = temp.Replace("?", "")
            temp = temp.Replace("!", "")
            temp = temp.Replace(",", "")
            ' Runs of spaces leave empty entries, which become lone spaces once each part gets its
            ' trailing space.
            arr = exSplitArrayFromText(temp, " ")
            arr = exAppendTextToArray(arr, " ", True)
        ElseIf (G_CFG_SPLIT = "Trennzeichen") Then
            If (G_CFG_SPLIT_SEPARATOR = "") Then
                Return
            End If
            arr = exSplitArrayFromText(temp, G_CFG_SPLIT_SEPARATOR)
            ' Parts are rejoined with a space, not the separator, the last one included as for words.
            arr = exAppendTextToArray(arr, " ", True)
        Else
            Return
        End If

        ' Returns without sorting while another sort is in progress.
        If Not exInitSort(type) Then Return

        ' An unmatched type leaves the input order, which is still written out and timed.
        Select Case type
            Case "Bubble Sort"
                arr = exBubbleSort(arr)
            Case "VB.Net-Intern Sort"
                arr = exInternSort(arr)
            Case "Ripple Sort"
                arr = exRippleSort(arr)
            Case "Quick Sort"
                arr = exQuickSort(arr)
        End Select

        form_main.txtOutput.Text = exGetTextFromArray(arr)

        G_LAST_SORT = type

        exFinishSort()
    End Sub


    Function exInitSort(ByVal type)
        If (G_IS_SORTING) Then
            Return False
        End If

        G_IS_SORTING = True
        G_ABORT_SORT = False
        form_main.lblGraphLetter.Visible = True

        form_main.xSortAbort.Enabled = True
        form_main.exSetStatus(type)
        G_LAST_SORT = type
        form_main.lblTime.Text = "Sortiert..."
        form_main.Refresh()

        exStartTimer()
        form_main.txtOutput.Text = ""

        Return True
    End Function

    Sub exFinishSort()
        form_main.exSetTime(exStopTimer())
        G_IS_SORTING = False
        form_main.lblGraphLetter.Visible = False
        form_main.lblGraphLetter.Text = ""
        form_main.xSortAbort.Enabled = False
    End Sub

    Sub exStartTimer()
        QueryPerformanceCounter(G_TIME_COUNTER1)
    End Sub

    Function exStopTimer()
        QueryPerformanceCounter(G_TIME_COUNTER2)
        QueryPerformanceFrequency(G_TIME_FREQUENCY)

        ' Converts the tick difference to milliseconds, e.g. 5000 ticks at 1,000,000 per second
        ' give 5.
        Return ((G_TIME_COUNTER2 - G_TIME_COUNTER1) / G_TIME_FREQUENCY) * 1000
    End Function

    Sub exVisualizeStepwise(ByRef arr, ByVal j)
        Dim i, ln

        ' Does nothing unless stepwise display is on with a positive delay.
        If (G_CFG_STEPWISE And (G_CFG_STEPWISE_DELAY > 0)) Then
            Sleep(G_CFG_STEPWISE_DELAY)
            form_main.txtOutput.Text = exGetTextFromArray(arr)
            form_main.txtOutput.Refresh()

            'Selection
            If (G_CFG_STEPWISE_COLOR And j > 1) Then
                ' The highlight starts after the combined length of the elements before index j-1;
                ' for {"ab ","c "} and j 2 that is 3, spanning the 2 characters of "c ".
                ln = 0
                For i = 0 To j - 2
                    ln += (arr(i)).Length
                Next i
                form_main.txtOutput.SelectionStart = ln
                form_main.txtOutput.SelectionLength = arr(j - 1).Length
                form_main.txtOutput.SelectionBackColor = Color.LightBlue
            End If

            If (form_main.lblGraphLetter.Text <> arr(j - 1)) Then
                form_main.lblGraphLetter.Text = arr(j - 1)
                ' Puts the label at the bottom-right corner inside the output box.
                form_main.lblGraphLetter.Top() = (form_main.txtOutput.Top() + form_main.txtOutput.Height()) - form_main.lblGraphLetter.Height()
                form_main.lblGraphLetter.Left() = (form_main.txtOutput.Left() + form_main.txtOutput.Width()) - form_main.lblGraphLetter.Width()
            End If

            form_main.txtOutput.Refresh()
        End If
    End Sub

End Module
