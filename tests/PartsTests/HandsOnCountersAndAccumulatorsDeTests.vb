Imports Xunit

Public Class HandsOnCountersAndAccumulatorsDeTests
    ''' <summary>
    ''' Clicks the button the given number of times and records the label after each click; ToArray
    ''' forces the lazy Select to run now, in order, so every click happens before the array is
    ''' returned.
    ''' </summary>
    Private Shared Function Clicks(button As Button, label As Label, times As Integer) As String()
        Return Enumerable.Range(1, times).Select(Function(i)
                                                     button.PerformClick()
                                                     Return label.Text
                                                 End Function).ToArray()
    End Function

    <Fact>
    Public Sub TheLocalCounterRestartsWhileTheModuleCountersKeepTheirValues()
        Dim frm As New HandsOnCountersAndAccumulatorsDemo.frmHandsOn
        frm.Show()
        ' The local counter is created again on each click, so it shows 1 every time, while the
        ' module counter keeps climbing.
        Assert.Equal({"1", "1", "1"}, Clicks(frm.btnLocalCounter, frm.lblLocalCounter, 3))
        Assert.Equal({"1", "2", "3"}, Clicks(frm.btnModuleCounter, frm.lblModuleCounter, 3))
        ' The countdown starts from 10, so the first click already shows 9.
        Assert.Equal({"9", "8", "7"}, Clicks(frm.btnCountdown, frm.lblCountdown, 3))
        frm.Close()
    End Sub

    <Fact>
    Public Sub TheLocalAccumulatorShowsTheEntryWhileTheModuleOneKeepsARunningTotal()
        Dim frm As New HandsOnCountersAndAccumulatorsDemo.frmHandsOn
        frm.Show()
        ' Each row is {entry, expected local label, expected module label}: entering 5, 5 and then
        ' 7 shows 5, 5, 7 locally, while the module totals run 5, 10 (5 + 5) and 17 (10 + 7).
        For Each entry As String() In {New String() {"5", "5", "5"}, New String() {"5", "5", "10"}, New String() {"7", "7", "17"}}
            frm.txtNum.Text = entry(0)
            frm.btnLocalAccum.PerformClick()
            frm.btnModuleAccum.PerformClick()
            Assert.Equal({entry(1), entry(2)}, {frm.lblLocalAccum.Text, frm.lblModuleAccum.Text})
        Next
        frm.Close()
    End Sub

    <Fact>
    Public Sub HoveringAButtonShowsItsCode()
        Dim frm As New HandsOnCountersAndAccumulatorsDemo.frmHandsOn
        frm.Show()
        ' Each snippet only has to appear somewhere in the explanation, so the text around it may
        ' change; the countdown's snippet is its declaration line.
        Dim code As New Dictionary(Of Button, String) From {
            {frm.btnLocalCounter, "lblLocalCounter.Text = shoCount.ToString"}, {frm.btnModuleCounter, "lblModuleCounter.Text = mshoCount.ToString"},
            {frm.btnCountdown, "Dim mshoCountdown As Short = 10"}, {frm.btnLocalAccum, "Private Sub btnLocalAccum_Click..."},
            {frm.btnModuleAccum, "Private Sub btnModuleAccum_Click..."}, {frm.btnExit, "Private Sub btnExit_Click..."}}
        For Each button As KeyValuePair(Of Button, String) In code
            Raise(button.Key, "MouseHover", EventArgs.Empty)
            Assert.Contains(button.Value, frm.rtbExplain.Text)
        Next
        frm.Close()
    End Sub
End Class
