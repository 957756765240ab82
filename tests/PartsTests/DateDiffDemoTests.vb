Imports Xunit

Public Class DateDiffDemoTests
    <Fact>
    Public Sub CheckShowsTodayAndTheUnitsSinceTheMillennium()
        Dim frm As New DateDiffDemo.frmDateDiffDemo
        frm.Show()
        ' The clock is read before the click, so every expected value comes from a moment just
        ' before the form's own reading.
        Dim today As Date = Date.Now
        frm.btnCheck.PerformClick()
        Assert.True(frm.lblHelp.Visible)
        Assert.Equal(today.ToLongDateString, frm.lblDate.Text)
        ' Years are counted as calendar-year boundaries. Months add the months into the current
        ' year: in month 3, nine years on, 9 * 12 + 3 - 1 = 110.
        Assert.Equal((today.Year - 2001).ToString("n0"), frm.lblYears.Text)
        Assert.Equal(((today.Year - 2001) * 12 + today.Month - 1).ToString("n0"), frm.lblMonths.Text)
        Assert.Equal((today.Date - #1/1/2001#).Days.ToString("n0"), frm.lblDays.Text)
        Dim seconds As Long = CLng(frm.lblSeconds.Text.Replace(",", ""))
        ' Seconds may range from one below to five above, because the form reads its own clock
        ' after today was taken. Minutes and hours are then worked out from the seconds shown,
        ' using integer division, so all three must agree.
        Assert.InRange(seconds, CLng((today - #1/1/2001#).TotalSeconds) - 1, CLng((today - #1/1/2001#).TotalSeconds) + 5)
        Assert.Equal((seconds \ 60).ToString("n0"), frm.lblMinutes.Text)
        Assert.Equal((seconds \ 3600).ToString("n0"), frm.lblHours.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub HoveringAResultShowsItsCodeAndHoveringAUnitClearsIt()
        Dim frm As New DateDiffDemo.frmDateDiffDemo
        frm.Show()
        Raise(frm.lblYears, "MouseHover", EventArgs.Empty)
        Assert.Contains("lngYears = DateDiff(DateInterval.Year, datMillennium, datNow)", frm.rtbOut.Text)
        ' Hovering over the header shows the declaration and its comment, while Label1 and the
        ' form itself clear the box.
        Raise(frm.lblHeader, "MouseHover", EventArgs.Empty)
        Assert.Contains("'The new millennium started January 1, 2001.", frm.rtbOut.Text)
        Raise(frm.Label1, "MouseHover", EventArgs.Empty)
        Assert.Equal("", frm.rtbOut.Text)
        Raise(frm.lblTime, "MouseHover", EventArgs.Empty)
        Assert.Contains("lblTime.Text = datNow.ToLongTimeString", frm.rtbOut.Text)
        Raise(frm, "MouseHover", EventArgs.Empty)
        Assert.Equal("", frm.rtbOut.Text)
        frm.Close()
    End Sub
End Class
