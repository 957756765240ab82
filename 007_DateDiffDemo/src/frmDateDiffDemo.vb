''' <summary>
''' A form that, when btnCheck is clicked, shows the current date and time and how far the present
''' lies past 1 January 2001 in years, months, days, hours, minutes and seconds. Each result label
''' has its own MouseHover handler that writes the code producing it into the rich text box rtbOut.
''' ClearMouseHover empties that box when the pointer rests on other controls. Every hover handler
''' clears rtbOut before appending, so only one snippet is shown at a time. The snippets are fixed
''' strings, independent of the values computed on click.
''' </summary>
Public Class frmDateDiffDemo

    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnCheck.Click

        ' Now is read once into datNow so all six differences and both displayed stamps refer to
        ' the same instant; reading Now for each call could let the figures straddle a clock tick.
        Dim datNow As Date
        Dim datMillennium As Date
        Dim lngYears As Long
        Dim lngMonths As Long
        Dim lngDays As Long
        Dim lngHours As Long
        Dim lngMinutes As Long
        Dim lngSeconds As Long

        'Find some useful date and time stamps
        datNow = Now
        ' A VB date literal is always month/day/year whatever the culture, so this is midnight on
        ' 1 January 2001.
        datMillennium = #1/1/2001#

        'Show current date and time using two different formats
        lblHelp.Visible = True
        ' ToLongDateString and ToLongTimeString follow the current culture's long patterns, so the
        ' label text varies with machine settings.
        lblDate.Text = datNow.ToLongDateString
        lblTime.Text = datNow.ToLongTimeString

        'Find differences in different units
        lngYears = DateDiff(DateInterval.Year, datMillennium, datNow)
        ' The "n0" format adds group separators and no decimals, so 1234567 shows as 1,234,567
        ' under an en-US culture.
        lblYears.Text = lngYears.ToString("n0")

        ' Year and Month count calendar boundaries crossed. On 31 December 2001, Year gives 0 and
        ' Month gives (2001-2001)*12 + (12-1) = 11.
        lngMonths = DateDiff(DateInterval.Month, datMillennium, datNow)
        lblMonths.Text = lngMonths.ToString("n0")

        ' Because the start is at midnight, Day, Hour, Minute and Second give the whole units
        ' elapsed; at noon on 3 January 2001, Day gives 2 and Hour gives 60.
        lngDays = DateDiff(DateInterval.Day, datMillennium, datNow)
        lblDays.Text = lngDays.ToString("n0")

        lngHours = DateDiff(DateInterval.Hour, datMillennium, datNow)
        lblHours.Text = lngHours.ToString("n0")

        lngMinutes = DateDiff(DateInterval.Minute, datMillennium, datNow)
        lblMinutes.Text = lngMinutes.ToString("n0")

        ' The result is held in a Long; one full year alone is 365 × 86,400 = 31,536,000 seconds,
        ' and the count keeps growing with the date.
        lngSeconds = DateDiff(DateInterval.Second, datMillennium, datNow)
        lblSeconds.Text = lngSeconds.ToString("n0")

    End Sub

    ''' <summary>
    ''' End stops the whole program at once rather than just closing this form.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnExit.Click

        End

    End Sub
    ''' <summary>
    ''' One handler serves the form and the listed static controls, so moving the pointer off a
    ''' result label onto any of them wipes the last snippet.
    ''' </summary>
    Private Sub ClearMouseHover(ByVal sender As Object, ByVal e As EventArgs) _
        Handles MyBase.MouseHover, _
        btnCheck.MouseHover, _
        Label1.MouseHover, Label2.MouseHover, Label4.MouseHover, Label5.MouseHover, _
        Label6.MouseHover, Label8.MouseHover, btnExit.MouseHover, lblHelp.MouseHover
        rtbOut.Clear()
    End Sub
    Private Sub lblHeader_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lblHeader.MouseHover

        rtbOut.Clear()
        ' The leading apostrophe makes the text read as a VB comment, matching the other snippets.
        rtbOut.AppendText("'The new millennium started January 1, 2001." & vbCrLf)

    End Sub

    ''' <summary>
    ''' The snippet folds the click handler's declaration and assignment of datNow into one line.
    ''' </summary>
    Private Sub lblDate_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lblDate.MouseHover

        rtbOut.Clear()
        rtbOut.AppendText("'Find current date and time" & vbCrLf & vbCrLf)
        rtbOut.AppendText("Dim datNow As Date = Now" & vbCrLf & vbCrLf)
        rtbOut.AppendText("lblDate.Text = datNow.ToLongDateString" & vbCrLf)
    End Sub

    Private Sub lblTime_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lblTime.MouseHover

        rtbOut.Clear()
        rtbOut.AppendText("'Find current date and time" & vbCrLf & vbCrLf)
        rtbOut.AppendText("Dim datNow As Date = Now" & vbCrLf & vbCrLf)
        rtbOut.AppendText("lblTime.Text = datNow.ToLongTimeString" & vbCrLf)
    End Sub

    ''' <summary>
    ''' These snippets are kept in step with btnCheck_Click only by hand; the ToString shown here
    ''' has no "n0" argument, while the click handler passes one.
    ''' </summary>
    Private Sub lblYears_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lblYears.MouseHover

        rtbOut.Clear()
        rtbOut.AppendText("'Find current date and time" & vbCrLf & vbCrLf)
        rtbOut.AppendText("Dim datNow As Date = Now" & vbCrLf)
        rtbOut.AppendText("Dim datMillennium As Date = #1/1/2001#" & vbCrLf & vbCrLf)
        rtbOut.AppendText("lngYears = DateDiff(DateInterval.Year, datMillennium, datNow)" & vbCrLf)
        rtbOut.AppendText("lblYears.Text = lngYears.ToString" & vbCrLf)
    End Sub

    Private Sub lblMonths_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lblMonths.MouseHover

        rtbOut.Clear()
        rtbOut.AppendText("'Find current date and time" & vbCrLf & vbCrLf)
        rtbOut.AppendText("Dim datNow As Date = Now" & vbCrLf)
        rtbOut.AppendText("Dim datMillennium As Date = #1/1/2001#" & vbCrLf & vbCrLf)
        rtbOut.AppendText("lngMonths = DateDiff(DateInterval.Month, datMillennium, datNow)" & vbCrLf)
        rtbOut.AppendText("lblMonths.Text = lngMonths.ToString" & vbCrLf)
    End Sub

    Private Sub lblDays_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lblDays.MouseHover

        rtbOut.Clear()
        rtbOut.AppendText("'Find current date and time" & vbCrLf & vbCrLf)
        rtbOut.AppendText("Dim datNow As Date = Now" & vbCrLf)
        rtbOut.AppendText("Dim datMillennium As Date = #1/1/2001#" & vbCrLf & vbCrLf)
        rtbOut.AppendText("lngDays = DateDiff(DateInterval.Day, datMillennium, datNow)" & vbCrLf)
        rtbOut.AppendText("lblDays.Text = lngDays.ToString" & vbCrLf)

    End Sub

    ''' <summary>
    ''' Only the interval and variable names differ among the six unit handlers, so a change to one
    ''' snippet's layout has to be repeated in all of them.
    ''' </summary>
    Private Sub lblHours_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles lblHours.MouseHover

        rtbOut.Clear()
        rtbOut.AppendText("'Find current date and time" & vbCrLf & vbCrLf)
        rtbOut.AppendText("Dim datNow As Date = Now" & vbCrLf)
        rtbOut.AppendText("Dim datMillennium As Date = #1/1/2001#" & vbCrLf & vbCrLf)
        rtbOut.AppendText("lngHours = DateDiff(DateInterval.Hour, datMillennium, datNow)" & vbCrLf)
        rtbOut.AppendText("lblHours.Text = lngHours.ToString" & vbCrLf)

    End Sub

    Private Sub lblMinutes_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lblMinutes.MouseHover

        rtbOut.Clear()
        rtbOut.AppendText("'Find current date and time" & vbCrLf & vbCrLf)
        rtbOut.AppendText("Dim datNow As Date = Now" & vbCrLf)
        rtbOut.AppendText("Dim datMillennium As Date = #1/1/2001#" & vbCrLf & vbCrLf)
        rtbOut.AppendText("lngMinutes = DateDiff(DateInterval.Minute, datMillennium, datNow)" & vbCrLf)
        rtbOut.AppendText("lblMinutes.Text = lngMinutes.ToString" & vbCrLf)
    End Sub

    Private Sub lblSeconds_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lblSeconds.MouseHover

        rtbOut.Clear()
        rtbOut.AppendText("'Find current date and time" & vbCrLf & vbCrLf)
        rtbOut.AppendText("Dim datNow As Date = Now" & vbCrLf)
        rtbOut.AppendText("Dim datMillennium As Date = #1/1/2001#" & vbCrLf & vbCrLf)
        rtbOut.AppendText("lngSeconds = DateDiff(DateInterval.Second, datMillennium, datNow)" & vbCrLf)
        rtbOut.AppendText("lblSeconds.Text = lngSeconds.ToString" & vbCrLf)

    End Sub

End Class
