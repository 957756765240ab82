Imports Xunit

Public Class ClassGradeArrayTests
    ''' <summary>
    ''' Sets the three score boxes and then clicks btnStudent, which records one student.
    ''' </summary>
    Private Shared Sub Grade(frm As ClassGradeArray.frmMain, midterm As Integer, paper As Integer, final As Integer)
        frm.nudMidterm.Value = midterm
        frm.nudPaper.Value = paper
        frm.nudFinal.Value = final
        frm.btnStudent.PerformClick()
    End Sub

    <Fact>
    Public Sub FiveStudentsAreGradedThenAveraged()
        Dim frm As New ClassGradeArray.frmMain
        frm.Show()
        Grade(frm, 80, 90, 70)
        Assert.Equal("1 Completed", frm.lblNum.Text)
        Assert.EndsWith("78%     C", frm.rtbOut.Lines(3))
        Grade(frm, 100, 100, 90)
        Assert.EndsWith("95%     A", frm.rtbOut.Lines(4))
        Grade(frm, 80, 80, 80)
        Assert.EndsWith("80%     B", frm.rtbOut.Lines(5))
        Grade(frm, 60, 60, 60)
        Assert.EndsWith("60%     D", frm.rtbOut.Lines(6))
        ' After four students, Average is still off. After the fifth, Student turns off instead.
        Assert.False(frm.btnAverage.Enabled)
        Grade(frm, 50, 40, 30)
        Assert.EndsWith("37%     F", frm.rtbOut.Lines(7))
        Assert.Equal("5 Completed", frm.lblNum.Text)
        Assert.False(frm.btnStudent.Enabled)
        frm.btnAverage.PerformClick()
        ' The five percents shown add up to 78 + 95 + 80 + 60 + 37 = 350, and 350 / 5 = 70.0. Once
        ' the average is shown, Average turns off again.
        Assert.EndsWith("70.0%", frm.rtbOut.Lines(8))
        Assert.False(frm.btnAverage.Enabled)
        frm.Close()
    End Sub

    <Fact>
    Public Sub TheThreeScoresShowWholeInTheirBoxes()
        Dim frm As New ClassGradeArray.frmMain
        frm.Show()
        frm.nudMidterm.Value = 100
        ' Each score box is set to 100, its widest value, before the screen check looks for hidden
        ' digits.
        Assert.True(ShowsWholeNumber(frm.nudMidterm))
        frm.nudPaper.Value = 100
        Assert.True(ShowsWholeNumber(frm.nudPaper))
        frm.nudFinal.Value = 100
        Assert.True(ShowsWholeNumber(frm.nudFinal))
        frm.Close()
    End Sub
End Class
