''' <summary>
''' The lesson window: a counter that adds 1 on each Count click and an accumulator that adds the
''' number in the text box on each Accum click. Questions hides it and shows frmQuestions, whose
''' closing shows it again.
''' </summary>
Public Class frmCountersAndAccumulators

    'The counter and the accumulator start at 0.
    Dim mshoCount As Short
    Dim mshoAccum As Short

    Private Sub btnCount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCount.Click
        mshoCount = CShort(mshoCount + 1)
        lblCount.Text = mshoCount.ToString
    End Sub

    Private Sub btnAccum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccum.Click
        mshoAccum = CShort(mshoAccum + Val(txtAccum.Text))
        lblAccum.Text = mshoAccum.ToString
    End Sub

    Private Sub btnQuestions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuestions.Click
        Me.Hide()
        frmQuestions.Show()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub
End Class
