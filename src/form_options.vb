''' <summary>
''' Options window whose controls write sorting settings into shared G_CFG_ globals and drive
''' form_main's timeAuto timer, each change taking effect at once through its own handler. Load
''' places the window beside the main form, and Shown then raises the main form again. Closing only
''' hides the window, so the same instance and its control states survive later Show calls.
''' </summary>
Public Class form_options

    Private Sub form_options_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call exAlignToMain()
    End Sub

    Private Sub form_options_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Hide()
        ' Cancelling the close keeps the form from being disposed, so reopening it reuses the
        ' current settings.
        e.Cancel = True
    End Sub

#Region "Autom. Sortierung"
    Private Sub chkAutoEnabled_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAutoEnabled.CheckedChanged
        Dim bEnabledCtr = False
        ' Enabling reapplies the interval from numAutoInterval, while disabling only stops the
        ' timer.
        If chkAutoEnabled.Checked = True Then
            bEnabledCtr = True
            form_main.timeAuto.Enabled = True
            form_main.timeAuto.Interval = Convert.ToInt32(numAutoInterval.Value)
        Else
            form_main.timeAuto.Enabled = False
        End If

        ' The algorithm choices and interval are usable only while automatic sorting is checked.
        radAutoBubble.Enabled = bEnabledCtr
        radAutoIntern.Enabled = bEnabledCtr
        radAutoLast.Enabled = bEnabledCtr
        radAutoQuick.Enabled = bEnabledCtr
        radAutoRipple.Enabled = bEnabledCtr
        numAutoInterval.Enabled = bEnabledCtr

    End Sub

    Private Sub numAutoInterval_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAutoInterval.ValueChanged
        ' Enabled follows the checkbox, so an interval change never starts the timer while
        ' automatic sorting is off.
        form_main.timeAuto.Enabled = chkAutoEnabled.Checked
        form_main.timeAuto.Interval = Convert.ToInt32(numAutoInterval.Value)
    End Sub
#End Region

#Region "Schrittweise Sortierung"
    Private Sub chkGraphEnabled_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGraphEnabled.CheckedChanged
        ' Delay and colour matter only in stepwise mode, so their controls follow this checkbox.
        numGraphInterval.Enabled = chkGraphEnabled.Checked
        chkGraphColor.Enabled = chkGraphEnabled.Checked
        G_CFG_STEPWISE = chkGraphEnabled.Checked
    End Sub
    Private Sub chkGraphColor_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGraphColor.CheckedChanged
        G_CFG_STEPWISE_COLOR = chkGraphColor.Checked
    End Sub
    Private Sub numGraphInterval_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numGraphInterval.ValueChanged
        G_CFG_STEPWISE_DELAY = Convert.ToInt32(numGraphInterval.Value)
    End Sub
#End Region

#Region "Sortieren nach..."
    Private Sub radSplitChar_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radSplitChar.CheckedChanged
        G_CFG_SPLIT = "Zeichen"
    End Sub
    Private Sub radSplitWord_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radSplitWord.CheckedChanged
        G_CFG_SPLIT = "Wörter"
    End Sub
    Private Sub radSplitSep_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radSplitSep.CheckedChanged
        G_CFG_SPLIT = "Trennzeichen"
    End Sub
    Private Sub txtSplitSep_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSplitSep.TextChanged
        ' The text is stored as typed, empty included, whichever split mode is selected.
        G_CFG_SPLIT_SEPARATOR = txtSplitSep.Text
    End Sub
#End Region

    Sub exAlignToMain()
        ' A maximized main form leaves no room beside it, so the window is only raised; otherwise
        ' it sits 5 pixels right of the main form with matching tops.
        If form_main.WindowState = FormWindowState.Maximized Then
            Me.BringToFront()
        Else
            Me.Left = form_main.Left + form_main.Width + 5
            Me.Top = form_main.Top
        End If
    End Sub

    Private Sub form_options_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        form_main.BringToFront()
    End Sub
End Class
