''' <summary>
''' Drives the program through its main window and options window as a user does; the globals are
''' shared, so the tests run one at a time (-parallel none).
''' </summary>
Public Class form_main_test
    ''' <summary>
    ''' These are the project's default form instances, the same ones form_main refers to as
    ''' form_options, so options set here are the ones the sort reads.
    ''' </summary>
    Private ReadOnly Main As form_main = Global.Sortierverfahren.My.MyProject.Forms.form_main
    Private ReadOnly Options As form_options = Global.Sortierverfahren.My.MyProject.Forms.form_options

    ''' <summary>
    ''' Runs before each test. The forms and globals persist between tests, so this resets splitting
    ''' to characters and turns off stepwise display and auto sorting.
    ''' </summary>
    Public Sub New()
        Main.Show()
        Options.radSplitChar.Checked = True
        Options.chkGraphEnabled.Checked = False
        Options.chkAutoEnabled.Checked = False
    End Sub

    Private Function Sort(ByVal input As String, ByVal button As Button) As String
        Main.txtInput.Text = input
        ' PerformClick runs the handler synchronously, so the output is read only after the sort
        ' returns.
        button.PerformClick()
        Return Main.txtOutput.Text
    End Function

    ' Runs a sort while a timer calls onTick every 30 ms, as a user acting during the sort.
    Private Function SortWithTimer(ByVal input As String, ByVal onTick As EventHandler) As String
        ' A WinForms timer ticks only while messages are processed, so onTick fires during a sort
        ' only if that sort lets events run.
        Dim timer As New Timer With {.Interval = 30}
        AddHandler timer.Tick, onTick
        timer.Start()
        Sort(input, Main.xSortBubble)
        ' Disposing stops the timer, so no tick reaches later tests.
        timer.Dispose()
        Return Main.txtOutput.Text
    End Function

    <Fact>
    Sub Start_ShowsOptionsBesideMain_AndReopensThemAfterClose()
        Assert.True(Options.Visible)
        Assert.Equal(Main.Left + Main.Width + 5, Options.Left)
        Assert.Equal(Main.Top, Options.Top)

        Options.Close()
        Assert.False(Options.Visible)
        Main.xOptions.PerformClick()
        Assert.True(Options.Visible)
    End Sub

    <Theory>
    <InlineData("xSortBubble", "Bubble Sort")>
    <InlineData("xSortIntern", "VB.Net-Intern Sort")>
    <InlineData("xSortQuick", "Quick Sort")>
    Sub SortByCharacters_ShowsResultMethodAndTime(ByVal button As String, ByVal method As String)
        ' Controls looks the button up by name among the form's direct child controls.
        Assert.Equal("abcd", Sort("dcba", Main.Controls(button)))
        Assert.Equal(method, Main.lblStatus.Text)
        Assert.Matches("^\d+[.,]\d{3} ms$", Main.lblTime.Text)
    End Sub

    <Fact>
    Sub RippleSort_SortsCharacters()
        Assert.Equal("abcde", Sort("cdeab", Main.xSortRipple))
    End Sub

    <Fact>
    Sub QuickSort_ReturnsOnEmptyInput()
        ' The output is prefilled so that an empty result shows the output was replaced, not left
        ' as it was.
        Main.txtOutput.Text = "vorher"
        Assert.Equal("", Sort("", Main.xSortQuick))
    End Sub

    <Fact>
    Sub SortByWords_DropsPunctuation_AndEndsEachWordWithSpace()
        Options.radSplitWord.Checked = True
        ' Punctuation is removed and "apfel" sorts before "Birne" despite its lower case.
        Assert.Equal("apfel Birne Kiwi ", Sort("Kiwi, apfel! Birne.", Main.xSortBubble))
    End Sub

    <Fact>
    Sub SortBySeparator_SortsParts_AndDoesNothingWithoutSeparator()
        Options.radSplitSep.Checked = True
        Options.txtSplitSep.Text = ";"
        Assert.Equal("Apfel birne kiwi ", Sort("kiwi;Apfel;birne", Main.xSortQuick))
        Options.txtSplitSep.Text = ", "
        Assert.Equal("Apfel birne kiwi ", Sort("kiwi, Apfel, birne", Main.xSortQuick))

        Options.txtSplitSep.Text = ""
        ' With an empty separator nothing is sorted, so the output still holds the previous result
        ' rather than "a;b".
        Assert.Equal("Apfel birne kiwi ", Sort("b;a", Main.xSortQuick))
    End Sub

    <Fact>
    Sub Stepwise_ColoursAndShowsActiveElement_ThenShowsSortedText()
        Options.chkGraphEnabled.Checked = True
        Options.chkGraphColor.Checked = True
        ' The interval sets the delay per step in milliseconds.
        Options.numGraphInterval.Value = 10
        Dim letters As String = "", colours As New List(Of Color)

        Dim result = SortWithTimer("hgfedcba", Sub()
                                                   letters &= Main.lblGraphLetter.Text
                                                   colours.Add(Main.txtOutput.SelectionBackColor)
                                               End Sub)

        Assert.Equal("abcdefgh", result)
        ' 28 swaps, each after its 10 ms delay.
        Assert.True(Double.Parse(Main.lblTime.Text.Replace(" ms", "")) >= 280)
        Assert.NotEqual("", letters)
        Assert.Contains(Color.LightBlue, colours)
        Assert.False(Main.lblGraphLetter.Visible)
    End Sub

    <Fact>
    Sub Abort_StopsStepwiseSort_AndShowsPartlySortedText()
        Options.chkGraphEnabled.Checked = True
        Options.numGraphInterval.Value = 25
        Dim input = "zyxwvutsrqponmlkjihgfedcba"

        ' Abort is clicked at the first tick, after about 30 ms. The 26 reversed letters need
        ' 26*25/2 = 325 swaps, which at 25 ms each is over 8 s, so the sort stops early.
        Dim result = SortWithTimer(input, Sub() Main.xSortAbort.PerformClick())

        Assert.NotEqual(input, result)
        Assert.NotEqual("abcdefghijklmnopqrstuvwxyz", result)
        ' Sorting the result's characters confirms the abort lost and duplicated no letter.
        Assert.Equal("abcdefghijklmnopqrstuvwxyz", String.Concat(result.OrderBy(Function(c) c)))
        Assert.False(Main.xSortAbort.Enabled)
    End Sub

    ' Types the input, clears the output and lets the events of the next 300 ms run.
    Private Function AfterTicks(ByVal input As String) As String
        Main.txtInput.Text = input
        Main.txtOutput.Text = ""
        ' Busy-waits while pumping messages so that timeAuto ticks can fire.
        Dim until = Now.AddMilliseconds(300)
        Do While Now < until
            Application.DoEvents()
        Loop
        Return Main.txtOutput.Text
    End Function

    <Theory>
    <InlineData("radAutoIntern", "VB.Net-Intern Sort")>
    <InlineData("radAutoLast", "Ripple Sort")>
    Sub AutoSort_TickSortsInputWithChosenMethod(ByVal radio As String, ByVal method As String)
        ' Runs a ripple sort first so the last-run method is Ripple Sort, which the radAutoLast
        ' case expects.
        Sort("ba", Main.xSortRipple)
        Options.chkAutoEnabled.Checked = True
        CType(Options.grpAuto.Controls(radio), RadioButton).Checked = True
        ' 50 ms gives about six ticks within the 300 ms window.
        Options.numAutoInterval.Value = 50

        Assert.Equal("xyz", AfterTicks("zyx"))
        Assert.Equal(method, Main.lblStatus.Text)
    End Sub

    <Fact>
    Sub AutoSort_Off_SortsNothing_EvenWhenIntervalChanges()
        ' Changing the interval while auto sorting is off must not start the timer.
        Options.numAutoInterval.Value = 60
        Assert.Equal("", AfterTicks("zyx"))
    End Sub

    <Fact>
    Sub EvaluateChar_KeysFirstCharacterByLetterCaseAndAccent()
        ' An empty string gives 0 and only the first character counts, so "az" gives 97 (a). A
        ' capital adds 0.5 to its lowercase value: A = 97 + 0.5 and Ä = 97.75 + 0.5 = 98.25, which
        ' ranks Ä after b.
        Assert.Equal(0.0, exEvaluateChar(""))
        Assert.Equal(97.0, exEvaluateChar("az"))
        Assert.Equal(97.5, exEvaluateChar("A"))
        Assert.Equal(97.75, exEvaluateChar("ä"))
        Assert.Equal(98.0, exEvaluateChar("b"))
        Assert.Equal(98.25, exEvaluateChar("Ä"))
    End Sub
End Class
