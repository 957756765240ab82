Imports Xunit

Public Class GuessingGameTests
    <Fact>
    Public Sub StartThenGuessingFindsTheNumberAndCountsEveryGuess()
        Dim frm As New GuessingGame.frmGuessingGame
        frm.Show()
        frm.btnStart.PerformClick()
        Assert.True(frm.btnGuess.Enabled)
        Assert.False(frm.btnStart.Enabled)
        Assert.Equal("0", frm.lblNumGuesses.Text)
        ' A binary search over 1..100 finds the number in at most 7 guesses (2^7 = 128 > 100), and
        ' each guess must raise the displayed count by exactly one.
        Dim low As Integer = 1, high As Integer = 100, guesses As Integer = 0
        Do
            Dim guess As Integer = (low + high) \ 2
            frm.nudGuess.Value = guess
            frm.btnGuess.PerformClick()
            guesses += 1
            Assert.Equal(guesses.ToString, frm.lblNumGuesses.Text)
            Select Case frm.lblResponse.Text
                Case "Too High" : high = guess - 1
                Case "Too Low" : low = guess + 1
                ' Any response other than the two hints ends the loop; the next assert then
                ' requires it to be "Correct".
                Case Else : Exit Do
            End Select
        Loop
        Assert.Equal("Correct", frm.lblResponse.Text)
        Assert.False(frm.btnGuess.Enabled)
        Assert.True(frm.btnStart.Enabled)
        frm.Close()
    End Sub

    <Fact>
    Public Sub TheGuessShowsWholeInItsBox()
        Dim frm As New GuessingGame.frmGuessingGame
        frm.Show()
        frm.nudGuess.Value = 100
        Assert.True(ShowsWholeNumber(frm.nudGuess))
        frm.Close()
    End Sub
End Class
