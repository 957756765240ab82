Imports Xunit

Public Class ChrAscDemoTests
    <Fact>
    Public Sub ChrShowsTheCharacterOfTheCode()
        Dim frm As New ChrAscDemo.frmChrAscDemo
        frm.Show()
        ' In ASCII, 65 is "A" and 126 is "~", the last printable character.
        frm.nudChr.Value = 65
        frm.btnChr.PerformClick()
        Assert.Equal("A", frm.lblChr.Text)
        frm.nudChr.Value = 126
        frm.btnChr.PerformClick()
        Assert.Equal("~", frm.lblChr.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub AscShowsTheCodeOfTheFirstCharacterAndAnEmptyBoxClearsIt()
        Dim frm As New ChrAscDemo.frmChrAscDemo
        frm.Show()
        frm.txtAsc.Text = "z"
        frm.btnAsc.PerformClick()
        Assert.Equal("122", frm.lblAsc.Text)
        ' Only the first character counts, so "AB" gives 65, the same as "A".
        frm.txtAsc.Text = "AB"
        frm.btnAsc.PerformClick()
        Assert.Equal("65", frm.lblAsc.Text)
        ' The output box is cleared first so that StartsWith sees only what the click on the empty
        ' box wrote.
        frm.rtbOut.Clear()
        frm.txtAsc.Text = ""
        frm.btnAsc.PerformClick()
        Assert.Equal("", frm.lblAsc.Text)
        Assert.StartsWith("Asc(string)", frm.rtbOut.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub TheCodeShowsWholeInItsBox()
        Dim frm As New ChrAscDemo.frmChrAscDemo
        frm.Show()
        frm.nudChr.Value = 126
        ' 126 has three digits, so the screen check finds whether any of them sit under the
        ' arrows.
        Assert.True(ShowsWholeNumber(frm.nudChr))
        frm.Close()
    End Sub
End Class
