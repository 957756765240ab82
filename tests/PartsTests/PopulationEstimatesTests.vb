Imports Xunit

Public Class PopulationEstimatesTests
    <Fact>
    Public Sub EstimatesListsEveryStateOfTheChosenFile()
        Dim frm As New Population_Estimates.Form1
        frm.Show()
        ' Cancelling the dialog reads no file: only the headings show.
        Assert.Single(Answering(Sub() frm.btnEstimates.PerformClick(), "Cancel"))
        Assert.Equal(4, frm.rtbOut.Lines.Length)
        Dim shown As List(Of String) = Answering(Sub() frm.btnEstimates.PerformClick(), IO.Path.GetFullPath("PopEst.dat"))
        Assert.Single(shown)
        Dim lines() As String = frm.rtbOut.Lines
        Assert.Equal("State            2000 Pop.  %Change  2030 Est.", lines(2))
        ' PopEst.dat: Alabama,4447100,0.1 first and Colorado,4301261,0.2 last of five.
        Assert.Equal("Alabama          4,447,100   10.00   4,891,810", lines(3))
        Assert.Equal("Colorado         4,301,261   20.00   5,161,513", lines(7))
        Assert.Equal("", lines(8))
        frm.Close()
    End Sub
End Class
