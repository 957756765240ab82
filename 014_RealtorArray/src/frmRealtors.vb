Public Class frmRealtors

    ''' <summary>
    ''' End stops the process at once without raising the form's closing events.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        'End application
        End
    End Sub

    Private Sub btnThird_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThird.Click

        'Define constants
        Const max As Short = 4

        'Interface with user, store number of homes, calculate total and average
        Dim index As Short
        Dim listings(max) As Short
        Dim closest As Short
        Dim total As Short
        Dim avg As Single
        ' This start value is larger than any gap between Short values, so the first listing is
        ' always taken.
        Dim difference As Single = 1000000

        For index = 0 To max
            ' Val reads the number at the start of the answer, so Cancel, an empty answer or
            ' non-numeric text counts as 0 homes.
            listings(index) = Val(InputBox("How many homes do you have listed?"))
            ' total is a Short, so a sum above 32767 throws an overflow.
            total = total + listings(index)
        Next

        ' After the loop index is max + 1, so this divides by the five counts entered. For
        ' example, a total of 23 gives 23 / 5 = 4.6.
        avg = total / index

        For index = 0 To max
            ' A strict > keeps the earliest agent when two counts are equally close.
            If difference > Math.Abs(avg - listings(index)) Then
                difference = Math.Abs(avg - listings(index))
                closest = index
            End If
        Next

        'Clear and output
        rtbOut.Clear()

        For index = 0 To max
            rtbOut.AppendText(listings(index).ToString() & ControlChars.NewLine)
        Next

        rtbOut.AppendText("Total: " & total.ToString() & ControlChars.NewLine)
        rtbOut.AppendText("Average: " & avg.ToString("N2") & ControlChars.NewLine)
        rtbOut.AppendText("Difference: " & difference.ToString("N2") & ControlChars.NewLine)
        rtbOut.AppendText("Closest: " & listings(closest).ToString() & ControlChars.NewLine)
    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click

        'Define constants
        Const max As Short = 4

        'Interface with user, store number of homes, calculate total and average
        Dim index As Short
        Dim listings(max) As Short
        Dim total As Short
        Dim avg As Single
        For index = 0 To max
            listings(index) = Val(InputBox("How many homes do you have listed?"))
        Next

        For index = 0 To max
            total = total + listings(index)
        Next

        ' index is 5 here, one past max, so this is the mean of the five counts.
        avg = total / index

        'Clear and output
        rtbOut.Clear()

        For index = 0 To max
            rtbOut.AppendText(listings(index).ToString() & ControlChars.NewLine)
        Next

        rtbOut.AppendText("Total: " & total.ToString() & ControlChars.NewLine)
        rtbOut.AppendText("Average: " & avg.ToString() & ControlChars.NewLine)
    End Sub

    Private Sub btnSecond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSecond.Click

        'Define constants
        Const max As Short = 4

        'Interface with user, store number of homes, calculate total and average
        Dim index As Short
        Dim listings(max) As Short
        Dim total As Short
        Dim avg As Single

        rtbOut.Clear()

        For index = 0 To max
            listings(index) = Val(InputBox("How many homes do you have listed?"))
            total = total + listings(index)

            rtbOut.AppendText(listings(index).ToString() & ControlChars.NewLine)
        Next

        avg = total / index

        rtbOut.AppendText("Total: " & total.ToString() & ControlChars.NewLine)
        rtbOut.AppendText("Average: " & avg.ToString() & ControlChars.NewLine)
    End Sub

End Class
