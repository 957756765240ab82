Imports Xunit

Public Class LargestTests
    <Fact>
    Public Sub EachMethodShowsTheLargestWithItsFlowchartAndCode()
        Dim frm As New Largest.frmLargest
        frm.Show()
        ' Each row is the three inputs followed by the expected largest; the rows put the maximum
        ' in each position and include ties (1,1,10; 9,2,9; 5,5,5), so every method is checked on
        ' both strict and equal comparisons.
        Dim cases()() As Integer = {New Integer() {3, 7, 5, 7}, New Integer() {6, 3, 2, 6}, New Integer() {1, 1, 10, 10},
                                    New Integer() {9, 2, 9, 9}, New Integer() {2, 8, 4, 8}, New Integer() {5, 5, 5, 5}}
        For Each method As Button In {frm.btnFirst, frm.btnSecond, frm.btnThird, frm.btnFourth}
            For Each numbers() As Integer In cases
                frm.nudNum1.Value = numbers(0)
                frm.nudNum2.Value = numbers(1)
                frm.nudNum3.Value = numbers(2)
                ' The flowchart and the code box are blanked before each click, so the checks
                ' below see only what this method wrote.
                frm.picFlowchart.Image = Nothing
                frm.rtbCode.Clear()
                method.PerformClick()
                Assert.Equal(numbers(3).ToString, frm.lblLargest.Text)
                Assert.NotNull(frm.picFlowchart.Image)
                Assert.Contains("lblLargest.Text = shoLargest.ToString", frm.rtbCode.Text)
            Next
        Next
        frm.Close()
    End Sub

    <Fact>
    Public Sub TheThreeNumbersShowWholeInTheirBoxes()
        Dim frm As New Largest.frmLargest
        frm.Show()
        frm.nudNum1.Value = 10
        Assert.True(ShowsWholeNumber(frm.nudNum1))
        frm.nudNum2.Value = 10
        Assert.True(ShowsWholeNumber(frm.nudNum2))
        frm.nudNum3.Value = 10
        Assert.True(ShowsWholeNumber(frm.nudNum3))
        frm.Close()
    End Sub
End Class
