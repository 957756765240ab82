''' <summary>
''' A Windows Forms demo that contrasts variables declared inside a click handler with variables
''' declared at class level. Each Click handler updates its own label. The local variables start
''' again at 0 on every click, while the class-level fields keep their values for as long as the
''' form stays open. Both accumulator buttons read the same txtNum text box. Each MouseHover handler
''' replaces the contents of rtbExplain with a typed-out listing of the code behind the matching
''' button.
''' </summary>
Public Class frmHandsOn

    'Set the Module counter and accumulator to 0, and the countdown to 10.
    Dim mshoCount As Short
    ''' <summary>
    ''' The countdown starts at 10 and each countdown click subtracts 1 with no lower limit, so it
    ''' shows 9, 8, 7 and then goes on past 0 into negative numbers. The CShort result must stay
    ''' within the Short range of -32768 to 32767.
    ''' </summary>
    Dim mshoCountdown As Short = 10
    ''' <summary>
    ''' A running total shared across clicks of the module accumulator button. Like mshoCount, it
    ''' starts at the default value of 0.
    ''' </summary>
    Dim mshoAccum As Short

    ''' <summary>
    ''' End stops the whole program at once, so none of the counts or totals are kept after exit.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub

    Private Sub btnLocalCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalCounter.Click
        ' Because this is declared inside the handler, it is created at 0 on each call. The label
        ' therefore shows 1 however many times the button is clicked.
        Dim shoCount As Short

        'This code runs every time the button is clicked.
        'shoCount starts at 0 with every click.
        shoCount = CShort(shoCount + 1)
        lblLocalCounter.Text = shoCount.ToString
    End Sub

    ''' <summary>
    ''' Because it increments the class-level field, five clicks show 1, 2, 3, 4, 5 in turn.
    ''' </summary>
    Private Sub btnModuleCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModuleCounter.Click
        'This code runs every time the button is clicked.
        'mshoCount retains its value between clicks.
        mshoCount = CShort(mshoCount + 1)
        lblModuleCounter.Text = mshoCount.ToString
    End Sub

    ''' <summary>
    ''' Each click changes the shared mshoCountdown field, so its value carries over between clicks
    ''' in the same way as mshoCount.
    ''' </summary>
    Private Sub btnCountdown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCountdown.Click
        'This code runs every time the button is clicked.
        mshoCountdown = CShort(mshoCountdown - 1)
        lblCountdown.Text = mshoCountdown.ToString
    End Sub

    Private Sub btnLocalAccum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalAccum.Click
        ' Both locals are fresh on each call, so the displayed result depends only on the current
        ' text in txtNum.
        Dim shoNum As Short
        Dim shoAccum As Short

        'This code runs every time the button is clicked.
        'shoAccum starts at 0 with every click.
        shoNum = Convert.ToInt16(txtNum.Text)
        ' Convert.ToInt16 throws on text that is empty, not a whole number, or outside the Short
        ' range, and nothing here catches that. With shoAccum always 0 at this point, typing 7
        ' shows 7 on every click.
        shoAccum = CShort(shoAccum + shoNum)
        lblLocalAccum.Text = shoAccum.ToString
    End Sub


    Private Sub btnModuleAccum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModuleAccum.Click
        'mshoAccum retains its value between clicks.
        Dim shoNum As Short

        'This code runs every time the button is clicked.
        shoNum = Convert.ToInt16(txtNum.Text)
        ' Adds the typed number to the persistent total: entering 7 three times shows 7, 14 and
        ' 21. A negative entry lowers the total, and the sum has to fit in a Short.
        mshoAccum = CShort(mshoAccum + shoNum)
        lblModuleAccum.Text = mshoAccum.ToString
    End Sub


    ''' <summary>
    ''' The listing is fixed text typed into these calls, not read from the handler itself. Changing
    ''' btnLocalCounter_Click will not change what appears here, so both must be edited together.
    ''' Clear runs first so that each hover replaces the earlier listing instead of adding to it.
    ''' </summary>
    Private Sub btnLocalCounter_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalCounter.MouseHover
        rtbExplain.Clear()
        rtbExplain.AppendText("Private Sub btnLocalCounter_Click...")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("'This code runs every time the button is clicked.")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("'shoCount starts at 0 with every click.")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    Dim shoCount As Short")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    shoCount = shoCount + 1")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    lblLocalCounter.Text = shoCount.ToString")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("End Sub")
        rtbExplain.AppendText(ControlChars.CrLf)
    End Sub

    ''' <summary>
    ''' The two CrLf calls in a row leave a blank line between the class-level declaration and the
    ''' handler listing, to separate code that runs once from code that runs on each click.
    ''' </summary>
    Private Sub btnModuleCounter_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModuleCounter.MouseHover
        rtbExplain.Clear()
        rtbExplain.AppendText("Public Class frmHandsOn")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("'This code runs once when the program loads.")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    Dim mshoCount As Short")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("Private Sub btnLocalCounter_Click...")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("'This code runs every time the button is clicked.")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("'mshoCount retains its value between clicks.")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    mshoCount = mshoCount + 1")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    lblModuleCounter.Text = mshoCount.ToString")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("End Sub")
        rtbExplain.AppendText(ControlChars.CrLf)
    End Sub

    ''' <summary>
    ''' The listing includes the "= 10" initializer because that starting value explains why the
    ''' first click shows 9.
    ''' </summary>
    Private Sub btnCountdown_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCountdown.MouseHover
        rtbExplain.Clear()
        rtbExplain.AppendText("Public Class frmHandsOn")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("'This code runs once when the program loads.")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    Dim mshoCountdown As Short = 10")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("Private Sub btnCountdown_Click...")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("'This code runs every time the button is clicked.")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    mshoCountdown = mshoCountdown - 1")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    lblCountdown.Text = mshoCountdown.ToString")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("End Sub")
        rtbExplain.AppendText(ControlChars.CrLf)
    End Sub

    ''' <summary>
    ''' The two comment lines and a blank line come before the handler header in this listing,
    ''' unlike the local counter listing.
    ''' </summary>
    Private Sub btnLocalAccum_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalAccum.MouseHover
        rtbExplain.Clear()
        rtbExplain.AppendText("'This code runs every time the button is clicked.")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("'shoAccum starts at 0 with every click.")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("Private Sub btnLocalAccum_Click...")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    Dim shoNum As Short")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    Dim shoAccum As Short")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    shoNum = Convert.ToInt16(txtNum.Text)")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    shoAccum = shoAccum + shoNum")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    lblLocalAccum.Text = shoAccum.ToString")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("End Sub")
        rtbExplain.AppendText(ControlChars.CrLf)
    End Sub

    ''' <summary>
    ''' This mirrors the module counter listing: the class-level declaration comes first, then the
    ''' handler that reads txtNum and adds to the kept total.
    ''' </summary>
    Private Sub btnModuleAccum_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModuleAccum.MouseHover
        rtbExplain.Clear()
        rtbExplain.AppendText("Public Class frmHandsOn")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("'This code runs once when the program loads.")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    Dim mshoAccum As Short")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("Private Sub btnModuleAccum_Click...")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("'This code runs every time the button is clicked.")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("'mshoAccum retains its value between clicks.")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    Dim shoNum As Short")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    shoNum = Convert.ToInt16(txtNum.Text)")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    mshoAccum = mshoAccum + shoNum")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    lblModuleAccum.Text = mshoAccum.ToString")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("End Sub")
        rtbExplain.AppendText(ControlChars.CrLf)
    End Sub

    ''' <summary>
    ''' This is the shortest listing because btnExit_Click contains only the End statement.
    ''' </summary>
    Private Sub btnExit_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.MouseHover
        rtbExplain.Clear()
        rtbExplain.AppendText("Private Sub btnExit_Click...")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("    End")
        rtbExplain.AppendText(ControlChars.CrLf)
        rtbExplain.AppendText("End Sub")
        rtbExplain.AppendText(ControlChars.CrLf)
    End Sub
End Class
