Imports Xunit

Public Class GPATests
    <Fact>
    Public Sub EachIfStyleClassifiesTheGpaAndShowsItsFlowchartAndCode()
        Dim frm As New GPA.frmGPA
        frm.Show()
        ' The keys sit at and just below each cutoff (3.5, 3.0, 2.0, plus 0), so every style's
        ' comparisons are checked on both sides of each boundary; for example 3.49 must come out
        ' as Scholarship, not Dean's List.
        Dim standings As New Dictionary(Of Decimal, String) From {
            {3.75D, "Dean's List"}, {3.5D, "Dean's List"}, {3.49D, "Scholarship"}, {3D, "Scholarship"},
            {2.99D, "Good Standing"}, {2D, "Good Standing"}, {1.99D, "Probation"}, {0D, "Probation"}}
        For Each style As Button In {frm.btnStacked, frm.btnNested, frm.btnElseIf}
            For Each standing As KeyValuePair(Of Decimal, String) In standings
                frm.nudGPA.Value = standing.Key
                ' Both outputs are blanked before each click, so the NotNull and Contains checks
                ' below prove that this click filled them and that an earlier click did not leave
                ' them behind.
                frm.picFlowchart.Image = Nothing
                frm.rtbCode.Clear()
                style.PerformClick()
                Assert.Equal(standing.Value, frm.lblStanding.Text)
                Assert.NotNull(frm.picFlowchart.Image)
                Assert.Contains("lblStanding.Text = strStanding", frm.rtbCode.Text)
            Next
        Next
        frm.Close()
    End Sub

    <Fact>
    Public Sub TheGpaShowsWholeInItsBox()
        Dim frm As New GPA.frmGPA
        frm.Show()
        frm.nudGPA.Value = 3.25D
        Assert.True(ShowsWholeNumber(frm.nudGPA))
        frm.Close()
    End Sub
End Class
