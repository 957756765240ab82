Imports Xunit

Public Class RealtorArrayTests
    ''' <summary>
    ''' The five answers to the count prompts: 3+5+7+4+4 = 23, and 23 / 5 = 4.6.
    ''' </summary>
    Private Shared ReadOnly Listings() As String = {"3", "5", "7", "4", "4"}

    Private Shared Function Run(button As Func(Of RealtorArray.frmRealtors, Button), Optional answers() As String = Nothing) As String()
        Dim frm As New RealtorArray.frmRealtors
        frm.Show()
        ' With no answers given, the standard five listings are used.
        Dim shown As List(Of String) = Answering(Sub() button(frm).PerformClick(), If(answers, Listings))
        ' Exactly five prompts must appear, one per home; the first carries the question.
        Assert.Equal(5, shown.Count)
        Assert.Contains("How many homes do you have listed?", shown(0))
        Dim lines() As String = frm.rtbOut.Lines
        frm.Close()
        Return lines
    End Function

    <Fact>
    Public Sub StartListsTheCountsWithTotalAndAverage()
        Dim lines() As String = Run(Function(f) f.btnStart)
        Assert.Equal({"3", "5", "7", "4", "4", "Total: 23", "Average: 4.6"}, lines.Take(7))
        ' A cancelled or wordy answer counts as no homes.
        lines = Run(Function(f) f.btnStart, {"3", "Cancel", "seven", "4", "4"})
        ' Cancel and "seven" each become 0, giving 3+0+0+4+4 = 11 and 11 / 5 = 2.2.
        Assert.Equal({"3", "0", "0", "4", "4", "Total: 11", "Average: 2.2"}, lines.Take(7))
    End Sub

    <Fact>
    Public Sub SecondListsTheCountsWithTotalAndAverage()
        Dim lines() As String = Run(Function(f) f.btnSecond)
        Assert.Equal({"3", "5", "7", "4", "4", "Total: 23", "Average: 4.6"}, lines.Take(7))
    End Sub

    <Fact>
    Public Sub ThirdAddsTheSmallestDifferenceAndTheClosestCount()
        Dim lines() As String = Run(Function(f) f.btnThird)
        ' Skip(5) passes the five counts. 5 is closest to 4.60: |5 - 4.6| = 0.40, while 4 is 0.60
        ' away.
        Assert.Equal({"Total: 23", "Average: 4.60", "Difference: 0.40", "Closest: 5"}, lines.Skip(5).Take(4))
    End Sub
End Class
