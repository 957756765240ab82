Imports Xunit

''' <summary>
''' The dice are dragged with the real pointer, so these tests need the form on a live screen.
''' </summary>
Public Class DragAndDropGraphicsTests
    ''' <summary>
    ''' Drags the die into the middle of the drop box with the real pointer (xdotool), while this
    ''' thread keeps the form's messages flowing, as the program's own drag loop needs.
    ''' </summary>
    Private Shared Sub Drag(frm As DragAndDropGraphics.frmDiceDrag, die As PictureBox)
        ' Both points are taken in screen coordinates, because xdotool moves the real pointer.
        Dim start As Point = die.PointToScreen(New Point(die.Width \ 2, die.Height \ 2))
        Dim target As Point = frm.pnlTarget.PointToScreen(New Point(frm.pnlTarget.Width \ 2, frm.pnlTarget.Height \ 2))
        ' The path is eight equal steps. Multiplication runs before integer division, so from X
        ' 100 to X 500, step 1 lands on 100 + 400 * 1 \ 8 = 150, and step 8 lands exactly on 500.
        Dim steps As String = String.Join(" ", Enumerable.Range(1, 8).Select(
            Function(i) $"mousemove {start.X + (target.X - start.X) * i \ 8} {start.Y + (target.Y - start.Y) * i \ 8} sleep 0.05"))
        ' UseShellExecute is off so that the xdotool executable runs directly with these
        ' arguments.
        Using xdotool As Process = Process.Start(New ProcessStartInfo("xdotool", $"mousemove {start.X} {start.Y} sleep 0.2 mousedown 1 sleep 0.2 {steps} sleep 0.2 mouseup 1") With {.UseShellExecute = False})
            Do Until xdotool.HasExited
                Application.DoEvents()
                ' The short sleep keeps the wait from spinning the processor between message
                ' pumps.
                Threading.Thread.Sleep(10)
            Loop
        End Using
        ' Lets the drop's repaint finish before the test reads the form.
        Settle()
    End Sub

    ''' <summary>
    ''' Starts new rounds until the target equals the one asked for, so the dice sums the test uses
    ''' give known results.
    ''' </summary>
    Private Shared Function NewGame(target As Integer) As DragAndDropGraphics.frmDiceDrag
        Dim frm As New DragAndDropGraphics.frmDiceDrag
        frm.Show()
        Settle()
        Do
            ' New is enabled again at the end of each round; here a round is skipped until the target is right.
            frm.btnNew.Enabled = True
            frm.btnNew.PerformClick()
        Loop Until frm.lblNum.Text = target.ToString()
        Return frm
    End Function

    <Fact>
    Public Sub NewSetsATargetAndAllowsDropsThatAreRefusedBefore()
        Dim frm As New DragAndDropGraphics.frmDiceDrag
        frm.Show()
        Settle()
        ' Before New, drops are refused: the die stays visible and its drop box stays empty.
        Drag(frm, frm.pic1)
        Assert.True(frm.pic1.Visible)
        Assert.Null(frm.picDrop1.Image)
        frm.btnNew.PerformClick()
        Assert.True(frm.pnlTarget.AllowDrop)
        Assert.False(frm.btnNew.Enabled)
        Assert.False(frm.rtbDirections.Visible)
        Dim targets As New HashSet(Of String)
        ' Over 200 rounds, every target should appear at least once. Range(6, 10) means 6 to 15,
        ' and both sides are sorted as strings before comparing.
        For i As Integer = 1 To 200
            targets.Add(frm.lblNum.Text)
            frm.btnNew.Enabled = True
            frm.btnNew.PerformClick()
        Next
        Assert.Equal(Enumerable.Range(6, 10).Select(Function(n) n.ToString()).OrderBy(Function(t) t), targets.OrderBy(Function(t) t))
        frm.Close()
    End Sub

    <Fact>
    Public Sub ThreeDiceThatMakeTheTargetWin()
        Dim frm As DragAndDropGraphics.frmDiceDrag = NewGame(9)
        ' A dropped die hides, and its picture appears in the drop box that matches it.
        Drag(frm, frm.pic4)
        Assert.False(frm.pic4.Visible)
        Assert.NotNull(frm.picDrop4.Image)
        ' pic4, pic2 and pic3 make 9 together. Until the third die lands, the label still shows
        ' the target.
        Drag(frm, frm.pic2)
        Assert.Equal("9", frm.lblNum.Text)
        Drag(frm, frm.pic3)
        Assert.Equal("Got it!", frm.lblNum.Text)
        Assert.True(frm.btnNew.Enabled)
        Assert.False(frm.btnRestart.Enabled)
        frm.Close()
    End Sub

    <Fact>
    Public Sub GoingOverOrAFourthDieIsOverAndRestartKeepsTheTarget()
        Dim frm As DragAndDropGraphics.frmDiceDrag = NewGame(11)
        Drag(frm, frm.pic6)
        ' pic6 and pic5 stay under 11, and adding pic1 goes over.
        Drag(frm, frm.pic5)
        Assert.Equal("11", frm.lblNum.Text)
        Drag(frm, frm.pic1)
        Assert.Equal("Over", frm.lblNum.Text)
        ' Restart brings back the dice already used and empties their drop boxes, but keeps the
        ' target at 11.
        frm.btnRestart.PerformClick()
        Assert.Equal("11", frm.lblNum.Text)
        Assert.True({frm.pic1, frm.pic5, frm.pic6}.All(Function(p) p.Visible))
        Assert.Null(frm.picDrop6.Image)
        Drag(frm, frm.pic1)
        Drag(frm, frm.pic2)
        Drag(frm, frm.pic3)
        Assert.Equal("11", frm.lblNum.Text)
        ' Three dice leave 11 unmet, yet a fourth die is still Over.
        Drag(frm, frm.pic4)
        Assert.Equal("Over", frm.lblNum.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub TheDirectionsHideAfterEightSecondsOrWhenClicked()
        Dim frm As New DragAndDropGraphics.frmDiceDrag
        frm.Show()
        Assert.True(frm.rtbDirections.Visible)
        Assert.True(frm.tmrDirections.Enabled)
        Assert.Equal(8000, frm.tmrDirections.Interval)
        ' Tick is raised directly instead of waiting the 8000 ms interval. It hides the directions
        ' and stops the timer.
        Raise(frm.tmrDirections, "Tick", EventArgs.Empty)
        Assert.False(frm.rtbDirections.Visible)
        Assert.False(frm.tmrDirections.Enabled)
        frm.Close()
        frm = New DragAndDropGraphics.frmDiceDrag
        frm.Show()
        ' A fresh form is used so the directions are showing again, and this time a click hides
        ' them.
        Raise(frm.rtbDirections, "Click", EventArgs.Empty)
        Assert.False(frm.rtbDirections.Visible)
        frm.Close()
    End Sub
End Class
