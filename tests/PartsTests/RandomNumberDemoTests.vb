Imports System.Threading
Imports Xunit

Public Class RandomNumberDemoTests
    ' Rnd keeps its sequence per thread, so each test starts its own thread to begin unseeded.
    Private Shared Sub OnFreshThread(body As Action)
        ' An exception thrown on the worker would not reach the test runner, so it is kept here
        ' and rethrown after Join. The original stays as the inner exception.
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                 End Sub)
        ' The form and its controls are built on this thread, and Windows Forms needs a
        ' single-threaded apartment for that.
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        ' Waits for the body to finish, so every assertion runs before the test returns.
        worker.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    <Fact>
    Public Sub EachRangeScalesTheNextRndValue()
        OnFreshThread(
            Sub()
                Dim frm As New RandomNumberDemo.frmRandomNumberDemo
                frm.Show()
                ' The unseeded sequence starts 0.7055475, 0.533424, 0.5795186, 0.2895625, 0.301948.
                Dim draws As New List(Of Tuple(Of Button, Label, Label, String, String)) From {
                    Tuple.Create(frm.btn1To10, frm.lbl1To10, frm.lbl1To10Actual, "8", "0.7055475"),
                    Tuple.Create(frm.btn1To100, frm.lbl1To100, frm.lbl1To100Actual, "54", "0.5334240"),
                    Tuple.Create(frm.btn1To52, frm.lbl1To52, frm.lbl1To52Actual, "31", "0.5795186"),
                    Tuple.Create(frm.btn1To6, frm.lbl1To6, frm.lbl1To6Actual, "2", "0.2895625"),
                    Tuple.Create(frm.btnNeg10To10, frm.lblNeg10To10, frm.lblNeg10To10Actual, "-4", "0.3019480")}
                For Each draw As Tuple(Of Button, Label, Label, String, String) In draws
                    draw.Item1.PerformClick()
                    ' The first label shows the scaled whole number and the second the raw Rnd
                    ' value. For example, 0.7055475 * 10 + 1 = 8.06 gives 8. Also 0.301948 * 21 -
                    ' 10 = -3.66 gives -4, so negative results round down rather than toward zero.
                    Assert.Equal({draw.Item4, draw.Item5}, {draw.Item2.Text, draw.Item3.Text})
                Next
                frm.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub RandomizeSeedsRnd()
        OnFreshThread(
            Sub()
                Dim frm As New RandomNumberDemo.frmRandomNumberDemo
                frm.Show()
                ' After Randomize the first draw no longer matches the unseeded first value
                ' 0.7055475 seen in the test above.
                frm.btnRandomize.PerformClick()
                frm.btn1To10.PerformClick()
                Assert.NotEqual("0.7055475", frm.lbl1To10Actual.Text)
                frm.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub HoveringAButtonShowsItsCode()
        Dim frm As New RandomNumberDemo.frmRandomNumberDemo
        frm.Show()
        ' Each button maps to text expected in the code box on hover; the range buttons map to the
        ' scale and offset of their formula.
        Dim code As New Dictionary(Of Button, String) From {
            {frm.btnRandomize, "Randomize"}, {frm.btn1To10, "* 10 + 1"}, {frm.btn1To100, "* 100 + 1"},
            {frm.btn1To52, "* 52 + 1"}, {frm.btn1To6, "* 6 + 1"}, {frm.btnNeg10To10, "* 21 - 10"}}
        For Each button As KeyValuePair(Of Button, String) In code
            Raise(button.Key, "MouseHover", EventArgs.Empty)
            Assert.Contains(button.Value, frm.rtbCode.Text)
        Next
        frm.Close()
    End Sub
End Class
