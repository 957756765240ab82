Imports Xunit

Public Class PaintTutorialTests
    ''' <summary>
    ''' Shows the form, lets pending messages run so it paints, and clicks New, which must whiten
    ''' the canvas and show the tools.
    ''' </summary>
    Private Shared Function NewCanvas() As PaintTutorial.frmPaintTutorial
        Dim frm As New PaintTutorial.frmPaintTutorial
        frm.Show()
        Application.DoEvents()
        frm.btnNew.PerformClick()
        Return frm
    End Function

    ''' <summary>
    ''' Unlike the drag on the graphics tabs, this one sends a MouseMove with the left button held
    ''' between down and up, so tools that draw while moving and tools that draw on release both get
    ''' their event.
    ''' </summary>
    Private Shared Sub Drag(frm As Form, x1 As Integer, y1 As Integer, x2 As Integer, y2 As Integer)
        Raise(frm, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, x1, y1, 0))
        Raise(frm, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, x2, y2, 0))
        Raise(frm, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, x2, y2, 0))
    End Sub

    ''' <summary>
    ''' Compared by ToArgb, so a sampled pixel matches the named colour on its channels alone.
    ''' </summary>
    Private Shared Function IsWhite(frm As Form, x As Integer, y As Integer) As Boolean
        Return ScreenColor(frm, x, y).ToArgb() = Color.White.ToArgb()
    End Function

    Private Shared Function IsBlack(frm As Form, x As Integer, y As Integer) As Boolean
        Return ScreenColor(frm, x, y).ToArgb() = Color.Black.ToArgb()
    End Function

    <Fact>
    Public Sub NewWhitesTheCanvasAndShowsTheTools()
        Dim frm As New PaintTutorial.frmPaintTutorial
        frm.Show()
        Application.DoEvents()
        ' The tools stay hidden until New is clicked.
        Assert.False(frm.tlsShapes.Visible)
        frm.btnNew.PerformClick()
        Assert.True(frm.tlsShapes.Visible AndAlso frm.btnColor.Visible AndAlso frm.btnFont.Visible AndAlso frm.nudBrushSize.Visible)
        ' Both 10,10 and 490,490 must be white, so New whitens the canvas from corner to corner.
        Assert.True(IsWhite(frm, 10, 10) AndAlso IsWhite(frm, 490, 490))
        frm.Close()
    End Sub

    <Fact>
    Public Sub TheBrushPaintsDotsOfItsSizeWhileTheButtonIsHeld()
        Dim frm As PaintTutorial.frmPaintTutorial = NewCanvas()
        frm.nudBrushSize.Value = 20
        ' A move with no button held must paint nothing.
        Raise(frm, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 300, 300, 0))
        Assert.True(IsWhite(frm, 310, 310))
        Raise(frm, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 100, 100, 0))
        Raise(frm, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 100, 100, 0))
        ' With size 20 and the button held, the dot laid at 100,100 must reach 117,110 but stop
        ' short of 125,110.
        Assert.True(IsBlack(frm, 110, 110))
        Assert.True(IsBlack(frm, 117, 110))
        Assert.True(IsWhite(frm, 125, 110))
        frm.Close()
    End Sub

    <Fact>
    Public Sub ShapesAreDrawnFromEitherCorner()
        Dim frm As PaintTutorial.frmPaintTutorial = NewCanvas()
        frm.tlsShapesRectangle.PerformClick()
        ' The drag runs from the bottom-right corner to the top-left, so the rectangle must span
        ' 100..300 by 120..200; the near-corner points are black, and points just past the left,
        ' bottom and right edges stay white.
        Drag(frm, 300, 200, 100, 120)
        Assert.True(IsBlack(frm, 101, 121) AndAlso IsBlack(frm, 298, 198))
        Assert.True(IsWhite(frm, 99, 150) AndAlso IsWhite(frm, 200, 202) AndAlso IsWhite(frm, 302, 150))
        frm.btnNew.PerformClick()
        frm.tlsShapesSquare.PerformClick()
        ' A 50 x 50 drag gives a square whose inside corner 148,298 is black, while 152,280, just
        ' right of its edge, stays white.
        Drag(frm, 100, 250, 150, 300)
        Assert.True(IsBlack(frm, 148, 298) AndAlso IsWhite(frm, 152, 280))
        frm.btnNew.PerformClick()
        frm.tlsShapesCircle.PerformClick()
        ' A right-to-left drag 100 wide and 20 high must still give a circle reaching y = 190, so
        ' its size follows the width; 202,102 is the corner of the bounding box and outside the
        ' circle.
        Drag(frm, 300, 100, 200, 120)
        Assert.True(IsBlack(frm, 250, 190) AndAlso IsWhite(frm, 202, 102))
        frm.btnNew.PerformClick()
        frm.tlsShapesOval.PerformClick()
        ' The oval fills 100..300 by 100..140; its centre and 110,120 are inside, while the box
        ' corner 102,102 and 200,150, below the box, are not.
        Drag(frm, 100, 100, 300, 140)
        Assert.True(IsBlack(frm, 200, 120) AndAlso IsBlack(frm, 110, 120) AndAlso IsWhite(frm, 102, 102) AndAlso IsWhite(frm, 200, 150))
        frm.Close()
    End Sub

    <Fact>
    Public Sub LineAndTextAreDrawnOnRelease()
        Dim frm As PaintTutorial.frmPaintTutorial = NewCanvas()
        frm.tlsShapesLine.PerformClick()
        ' The line drawn along y = 400 must still be black 4 pixels off the line but white 10
        ' pixels off it.
        Drag(frm, 50, 400, 250, 400)
        Assert.True(IsBlack(frm, 150, 400) AndAlso IsBlack(frm, 150, 404) AndAlso IsWhite(frm, 150, 410))
        frm.tlsShapesText.PerformClick()
        Assert.True(frm.lblTextDirections.Visible)
        frm.txtText.Text = "WWW"
        ' Text must land at the release point 200,200, not at the press point: the box to its
        ' right and below must collect over 20 inked pixels, while 195,205, just left of it, stays
        ' white.
        Drag(frm, 100, 100, 200, 200)
        Dim inked As Integer = 0
        For x As Integer = 200 To 240
            For y As Integer = 200 To 215
                If Not IsWhite(frm, x, y) Then inked += 1
            Next
        Next
        Assert.True(inked > 20)
        Assert.True(IsWhite(frm, 195, 205))
        frm.Close()
    End Sub

    <Fact>
    Public Sub ColorAndFontComeFromTheirDialogs()
        Dim frm As PaintTutorial.frmPaintTutorial = NewCanvas()
        frm.clrDialog.Color = Color.Red
        ' "OK" accepts the red preset in the colour dialog; both dialog steps must return exactly
        ' one entry.
        Assert.Equal(1, Answering(Sub() frm.btnColor.PerformClick(), "OK").Count)
        Assert.Equal(1, Answering(Sub() frm.btnFont.PerformClick(), "||28").Count)
        Settle()
        frm.tlsShapesLine.PerformClick()
        Drag(frm, 50, 400, 250, 400)
        Assert.Equal(Color.Red.ToArgb(), ScreenColor(frm, 150, 400).ToArgb())
        ' The red line now reaches 11 pixels off the line, where the earlier default line had left
        ' 150,410 white, so it is wider after the font dialog.
        Assert.Equal(Color.Red.ToArgb(), ScreenColor(frm, 150, 411).ToArgb())
        ' A shape sets the size from the spin box, and a cancelled font dialog leaves it.
        frm.nudBrushSize.Value = 4
        frm.tlsShapesRectangle.PerformClick()
        ' A small rectangle is drawn so the spin box value of 4 takes effect before the cancelled
        ' font dialog.
        Drag(frm, 300, 300, 310, 310)
        Assert.Single(Answering(Sub() frm.btnFont.PerformClick(), "Cancel"))
        Settle()
        frm.tlsShapesLine.PerformClick()
        Drag(frm, 50, 450, 250, 450)
        Assert.Equal(Color.Red.ToArgb(), ScreenColor(frm, 150, 450).ToArgb())
        ' The line stays red on the line itself but not 8 pixels off it, so it is narrower than
        ' the line at 400.
        Assert.NotEqual(Color.Red.ToArgb(), ScreenColor(frm, 150, 458).ToArgb())
        frm.Close()
    End Sub
End Class
