''' <summary>
''' Connects the sort buttons and the auto timer to exDoSort, passing the display name of the chosen
''' method. The abort button only sets the shared G_ABORT_SORT flag. The timer reads the auto-sort
''' radio buttons on form_options. exSetStatus and exSetTime write the method name and the elapsed
''' milliseconds into the status labels.
''' </summary>
Public Class form_main

    Private Sub form_main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Creating the options window sets the sort settings from its defaults.
        form_options.Show()
    End Sub

#Region "Sortieren"
    Private Sub xSortBubble_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xSortBubble.Click
        Call exDoSort("Bubble Sort")
    End Sub
    Private Sub xSortIntern_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xSortIntern.Click
        Call exDoSort("VB.Net-Intern Sort")
    End Sub
    Private Sub xSortRipple_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xSortRipple.Click
        Call exDoSort("Ripple Sort")
    End Sub
    Private Sub xSortQuick_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xSortQuick.Click
        Call exDoSort("Quick Sort")
    End Sub
    Private Sub timeAuto_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timeAuto.Tick
        ' Letzte Auswahl repeats the method last run.
        Dim type As String = G_LAST_SORT
        ' Each check overwrites the one before it, so if none of these four buttons is checked,
        ' type keeps the G_LAST_SORT value.
        If form_options.radAutoBubble.Checked Then type = "Bubble Sort"
        If form_options.radAutoIntern.Checked Then type = "VB.Net-Intern Sort"
        If form_options.radAutoRipple.Checked Then type = "Ripple Sort"
        If form_options.radAutoQuick.Checked Then type = "Quick Sort"
        Call exDoSort(type)
    End Sub
    Private Sub xSortAbort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xSortAbort.Click
        G_ABORT_SORT = True
    End Sub
#End Region

    Private Sub xOptions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xOptions.Click
        form_options.Show()
    End Sub

    Sub exSetStatus(ByVal type As String)
        lblStatus.Text = type
    End Sub

    Sub exSetTime(ByVal ms As Double)
        ' The "0.000" pattern gives three decimals, so 12.34567 becomes "12.346 ms". The decimal
        ' separator follows the current culture.
        lblTime.Text = Format(ms, "0.000") & " ms"
    End Sub

End Class
