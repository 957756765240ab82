Imports Xunit

Public Class WeldeRoTests
    <Fact>
    Public Sub EachIfStylePricesTheGroupByItsBandAndShowsItsFlowchartAndCode()
        Dim frm As New WeldeRo.frmBelbeVel
        frm.Show()
        ' These prices imply $5 each for 1 to 4 people, $4 for 5 to 9, $3.50 for 10 to 20 and $3
        ' from 21, for example 21 * 3 = $63.00. Each band edge is tested on both sides.
        Dim prices As New Dictionary(Of Integer, String) From {
            {1, "$5.00"}, {4, "$20.00"}, {5, "$20.00"}, {7, "$28.00"}, {9, "$36.00"}, {10, "$35.00"}, {20, "$70.00"}, {21, "$63.00"}, {25, "$75.00"}}
        For Each style As Button In {frm.btnStacked, frm.btnNested, frm.btnElseIf}
            For Each price As KeyValuePair(Of Integer, String) In prices
                frm.nudNum.Value = price.Key
                ' The picture and the code box are cleared first, so the NotNull and Contains
                ' checks see only what this click produced.
                frm.picFlowchart.Image = Nothing
                frm.rtbCode.Clear()
                style.PerformClick()
                Assert.Equal(price.Value, frm.lblAdmission.Text)
                Assert.NotNull(frm.picFlowchart.Image)
                Assert.Contains("decAdmission = decRate * bytNum", frm.rtbCode.Text)
            Next
        Next
        frm.Close()
    End Sub

    <Fact>
    Public Sub TheGroupSizeShowsWholeInItsBox()
        Dim frm As New WeldeRo.frmBelbeVel
        frm.Show()
        ' 100 is a three-digit size.
        frm.nudNum.Value = 100
        Assert.True(ShowsWholeNumber(frm.nudNum))
        frm.Close()
    End Sub
End Class
