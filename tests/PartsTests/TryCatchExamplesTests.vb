Imports Xunit

Public Class TryCatchExamplesTests
    ''' <summary>
    ''' Expected dialog text is this caption, a bar, then the message.
    ''' </summary>
    Private Const Title As String = "Exception Handled|"

    <Fact>
    Public Sub FirstPercentShowsTheShareMadeAndHandlesBlankBoxes()
        Dim frm As New TryCatchExamples.frmTryCatchExamples
        frm.Show()
        frm.txtFTAttempts.Text = "10"
        frm.txtFTMade.Text = "7"
        ' Valid input raises no dialog: 7 / 10 shows as 70.0 %.
        Assert.Empty(Answering(Sub() frm.btnFTPercent.PerformClick()))
        Assert.Equal("70.0 %", frm.lblFTPercent.Text)
        frm.txtFTAttempts.Text = ""
        frm.txtFTMade.Text = ""
        ' Blank boxes raise one dialog, answered OK, and the percent falls back to 0.0 %.
        Assert.Equal({Title & "No data. Please enter attempts and made."}, Answering(Sub() frm.btnFTPercent.PerformClick(), "OK"))
        Assert.Equal("0.0 %", frm.lblFTPercent.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub SecondPercentShowsTheShareMadeAndHandlesNumbersTooBig()
        Dim frm As New TryCatchExamples.frmTryCatchExamples
        frm.Show()
        frm.txtFTAttempts2.Text = "60"
        frm.txtFtMade2.Text = "45"
        ' 45 / 60 shows as 75.0 % with no dialog.
        Assert.Empty(Answering(Sub() frm.btnPercent2.PerformClick()))
        Assert.Equal("75.0 %", frm.lblFTPercent2.Text)
        frm.txtFTAttempts2.Text = "40000"
        ' Too large an attempts count gets its own message, and the percent resets to 0.0 %.
        Assert.Equal({Title & "Too Big! Please try smaller numbers."}, Answering(Sub() frm.btnPercent2.PerformClick(), "OK"))
        Assert.Equal("0.0 %", frm.lblFTPercent2.Text)
        frm.txtFTAttempts2.Text = ""
        Assert.Equal({Title & "No data. Please enter attempts and made."}, Answering(Sub() frm.btnPercent2.PerformClick(), "OK"))
        Assert.Equal("0.0 %", frm.lblFTPercent2.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub EachFileErrorIsHandledWithItsMessage()
        Dim frm As New TryCatchExamples.frmTryCatchExamples
        frm.Show()
        Dim messages As New Dictionary(Of Button, String) From {
            {frm.btnNoFile, "Sorry, no file was found."}, {frm.btnNoDirectory, "Sorry, I can't find that directory."},
            {frm.btnNoDrive, "Sorry, I can't find that drive."}, {frm.btnClosedFile, "Oops, there was a problem."}}
        ' Each file button's error brings up one dialog with its own message.
        For Each message As KeyValuePair(Of Button, String) In messages
            Assert.Equal({Title & message.Value}, Answering(Sub() message.Key.PerformClick(), "OK"))
        Next
        frm.Close()
    End Sub
End Class
