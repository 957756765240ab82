Public Class frmRandomNumberDemo

    ''' <summary>
    ''' End stops the process at once, so FormClosing and FormClosed are not raised for this form.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles btnExit.Click
        End
    End Sub 'btnExit_Click

    ''' <summary>
    ''' Randomize with no argument seeds Rnd from the system timer. Without it, every run replays
    ''' the same sequence.
    ''' </summary>
    Private Sub btnRandomize_Click(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) _
                                   Handles btnRandomize.Click
        ' Randomize the random number generator
        Randomize()
    End Sub 'btnRandomize_Click

    ''' <summary>
    ''' Rnd returns a Single from 0 up to but never 1, so Rnd * 10 + 1 lies from 1 up to but not
    ''' including 11. Int drops the fraction, giving 1 to 10 with equal chances. For example, 0.95 *
    ''' 10 + 1 = 10.5 gives 10. Int returns a Single, and storing it in a Short needs an implicit
    ''' narrowing conversion, which only compiles with Option Strict Off.
    ''' </summary>
    Private Sub btn1To10_Click(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) _
                             Handles btn1To10.Click
        Dim fltRnd As Single

        ' Generate a random number
        fltRnd = Rnd()

        ' Convert the single into a random integer between 1 and 10
        Dim shoNum As Short = Int(fltRnd * 10 + 1)

        ' Display the integer
        lbl1To10.Text = shoNum.ToString()

        ' Display the actual single
        lbl1To10Actual.Text = fltRnd.ToString("n7")
    End Sub 'btn1To10_Click

    ''' <summary>
    ''' The text shown here is display only. Nothing runs it, so it must be kept in step with the
    ''' click handlers by hand.
    ''' </summary>
    Private Sub btnRandomize_MouseHover(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
                                        Handles btnRandomize.MouseHover
        ' When the mouse moves over the btnRandomize button, display
        ' the corresponding program code.
        rtbCode.Clear()
        rtbCode.AppendText("'Randomizes the random number generation" + _
                           " process" + ControlChars.CrLf)
        rtbCode.AppendText("'Click this button once to get a real" + _
                           " random number" + ControlChars.CrLf)
        rtbCode.AppendText("'Without it, the numbers follow a" + _
                           " predictable pattern" + ControlChars.CrLf + _
                           ControlChars.CrLf)
        rtbCode.AppendText("Randomize()" + ControlChars.CrLf)
    End Sub 'btnRandomize_MouseHover

    ''' <summary>
    ''' All buttons draw from one shared Rnd sequence. The five values listed describe a fresh,
    ''' unseeded sequence, so clicks on other buttons or on Randomize change what this button shows
    ''' next.
    ''' </summary>
    Private Sub btn1To10_MouseHover(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles btn1To10.MouseHover
        ' When the mouse moves over the btn1To10 button, display
        ' the corresponding program code.
        rtbCode.Clear()
        rtbCode.AppendText("'Generates a random integer from 1 to 10" + _
                           ControlChars.CrLf)
        rtbCode.AppendText("'First five numbers without Randomize()" + _
                           " 8, 6, 6, 3, 4" + _
                           ControlChars.CrLf + ControlChars.CrLf)
        rtbCode.AppendText("Dim shoNum As Short" + _
                           ControlChars.CrLf + ControlChars.CrLf)
        rtbCode.AppendText("shoNum = Int(Rnd() * 10 + 1)" + _
                           ControlChars.CrLf + ControlChars.CrLf)
        rtbCode.AppendText("lbl1To10.Text = shoNum.ToString" + _
                           ControlChars.CrLf)
    End Sub 'btn1To10_MouseHover

    ''' <summary>
    ''' Same scaling with 100 slots. For example, 0.555 * 100 + 1 = 56.5 gives 56.
    ''' </summary>
    Private Sub btn1To100_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
                              Handles btn1To100.Click
        Dim fltRnd As Single

        ' Generate a random number
        fltRnd = Rnd()

        ' Convert the single into a random integer between 1 and 100
        Dim shoNum As Short = Int(fltRnd * 100 + 1)

        ' Display the integer
        lbl1To100.Text = shoNum.ToString()

        ' Display the actual single
        lbl1To100Actual.Text = fltRnd.ToString("n7")
    End Sub 'btn1To100_Click

    Private Sub btn1To100_MouseHover(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles btn1To100.MouseHover
        ' When the mouse moves over the btn1To100 button, display
        ' the corresponding program code.
        rtbCode.Clear()
        rtbCode.AppendText("'Generates a random integer from 1 to 100" + _
                           ControlChars.CrLf)
        rtbCode.AppendText("'First five numbers without Randomize()" + _
                           " 71, 54, 58, 29, 31" + _
                           ControlChars.CrLf + ControlChars.CrLf)
        rtbCode.AppendText("Dim shoNum As Short" + _
                           ControlChars.CrLf + ControlChars.CrLf)
        rtbCode.AppendText("shoNum = Int(Rnd() * 100 + 1)" + _
                           ControlChars.CrLf + ControlChars.CrLf)
        rtbCode.AppendText("lbl1To100.Text = shoNum.ToString" + _
                           ControlChars.CrLf)
    End Sub 'btn1To100_MouseHover

    ''' <summary>
    ''' Same scaling with 52 slots, one per card. 0.999 * 52 + 1 = 52.948 gives 52, and since Rnd is
    ''' below 1, the result never reaches 53.
    ''' </summary>
    Private Sub btn1To52_Click(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) _
                             Handles btn1To52.Click
        Dim fltRnd As Single

        ' Generate a random number
        fltRnd = Rnd()

        ' Convert the single into a random integer between 1 and 52
        Dim shoNum As Short = Int(fltRnd * 52 + 1)

        ' Display the integer
        lbl1To52.Text = shoNum.ToString()

        ' Display the actual single
        lbl1To52Actual.Text = fltRnd.ToString("n7")
    End Sub 'btn1To52_Click

    Private Sub btn1To52_MouseHover(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles btn1To52.MouseHover
        ' When the mouse moves over the btn1To52 button, display
        ' the corresponding program code.
        rtbCode.Clear()
        rtbCode.AppendText("'Generates a random integer from 1 to 52" + _
                           ControlChars.CrLf)
        rtbCode.AppendText("'First five numbers without Randomize()" + _
                           " 37, 28, 31, 16, 16" + _
                           ControlChars.CrLf + ControlChars.CrLf)
        rtbCode.AppendText("Dim shoNum As Short" + _
                           ControlChars.CrLf + ControlChars.CrLf)
        rtbCode.AppendText("shoNum = Int(Rnd() * 52 + 1)" + _
                           ControlChars.CrLf + ControlChars.CrLf)
        rtbCode.AppendText("lbl1To52.Text = shoNum.ToString" + _
                           ControlChars.CrLf)
    End Sub 'btn1To52_MouseHover

    ''' <summary>
    ''' Same scaling with 6 slots, one per die face. For example, 0.5 * 6 + 1 = 4 gives 4.
    ''' </summary>
    Private Sub btn1To6_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles btn1To6.Click
        Dim fltRnd As Single

        ' Generate a random number
        fltRnd = Rnd()

        ' Convert the single into a random integer between 1 and 6
        Dim shoNum As Short = Int(fltRnd * 6 + 1)

        ' Display the integer
        lbl1To6.Text = shoNum.ToString()

        ' Display the actual single
        lbl1To6Actual.Text = fltRnd.ToString("n7")
    End Sub 'btn1To6_Click

    Private Sub btn1To6_MouseHover(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles btn1To6.MouseHover
        ' When the mouse moves over the btn1To6 button, display
        ' the corresponding program code.
        rtbCode.Clear()
        rtbCode.AppendText("'Generates a random integer from 1 to 6" + _
                           ControlChars.CrLf)
        rtbCode.AppendText("'First five numbers without Randomize()" + _
                           " 5, 4, 4, 2, 2" + _
                           ControlChars.CrLf + ControlChars.CrLf)
        rtbCode.AppendText("Dim shoNum As Short" + _
                           ControlChars.CrLf + ControlChars.CrLf)
        rtbCode.AppendText("shoNum = Int(Rnd() * 6 + 1)" + _
                           ControlChars.CrLf + ControlChars.CrLf)
        rtbCode.AppendText("lbl1To6.Text = shoNum.ToString" + _
                           ControlChars.CrLf)
    End Sub 'btn1To6_MouseHover

    ''' <summary>
    ''' The range -10 to 10 holds 21 whole numbers, hence * 21. Subtracting 10 shifts the span to
    ''' start at -10, from -10 up to but not including 11. Int rounds down toward negative infinity,
    ''' so 0.3 * 21 - 10 = -3.7 gives -4. Each value keeps an equal width of 1. Fix would truncate
    ''' toward zero, mapping everything from -1 to 1 onto 0 and so doubling its chance.
    ''' </summary>
    Private Sub btnNeg10To10_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles btnNeg10To10.Click
        Dim fltRnd As Single

        ' Generate a random number
        fltRnd = Rnd()

        ' Convert the single into a random integer between -10 and 10
        Dim shoNum As Short = Int(fltRnd * 21 - 10)

        ' Display the integer
        lblNeg10To10.Text = shoNum.ToString()

        ' Display the actual single
        lblNeg10To10Actual.Text = fltRnd.ToString("n7")
    End Sub 'btnNeg10To10_Click

    ''' <summary>
    ''' The formula in this text must match the one in btnNeg10To10_Click, including * 21 rather
    ''' than * 20.
    ''' </summary>
    Private Sub btnNeg10To10_MouseHover(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles btnNeg10To10.MouseHover
        ' When the mouse moves over the btnNeg10To10 button, display
        ' the corresponding program code.
        rtbCode.Clear()
        rtbCode.AppendText("'Generates a random integer from -10 to 10" + _
                           ControlChars.CrLf)
        rtbCode.AppendText("'First five numbers without Randomize()" + _
                           " 4, 1, 2, -4, -4" + _
                           ControlChars.CrLf + ControlChars.CrLf)
        rtbCode.AppendText("Dim shoNum As Short" + _
                           ControlChars.CrLf + ControlChars.CrLf)
        rtbCode.AppendText("shoNum = Int(Rnd() * 21 - 10)" + _
                           ControlChars.CrLf + ControlChars.CrLf)
        rtbCode.AppendText("lblNeg10To10.Text = shoNum.ToString" + _
                           ControlChars.CrLf)
    End Sub 'btnNeg10To10_MouseHover

End Class 'frmRandomNumberDemo
