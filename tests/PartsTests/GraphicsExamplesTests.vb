Imports Xunit

Public Class GraphicsExamplesTests
    ''' <summary>
    ''' Builds and shows a new form, switches to the tab the selector picks from that same instance,
    ''' then settles, so each test starts with its page on screen.
    ''' </summary>
    Private Shared Function Shown(tab As Func(Of GraphicsExamples.frmGraphicsExamples, TabPage)) As GraphicsExamples.frmGraphicsExamples
        Dim frm As New GraphicsExamples.frmGraphicsExamples
        frm.Show()
        frm.tabMain.SelectedTab = tab(frm)
        Settle()
        Return frm
    End Function

    ''' <summary>
    ''' Both colours go through ToArgb and back so that only the ARGB value is compared;
    ''' Color.Equals also looks at whether a colour is a named one, so Color.Black and a sampled
    ''' pixel with the same channels would otherwise not be equal.
    ''' </summary>
    Private Shared Sub AssertColor(expected As Color, page As Control, x As Integer, y As Integer)
        Assert.Equal(Color.FromArgb(expected.ToArgb()), Color.FromArgb(ScreenColor(page, x, y).ToArgb()))
    End Sub

    ''' <summary>
    ''' Samples every second pixel in each direction, with Right and Bottom excluded, and counts the
    ''' ones the predicate accepts; a 140 x 140 area gives 70 x 70 = 4900 samples, so a threshold of
    ''' 100 is about 2% of them.
    ''' </summary>
    Private Shared Function Inked(page As Control, area As Rectangle, ink As Func(Of Color, Boolean)) As Integer
        Dim count As Integer = 0
        For x As Integer = area.Left To area.Right - 1 Step 2
            For y As Integer = area.Top To area.Bottom - 1 Step 2
                If ink(ScreenColor(page, x, y)) Then count += 1
            Next
        Next
        Return count
    End Function

    ''' <summary>
    ''' Only MouseDown at the start point and MouseUp at the end point are raised, with no MouseMove
    ''' between, so any drawing must come from those two events.
    ''' </summary>
    Private Shared Sub Drag(page As Control, x1 As Integer, y1 As Integer, x2 As Integer, y2 As Integer)
        Raise(page, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, x1, y1, 0))
        Raise(page, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, x2, y2, 0))
    End Sub

    <Fact>
    Public Sub ColorSetsTheTabFromRedGreenBlueAndTheListSetsAPreset()
        Dim frm As GraphicsExamples.frmGraphicsExamples = Shown(Function(f) f.tabColor)
        frm.nudRed.Value = 255
        frm.nudGreen.Value = 128
        frm.nudBlue.Value = 0
        frm.btnSet.PerformClick()
        AssertColor(Color.FromArgb(255, 128, 0), frm.tabColor, 50, 50)
        ' No button is clicked here, so changing the list selection by itself has to repaint the
        ' tab in the preset colour.
        frm.lstColor.SelectedItem = "Cyan"
        AssertColor(Color.FromArgb(0, 255, 255), frm.tabColor, 50, 50)
        frm.Close()
    End Sub

    <Fact>
    Public Sub PensDrawADraggedLineOfTheChosenWidthAndColour()
        Dim frm As GraphicsExamples.frmGraphicsExamples = Shown(Function(f) f.tabPens)
        frm.nudPensSize.Value = 6
        Drag(frm.tabPens, 50, 100, 300, 100)
        ' A 6-pixel black line drawn along y = 100 must cover y = 101 but not y = 110, which
        ' checks the width from both sides.
        AssertColor(Color.Black, frm.tabPens, 150, 101)
        Assert.NotEqual(Color.Black.ToArgb(), ScreenColor(frm.tabPens, 150, 110).ToArgb())
        frm.clrDialog.Color = Color.Blue
        ' The dialog's colour is set before the click and the "OK" answer accepts it; the test
        ' requires the helper's result to hold exactly one entry.
        Assert.Single(Answering(Sub() frm.btnPensColor.PerformClick(), "OK"))
        ' Settles after the dialog step and before the next drag, so the pixel sampled afterwards
        ' reflects the new line.
        Settle()
        Drag(frm.tabPens, 50, 200, 300, 200)
        AssertColor(Color.Blue, frm.tabPens, 150, 200)
        frm.Close()
    End Sub

    <Fact>
    Public Sub BrushesShapesAndOutlinesDrawTheirFigures()
        Dim frm As GraphicsExamples.frmGraphicsExamples = Shown(Function(f) f.tabBrushes)
        ' Each tuple pairs a button with the colour expected at one point inside the figure that
        ' button draws, so a wrong colour or a misplaced figure fails that point.
        Dim figures As New List(Of Tuple(Of Button, Color, Point)) From {
            Tuple.Create(frm.btnBrushesFillRec, Color.Green, New Point(100, 100)), Tuple.Create(frm.btnBrushesCircle, Color.Red, New Point(550, 300)),
            Tuple.Create(frm.btnBrushesPie, Color.Purple, New Point(100, 350)), Tuple.Create(frm.btnBrushesSquare, Color.Orange, New Point(575, 100)),
            Tuple.Create(frm.btnBrushesPolygon, Color.Yellow, New Point(400, 270)), Tuple.Create(frm.btnBrushesOval, Color.Gray, New Point(300, 350))}
        For Each figure As Tuple(Of Button, Color, Point) In figures
            figure.Item1.PerformClick()
            AssertColor(figure.Item2, frm.tabBrushes, figure.Item3.X, figure.Item3.Y)
        Next
        ' Switches to the next tab and settles before any click, so the figures are drawn on a
        ' page that is already showing.
        frm.tabMain.SelectedTab = frm.tabShapes
        Settle()
        figures = New List(Of Tuple(Of Button, Color, Point)) From {
            Tuple.Create(frm.btnShapesOval, Color.Crimson, New Point(350, 400)), Tuple.Create(frm.btnShapesSquare, Color.DarkGoldenrod, New Point(100, 200)),
            Tuple.Create(frm.btnShapesRectangle, Color.Chartreuse, New Point(200, 75)), Tuple.Create(frm.btnShapesCircle, Color.Gold, New Point(550, 300)),
            Tuple.Create(frm.btnShapesPie, Color.DeepPink, New Point(100, 350)), Tuple.Create(frm.btnShapesPolygon, Color.MidnightBlue, New Point(450, 100))}
        For Each figure As Tuple(Of Button, Color, Point) In figures
            figure.Item1.PerformClick()
            AssertColor(figure.Item2, frm.tabShapes, figure.Item3.X, figure.Item3.Y)
        Next
        ' The pattern fill must show both black and red, each on more than 100 of the 4900 samples
        ' in the same square.
        frm.btnShapesPatterns.PerformClick()
        Assert.True(Inked(frm.tabShapes, New Rectangle(230, 155, 140, 140), Function(c) c.ToArgb() = Color.Black.ToArgb()) > 100)
        Assert.True(Inked(frm.tabShapes, New Rectangle(230, 155, 140, 140), Function(c) c.ToArgb() = Color.Red.ToArgb()) > 100)
        frm.tabMain.SelectedTab = frm.tabOutlines
        Settle()
        figures = New List(Of Tuple(Of Button, Color, Point)) From {
            Tuple.Create(frm.btnOutlinesRectangle, Color.Red, New Point(500, 100)), Tuple.Create(frm.btnOutlinesSquare, Color.Green, New Point(450, 275)),
            Tuple.Create(frm.btnOutlinesArc, Color.Yellow, New Point(129, 371)), Tuple.Create(frm.btnOutlinesPie, Color.Blue, New Point(460, 375)),
            Tuple.Create(frm.btnOutlinesStar, Color.Gray, New Point(250, 125))}
        For Each figure As Tuple(Of Button, Color, Point) In figures
            figure.Item1.PerformClick()
            AssertColor(figure.Item2, frm.tabOutlines, figure.Item3.X, figure.Item3.Y)
        Next
        ' Red at 500,100 together with the background colour 20 pixels to the right shows the
        ' rectangle was drawn as an outline, not a fill.
        AssertColor(frm.tabOutlines.BackColor, frm.tabOutlines, 520, 100)
        frm.Close()
    End Sub

    <Fact>
    Public Sub StringsDrawTheirText()
        Dim frm As GraphicsExamples.frmGraphicsExamples = Shown(Function(f) f.tabStrings)
        ' Any pixel with all three channels under 100 counts as dark, so antialiased text edges
        ' count as well as pure black.
        Dim dark As Func(Of Color, Boolean) = Function(c) c.R < 100 AndAlso c.G < 100 AndAlso c.B < 100
        frm.btnStringsSample.PerformClick()
        Assert.True(Inked(frm.tabStrings, New Rectangle(50, 25, 100, 30), dark) > 10)
        frm.txtStringsType.Text = "Typed"
        ' Typing alone draws nothing: this band stays empty until the button is clicked on the
        ' next line.
        Assert.Equal(0, Inked(frm.tabStrings, New Rectangle(50, 100, 100, 30), dark))
        frm.btnStringsType.PerformClick()
        Assert.True(Inked(frm.tabStrings, New Rectangle(50, 100, 100, 30), dark) > 10)
        frm.lstStringsSize.SelectedItem = "36"
        frm.btnStringsSize.PerformClick()
        ' 36-point text reaches far below the 12-point default's height.
        Assert.True(Inked(frm.tabStrings, New Rectangle(50, 180, 150, 20), dark) > 10)
        frm.lstStringsFonts.SelectedItem = "Courier New"
        frm.btnStringsFont.PerformClick()
        Assert.True(Inked(frm.tabStrings, New Rectangle(50, 300, 200, 40), dark) > 10)
        frm.clrDialog.Color = Color.Red
        Assert.Single(Answering(Sub() frm.btnStringsColor.PerformClick(), "OK"))
        ' The red test is loose (R over 200, G and B under 80) so that blended edge pixels of the
        ' text still count.
        Assert.True(Inked(frm.tabStrings, New Rectangle(50, 350, 250, 40), Function(c) c.R > 200 AndAlso c.G < 80 AndAlso c.B < 80) > 10)
        frm.Close()
    End Sub

    <Fact>
    Public Sub PicturesDrawAndStretchTheCupAndAnimateTheDigits()
        Dim frm As GraphicsExamples.frmGraphicsExamples = Shown(Function(f) f.tabPictures)
        ' CUP.bmp is a 100 x 100 placeholder and the digits 50 x 50, all white.
        frm.btnPicturesDraw.PerformClick()
        ' Under the unscaled 100 x 100 image, 190,190 falls inside the drawn cup and 250,250
        ' outside it; Stretch must then make the white reach 390,390.
        AssertColor(Color.White, frm.tabPictures, 190, 190)
        Assert.NotEqual(Color.White.ToArgb(), ScreenColor(frm.tabPictures, 250, 250).ToArgb())
        frm.btnPicturesStretch.PerformClick()
        AssertColor(Color.White, frm.tabPictures, 390, 390)
        frm.btnPicturesAnimated.PerformClick()
        Assert.True(frm.tmrAnimatedGraphics.Enabled)
        Assert.Equal(1000, frm.tmrAnimatedGraphics.Interval)
        ' The timer is switched off so real ticks cannot interleave; each pass of the loop turns
        ' it on and raises Tick by hand, so the test alone drives the count.
        frm.tmrAnimatedGraphics.Enabled = False
        For digit As Integer = 9 To 0 Step -1
            frm.tmrAnimatedGraphics.Enabled = True
            Raise(frm.tmrAnimatedGraphics, "Tick", EventArgs.Empty)
            ' Ten ticks step the digit from 9 down to 0, and the timer must still be enabled after
            ' every tick except the last one, where the handler switches it off.
            Assert.Equal(digit > 0, frm.tmrAnimatedGraphics.Enabled)
        Next
        frm.tmrAnimatedGraphics.Enabled = False
        ' After the final tick, the last white digit image must cover 125,325.
        AssertColor(Color.White, frm.tabPictures, 125, 325)
        frm.Close()
    End Sub

    <Fact>
    Public Sub FillsDrawTheDraggedShapeAndEveryClearErasesIt()
        Dim frm As GraphicsExamples.frmGraphicsExamples = Shown(Function(f) f.tabFills)
        frm.radFillsRectangle.Checked = True
        ' The drag runs right to left (150,80 to 50,120), so the rectangle has to be normalised to
        ' x 50..150 and y 80..120; 100,100 lies inside and 100,125 lies below it.
        Drag(frm.tabFills, 150, 80, 50, 120)
        AssertColor(Color.Black, frm.tabFills, 100, 100)
        Assert.NotEqual(Color.Black.ToArgb(), ScreenColor(frm.tabFills, 100, 125).ToArgb())
        ' Clearing and redrawing twice checks that every Clear erases the page, not just the first
        ' one.
        For clears As Integer = 1 To 2
            frm.btnFillsClear.PerformClick()
            Settle()
            Assert.NotEqual(Color.Black.ToArgb(), ScreenColor(frm.tabFills, 100, 100).ToArgb())
            Drag(frm.tabFills, 150, 80, 50, 120)
            AssertColor(Color.Black, frm.tabFills, 100, 100)
        Next
        frm.btnFillsClear.PerformClick()
        Settle()
        frm.clrDialog.Color = Color.Green
        Assert.Single(Answering(Sub() frm.btnFillsColor.PerformClick(), "OK"))
        Settle()
        frm.radFillsSquare.Checked = True
        ' With Square chosen, the same drag must reach y = 170, well past the rectangle's bottom
        ' edge at 120, so the side follows the 100-pixel width rather than the 40-pixel height: y
        ' 80 + 100 = 180.
        Drag(frm.tabFills, 150, 80, 50, 120)
        AssertColor(Color.Green, frm.tabFills, 100, 170)
        frm.radFillsCircle.Checked = True
        ' A 100 x 20 drag from 300,300 gives a circle of diameter 100 that spans y 300..400, so
        ' 350,390 is inside; 302,302 is the corner of the bounding box and lies outside the
        ' circle.
        Drag(frm.tabFills, 300, 300, 400, 320)
        AssertColor(Color.Green, frm.tabFills, 350, 390)
        Assert.NotEqual(Color.Green.ToArgb(), ScreenColor(frm.tabFills, 302, 302).ToArgb())
        frm.radFillsOval.Checked = True
        ' The oval fills the box 500..600 by 100..140, so its centre 550,120 is green and 550,145,
        ' just below the box, is not.
        Drag(frm.tabFills, 500, 100, 600, 140)
        AssertColor(Color.Green, frm.tabFills, 550, 120)
        Assert.NotEqual(Color.Green.ToArgb(), ScreenColor(frm.tabFills, 550, 145).ToArgb())
        frm.Close()
    End Sub

    <Fact>
    Public Sub PaintLaysDotsOfTheChosenWidthWhileTheButtonIsHeld()
        Dim frm As GraphicsExamples.frmGraphicsExamples = Shown(Function(f) f.tabPaint)
        ' With width 10, a dot laid at 200,200 must cover 205,205 and 208,205; moves made before
        ' MouseDown or after MouseUp must leave their spots unpainted.
        frm.nudPaintWidth.Value = 10
        Raise(frm.tabPaint, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 100, 100, 0))
        Assert.NotEqual(Color.Black.ToArgb(), ScreenColor(frm.tabPaint, 105, 105).ToArgb())
        Raise(frm.tabPaint, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 200, 200, 0))
        Raise(frm.tabPaint, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 200, 200, 0))
        AssertColor(Color.Black, frm.tabPaint, 205, 205)
        AssertColor(Color.Black, frm.tabPaint, 208, 205)
        Raise(frm.tabPaint, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 200, 200, 0))
        Raise(frm.tabPaint, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 300, 300, 0))
        Assert.NotEqual(Color.Black.ToArgb(), ScreenColor(frm.tabPaint, 305, 305).ToArgb())
        frm.Close()
    End Sub

    <Fact>
    Public Sub HoveringAControlShowsItsCode()
        Dim frm As New GraphicsExamples.frmGraphicsExamples
        frm.Show()
        ' Controls.Find searches nested children, and Single fails if a name is missing or appears
        ' twice.
        Dim hovered() As String = {"btnSet", "btnColorExit", "lstColor", "btnPensColor", "btnPensExit", "btnBrushesFillRec", "btnBrushesCircle",
            "btnBrushesPie", "btnBrushesSquare", "btnBrushesPolygon", "btnBrushesOval", "btnBrushesExit", "btnStringsSample", "btnStringsType",
            "btnStringsSize", "btnStringsFont", "btnStringsColor", "btnStringsExit", "btnShapesOval", "btnShapesSquare", "btnShapesRectangle",
            "btnShapesCircle", "btnShapesPie", "btnShapesPolygon", "btnShapesPatterns", "btnShapesExit", "btnPicturesDraw", "btnPicturesStretch",
            "btnPicturesAnimated", "btnPicturesExit", "btnFillsColor", "btnFillsClear", "btnFillsExit", "radFillsRectangle", "radFillsSquare",
            "radFillsCircle", "radFillsOval", "btnOutlinesRectangle", "btnOutlinesSquare", "btnOutlinesArc", "btnOutlinesPie", "btnOutlinesStar",
            "btnOutlinesExit", "btnPaintColor", "btnPaintExit"}
        For Each name As String In hovered
            Dim ctl As Control = frm.Controls.Find(name, True).Single()
            Dim page As Control = ctl.Parent
            ' Climbs the parent chain, since a control may sit inside other containers, until it
            ' reaches its tab page; each page must hold exactly one RichTextBox.
            Do Until TypeOf page Is TabPage
                page = page.Parent
            Loop
            Dim output As RichTextBox = page.Controls.OfType(Of RichTextBox).Single()
            ' The box is cleared first, so the non-blank check proves this hover is what wrote the
            ' code.
            output.Clear()
            Raise(ctl, "MouseHover", EventArgs.Empty)
            Assert.True(output.Text.Trim() <> "", name & " shows no code")
        Next
        frm.Close()
    End Sub
End Class
