Imports Xunit
Imports CountersAndAccumulators.My

Public Class CountersAndAccumulatorsTests
    <Fact>
    Public Sub CountAddsOneEachClick()
        Dim frm As New CountersAndAccumulators.frmCountersAndAccumulators
        frm.Show()
        ' The counter starts at "0" before any click.
        Assert.Equal("0", frm.lblCount.Text)
        For Each expected As String In {"1", "2", "3"}
            frm.btnCount.PerformClick()
            Assert.Equal(expected, frm.lblCount.Text)
        Next
        frm.Close()
    End Sub

    <Fact>
    Public Sub AccumAddsTheNumberInTheBox()
        Dim frm As New CountersAndAccumulators.frmCountersAndAccumulators
        frm.Show()
        frm.txtAccum.Text = "5"
        frm.btnAccum.PerformClick()
        Assert.Equal("5", frm.lblAccum.Text)
        ' The accumulator keeps its total between clicks: 5 + 7 = 12.
        frm.txtAccum.Text = "7"
        frm.btnAccum.PerformClick()
        Assert.Equal("12", frm.lblAccum.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub QuestionsShowTheirAnswersAndCloseBringsTheLessonBack()
        ' The program runs its default instances: the main form, and frmQuestions that shows it again.
        Dim main As CountersAndAccumulators.frmCountersAndAccumulators = MyProject.Forms.frmCountersAndAccumulators
        main.Show()
        main.btnQuestions.PerformClick()
        ' Questions hides the main form and shows frmQuestions.
        Assert.False(main.Visible)
        Dim questions As CountersAndAccumulators.frmQuestions = MyProject.Forms.frmQuestions
        Assert.True(questions.Visible)
        Dim answers As New Dictionary(Of Label, String) From {
            {questions.lblQuestion1, "1 is added each time."}, {questions.lblQuestion2, "0."},
            {questions.lblQuestion3, "Yes, you could count by two's or count backwards so you could launch the Space Shuttle."},
            {questions.lblQuestion4, "It adds what's in the textbox to what's already in the accumulator."},
            {questions.lblQuestion5, "0."}, {questions.lblQuestion6, "You click on the Count button."},
            {questions.lblQuestion7, "You click on the Accum button."}}
        For Each question As KeyValuePair(Of Label, String) In answers
            ' Every question label writes into the same lblAnswer1, so each assert sees only the
            ' latest answer.
            Raise(question.Key, "Click", EventArgs.Empty)
            Assert.Equal(question.Value, questions.lblAnswer1.Text)
        Next
        questions.btnClose.PerformClick()
        ' Close disposes the default instance, so the later read of MyProject.Forms.frmQuestions
        ' gives a fresh form that Questions can show again.
        Assert.True(questions.IsDisposed)
        Assert.True(main.Visible)
        main.btnQuestions.PerformClick()
        Assert.True(MyProject.Forms.frmQuestions.Visible)
        ' Closing the form directly, without btnClose, still brings the main form back.
        MyProject.Forms.frmQuestions.Close()
        Assert.True(main.Visible)
        main.Close()
    End Sub
End Class
