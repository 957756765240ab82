Imports System.IO
Imports Xunit

Public Class StudScoresCSTests
    <Fact>
    Public Sub LoadReadsTheScoresAndSaveShowsTheStatisticsAndWritesTheGrades()
        Dim frm As New StudScoresCS.frmStudTestScores
        frm.Show()
        ' Saving stays off until scores are loaded.
        Assert.False(frm.mnuFileSaveGrades.Enabled)
        ' Cancelling the open dialog loads nothing and leaves Load on.
        Assert.Single(Answering(Sub() frm.mnuFileLoadScores.PerformClick(), "Cancel"))
        Assert.True(frm.mnuFileLoadScores.Enabled)
        ' StudTestScores.dat: 103,85,90,78,92 / 101,70,80,80,60 / 105,95,90,88,100 / 102,70,75,90,85 / 104,60,55,65,50
        Assert.Single(Answering(Sub() frm.mnuFileLoadScores.PerformClick(), Path.GetFullPath("StudTestScores.dat")))
        Assert.False(frm.mnuFileLoadScores.Enabled)
        Assert.True(frm.mnuFileSaveGrades.Enabled)
        Dim grades As String = Path.GetFullPath("StudGrades.dat")
        ' The file is removed first, so the File.Exists and ReadAllLines checks reflect only this
        ' save.
        File.Delete(grades)
        ' Cancelling the save dialog writes and shows nothing and leaves Save on.
        Assert.Single(Answering(Sub() frm.mnuFileSaveGrades.PerformClick(), "Cancel"))
        Assert.False(File.Exists(grades))
        Assert.Equal("", frm.rtbOut.Text)
        Assert.True(frm.mnuFileSaveGrades.Enabled)
        Assert.Single(Answering(Sub() frm.mnuFileSaveGrades.PerformClick(), grades))
        Dim lines() As String = frm.rtbOut.Lines
        ' Test 1 scores are 85, 70, 95, 70, 60. Their mean is 380 / 5 = 76.00, the sorted middle
        ' value is 70 and the most frequent is 70. The squared deviations sum to 770, and √(770 /
        ' 5) = 12.41, so the spread divides by the count. The high score 95 belongs to 105.
        Assert.Equal({"             Test 1 Results", "", "Total Students: 5", "Mean Score: 76.00", "Median Score: 70", "Mode Score: 70",
                      "Standard Deviation: 12.41", "High Score: 95", "High Scorers:", "105", ""}, lines.Take(11))
        Assert.Equal({"High Score: 100", "High Scorers:", "105"}, lines.SkipWhile(Function(l) l <> "             Test 4 Results").Skip(7).Take(3))
        ' Each final average is the mean of four scores: 101 has 70, 80, 80, 60, giving 290 / 4 =
        ' 72.5, a C, and 103 has 345 / 4 = 86.25, shown as 86.3, a B.
        Dim final() As String = {"101  72.5     C", "102  80.0     B", "103  86.3     B", "104  57.5     F", "105  93.3     A"}
        Assert.Equal(final, lines.SkipWhile(Function(l) l <> "ID   Average Grade").Skip(1).Take(5))
        Assert.Equal(final, File.ReadAllLines(grades))
        ' Save turns off once the grades are written.
        Assert.False(frm.mnuFileSaveGrades.Enabled)
        frm.Close()
    End Sub
End Class
