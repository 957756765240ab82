Public Class frmGuessingGame
    ''' <summary>
    ''' Secret number from 1 to 100. Rnd() is below 1, so Int(Rnd() * 100 + 1) tops out at 100, e.g.
    ''' 0.537 gives 54.
    ''' </summary>
    Private mbytNum As Byte
    Private mshoNumGuesses As Short

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        'Get Random Number between 1 and 100
        mbytNum = CByte(Int(Rnd() * 100 + 1))
        btnGuess.Enabled = True ' Enable guesses. This button is disabled due to initialization.
        btnStart.Enabled = False ' Prevent them from starting a new game in the middle of this one
        mshoNumGuesses = 0 ' Initialize the number of guesses to zero
        lblNumGuesses.Text = mshoNumGuesses.ToString ' Display the number of guesses, 0 
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub

    Private Sub btnGuess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuess.Click
        Dim bytGuess As Byte ' temp variable to hold the guess
        Dim strResponse As String ' temp variable to hold the response

        ' The up-down box runs from 1 to 100, with Maximum left at its default, so the value fits
        ' in a Byte.
        bytGuess = CByte(nudGuess.Text) ' Convert guess value to byte and store it.

        Select Case bytGuess ' Select case straightens out multiple if-then's. Not needed for small number of choices.
            Case mbytNum
                strResponse = "Correct"
                btnGuess.Enabled = False ' No more guesses
                btnStart.Enabled = True ' Now we can start a new game
            Case Is > mbytNum
                strResponse = "Too High"
            Case Else
                strResponse = "Too Low"
        End Select

        ' The winning guess is counted too.
        mshoNumGuesses += 1 ' Same as mshoNumGuesses = mshoNumGuesses + 1
        lblResponse.Text = strResponse
        lblNumGuesses.Text = mshoNumGuesses.ToString ' Change num of guesses to string and display.
    End Sub

    Private Sub frmGuessingGame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seeds Rnd from the system timer; without it every run deals the same sequence of secret
        ' numbers.
        Randomize()
    End Sub
End Class
