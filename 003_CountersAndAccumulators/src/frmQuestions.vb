''' <summary>
''' Shows a fixed answer when one of seven question labels is clicked. Every handler writes into the
''' one label lblAnswer1, so each click replaces the answer shown before. Closing the form raises
''' FormClosing, which shows frmCountersAndAccumulators again.
''' </summary>
Public Class frmQuestions
    Private Sub lblQuestion1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQuestion1.Click
        lblAnswer1.Text = "1 is added each time."
    End Sub
    Private Sub lblQuestion2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQuestion2.Click
        ' Questions 2 and 5 give the same text, so switching between them leaves the label looking
        ' unchanged.
        lblAnswer1.Text = "0."
    End Sub
    Private Sub lblQuestion3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQuestion3.Click
        lblAnswer1.Text = "Yes, you could count by two's or count backwards so you could launch the Space Shuttle."
    End Sub
    Private Sub lblQuestion4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQuestion4.Click
        lblAnswer1.Text = "It adds what's in the textbox to what's already in the accumulator."
    End Sub
    Private Sub lblQuestion5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQuestion5.Click
        lblAnswer1.Text = "0."
    End Sub
    Private Sub lblQuestion6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQuestion6.Click
        lblAnswer1.Text = "You click on the Count button."
    End Sub
    Private Sub lblQuestion7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQuestion7.Click
        lblAnswer1.Text = "You click on the Accum button."
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Close raises FormClosing, so frmCountersAndAccumulators is shown before Dispose runs.
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub frmQuestions_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs for the Close button and for the window's own close box alike, so both routes bring
        ' back the counters form.
        frmCountersAndAccumulators.Show()
    End Sub
End Class
