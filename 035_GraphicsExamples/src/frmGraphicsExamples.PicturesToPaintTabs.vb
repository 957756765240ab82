' Event handlers for a graphics demo form with four tab pages: Pictures, Fills, Outlines and
' Paint. Each click or mouse action draws straight onto a tab page through a Graphics object, and
' each MouseHover handler clears that tab's rich text box and writes a listing of the code the
' matching action runs. Pictures loads bitmap files by name and animates ten numbered images with
' a timer whose Static counter walks them from 9 to 0. Fills records the MouseDown point in
' xDown/yDown and draws the chosen shape on MouseUp, while Paint keeps mblnCanPaint true between
' MouseDown and MouseUp so MouseMove lays down dots. The color in mColor is set by the color
' buttons on both Fills and Paint, and both tabs draw with it.
Partial Public Class frmGraphicsExamples
    Inherits System.Windows.Forms.Form

#Region " General Variables Declarations "
    'Outlines, Fills

    'Fills

    'Pictures

    'Paint

#End Region

#Region " Pictures Tabpage "
    ''' <summary>
    ''' End stops the whole application at once, not just this form. Every Exit button in this class
    ''' does the same.
    ''' </summary>
    Private Sub btnPicturesExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPicturesExit.Click
        'Close Visual Basic
        End
    End Sub

    ''' <summary>
    ''' CUP.bmp is loaded again on every click, from a path relative to the working directory, and
    ''' Image.FromFile throws FileNotFoundException if it is not there. No target size is given, so
    ''' the image is drawn at its own dimensions with its top-left corner at (100,100). It goes
    ''' straight to the screen and is not kept, so a repaint of the tab wipes it.
    ''' </summary>
    Private Sub btnPicturesDraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPicturesDraw.Click
        'Draws a picture to the Picture Tabpage
        Dim myImage As Image
        Dim myGraphic As Graphics

        myImage = Image.FromFile("CUP.bmp")
        myGraphic = Me.tabPictures.CreateGraphics()
        myGraphic.DrawImage(myImage, 100, 100)
    End Sub

    ''' <summary>
    ''' The same file is drawn with the five-argument DrawImage, which scales it into a 200 by 200
    ''' box with its top-left corner at (200,200). A picture of any proportions is stretched or
    ''' squeezed to fit that square.
    ''' </summary>
    Private Sub btnPicturesStretch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPicturesStretch.Click
        'Draws and Expands a picture when stretched
        Dim imgCUP As Image
        Dim grfStretch As Graphics

        imgCUP = Image.FromFile("CUP.bmp")
        grfStretch = Me.tabPictures.CreateGraphics()

        grfStretch.DrawImage(imgCUP, 200, 200, 200, 200)

    End Sub

    ''' <summary>
    ''' Loads the files 9.bmp down to 0.bmp into the mimgNum slots that match their numbers, then
    ''' enables the timer that shows them. All ten loads finish before the timer starts, so a
    ''' missing file raises an exception here and the animation never begins.
    ''' </summary>
    Private Sub btnPicturesAnimated_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPicturesAnimated.Click

        Dim i As Integer
        Dim strFileName As String

        mgrfAnimated = Me.tabPictures.CreateGraphics()

        For i = 9 To 0 Step -1
            ' For example, i = 7 gives the file name "7.bmp".
            strFileName = i.ToString & ".bmp"
            mimgNum(i) = Image.FromFile(strFileName)
        Next i

        Me.tmrAnimatedGraphics.Enabled = True
    End Sub

    ''' <summary>
    ''' The Static i keeps its value between ticks, so each tick draws the next image at (100,300)
    ''' over the one before, in the order 9, 8, ..., 0. Clicking the Animated button during a run
    ''' enables the timer again without resetting i, so the run carries on from the current image.
    ''' </summary>
    Private Sub tmrAnimatedGraphics_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrAnimatedGraphics.Tick
        'Creates an Animated Graphic

        Static i As Integer = 9

        mgrfAnimated = Me.tabPictures.CreateGraphics()

        mgrfAnimated.DrawImage(mimgNum(i), 100, 300)
        i -= 1

        ' After image 0 is drawn, i is -1. The timer stops here, and i returns to 9 so the next
        ' run starts again from the first image.
        If i < 0 Then
            Me.tmrAnimatedGraphics.Enabled = False
            i = 9
        End If
    End Sub

    ''' <summary>
    ''' Each hover listing is display text only and nothing in it runs, so a change to a drawing
    ''' handler needs a matching change to its listing.
    ''' </summary>
    Private Sub btnPicturesDraw_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPicturesDraw.MouseHover
        Me.rtbPicturesOut.Clear()
        Me.rtbPicturesOut.AppendText(" Dim imgCUP As Image" + vbCrLf)
        Me.rtbPicturesOut.AppendText(" Dim myGraphics As Graphics" + vbCrLf + vbCrLf)
        Me.rtbPicturesOut.AppendText(" imgCUP = Image.FromFile(""CUP.bmp"")" + vbCrLf)
        Me.rtbPicturesOut.AppendText(" myGraphics = tabPictures.CreateGraphics()" + vbCrLf)
        Me.rtbPicturesOut.AppendText(" myGraphics.DrawImage(imgCUP, 100, 100)" + vbCrLf)
    End Sub

    Private Sub btnPicturesStretch_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPicturesStretch.MouseHover
        Me.rtbPicturesOut.Clear()
        Me.rtbPicturesOut.AppendText(" Dim imgCUP As Image" + vbCrLf)
        Me.rtbPicturesOut.AppendText(" Dim myGraphics As Graphics" + vbCrLf + vbCrLf)
        Me.rtbPicturesOut.AppendText(" imgCUP = Image.FromFile(""CUP.bmp"")" + vbCrLf)
        Me.rtbPicturesOut.AppendText(" myGraphics = tabPictures.CreateGraphics()" + vbCrLf)
        Me.rtbPicturesOut.AppendText(" myGraphics.DrawImage(imgCUP, 200, 200, 200, 200)" + vbCrLf)
    End Sub

    ''' <summary>
    ''' The listing covers both the button handler and the timer's Tick handler, with the line
    ''' "Timer Event Code" between them.
    ''' </summary>
    Private Sub btnPicturesAnimated_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPicturesAnimated.MouseHover
        Me.rtbPicturesOut.Clear()
        Me.rtbPicturesOut.AppendText(" Dim i As Integer" + vbCrLf)
        Me.rtbPicturesOut.AppendText(" Dim strFileName As String" + vbCrLf + vbCrLf)
        Me.rtbPicturesOut.AppendText(" mgrfAnimated = tabPictures.CreateGraphics()" + vbCrLf)
        Me.rtbPicturesOut.AppendText(" For i = 9 To 0 Step -1" + vbCrLf)
        Me.rtbPicturesOut.AppendText("     strFileName = i.ToString & "".bmp"")" + vbCrLf)
        Me.rtbPicturesOut.AppendText("     mimgNum(i) = Image.FromFile(strFileName)" + vbCrLf)
        Me.rtbPicturesOut.AppendText(" Next i" + vbCrLf + vbCrLf)
        Me.rtbPicturesOut.AppendText("  tmrAnimatedGraphics.Enabled = True" + vbCrLf + vbCrLf)
        Me.rtbPicturesOut.AppendText(" Timer Event Code" + vbCrLf)
        Me.rtbPicturesOut.AppendText(" Static i As Integer = 9" + vbCrLf + vbCrLf)
        Me.rtbPicturesOut.AppendText(" mgrfAnimated = tabPictures.CreateGraphics()" + vbCrLf)
        Me.rtbPicturesOut.AppendText(" mgrfAnimated.DrawImage(mimgNum(i), 100, 300)" + vbCrLf)
        Me.rtbPicturesOut.AppendText(" i -= 1" + vbCrLf)
        Me.rtbPicturesOut.AppendText(" If i < 0 Then" + vbCrLf)
        Me.rtbPicturesOut.AppendText("     tmrAnimatedGraphics.Enabled = False" + vbCrLf)
        Me.rtbPicturesOut.AppendText("     i = 9" + vbCrLf)
        Me.rtbPicturesOut.AppendText(" End If" + vbCrLf)

    End Sub

    Private Sub btnPicturesExit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPicturesExit.MouseHover
        Me.rtbPicturesOut.Clear()
        Me.rtbPicturesOut.AppendText(" End" + vbCrLf)
    End Sub

#End Region

#Region "Fills Tabpage"

    ''' <summary>
    ''' Saves the press point. tabFills_MouseUp pairs it with the release point to get the bounds of
    ''' the shape.
    ''' </summary>
    Private Sub tabFills_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tabFills.MouseDown
        xDown = e.X
        yDown = e.Y

        'Output
        rtbFillsOut.Clear()
        rtbFillsOut.AppendText(" 'MouseDown code" + vbCrLf)
        rtbFillsOut.AppendText(" xDown = e.X" + vbCrLf)
        rtbFillsOut.AppendText(" yDown = e.Y" + vbCrLf)
    End Sub

    ''' <summary>
    ''' The result of ShowDialog is not checked, so on Cancel mColor takes whatever Color the dialog
    ''' already held. The Paint tab reads the same mColor, and the new color only applies to shapes
    ''' drawn afterwards.
    ''' </summary>
    Private Sub btnFillsColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFillsColor.Click
        'Retrieves color information from Color Dialog Box
        clrDialog.ShowDialog()
        mColor = clrDialog.Color
        ' Refresh makes tabColor repaint at once.
        Me.tabColor.Refresh()
    End Sub

    ''' <summary>
    ''' Turns the press and release points into a box and fills the shape of each checked radio
    ''' button inside it, using mgrfFillsGraphics. Then it lists the shared part of the code in
    ''' rtbFillsOut.
    ''' </summary>
    Private Sub tabFills_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tabFills.MouseUp
        'Draws the Fixed Size Fills (Rectangles, Squares, Circles and Ovals)
        Dim myBrush As SolidBrush
        Dim xStart As Integer
        Dim yStart As Integer
        Dim xEnd As Integer
        Dim yEnd As Integer
        Dim xDistance As Integer
        Dim yDistance As Integer

        ' The brush is built from mColor at release time, so a color chosen between two drags only
        ' affects the second shape.
        myBrush = New System.Drawing.SolidBrush(mColor)

        'mouse up
        xUp = e.X
        yUp = e.Y

        ' Whatever the direction of the drag, the smaller coordinate becomes the start, so the
        ' widths and heights worked out below are never negative.
        If xUp < xDown Then
            xStart = xUp
            xEnd = xDown
        Else
            xStart = xDown
            xEnd = xUp
        End If

        If yUp < yDown Then
            yStart = yUp
            yEnd = yDown
        Else
            yStart = yDown
            yEnd = yUp
        End If

        ' Example: a press at (50,100) and a release at (10,20) give xStart 10, xEnd 50, yStart 20
        ' and yEnd 100, so xDistance is 40 and yDistance is 80. A click without moving gives 0 for
        ' both, and nothing visible is drawn.
        xDistance = xEnd - xStart
        yDistance = yEnd - yStart

        'Draws graphic based on RadioButton selected
        If Me.radFillsRectangle.Checked = True Then
            ' Each radio button is tested on its own rather than in an ElseIf chain. In the
            ' example, the rectangle is 40 by 80 at (10,20).
            mgrfFillsGraphics.FillRectangle(myBrush, xStart, yStart, xDistance, yDistance)
        End If

        If Me.radFillsSquare.Checked = True Then
            ' Square and circle use xDistance for both sides, so their size follows only the
            ' horizontal drag: 40 by 40 in the example, whatever the vertical distance.
            mgrfFillsGraphics.FillRectangle(myBrush, xStart, yStart, xDistance, xDistance)
        End If

        If Me.radFillsCircle.Checked = True Then
            mgrfFillsGraphics.FillEllipse(myBrush, xStart, yStart, xDistance, xDistance)
        End If

        If Me.radFillsOval.Checked = True Then
            ' The oval is the ellipse inside the same 40 by 80 box the rectangle would fill.
            mgrfFillsGraphics.FillEllipse(myBrush, xStart, yStart, xDistance, yDistance)
        End If

        'Shows code used to create graphic
        rtbFillsOut.Clear()
        ' The listing stops before the shape calls. Hovering over each radio button shows that
        ' button's own call.
        rtbFillsOut.AppendText(" Dim myBrush As SolidBrush" + vbCrLf)
        rtbFillsOut.AppendText(" Dim xStart As Integer" + vbCrLf)
        rtbFillsOut.AppendText(" Dim yStart As Integer" + vbCrLf)
        rtbFillsOut.AppendText(" Dim xEnd As Integer" + vbCrLf)
        rtbFillsOut.AppendText(" Dim yEnd As Integer" + vbCrLf)
        rtbFillsOut.AppendText(" Dim xDistance As Integer" + vbCrLf)
        rtbFillsOut.AppendText(" Dim yDistance As Integer" + vbCrLf + vbCrLf)
        rtbFillsOut.AppendText(" myBrush = New System.Drawing.SolidBrush(mColor)" + vbCrLf + vbCrLf)
        rtbFillsOut.AppendText(" xUp = e.X" + vbCrLf)
        rtbFillsOut.AppendText(" yUp = e.Y" + vbCrLf)
        rtbFillsOut.AppendText(" If xUp < xDown Then" + vbCrLf)
        rtbFillsOut.AppendText("     xStart = xUp" + vbCrLf)
        rtbFillsOut.AppendText("     xEnd = xDown" + vbCrLf)
        rtbFillsOut.AppendText(" Else" + vbCrLf)
        rtbFillsOut.AppendText("     xStart = xDown" + vbCrLf)
        rtbFillsOut.AppendText("     xEnd = xUp" + vbCrLf)
        rtbFillsOut.AppendText(" End If" + vbCrLf + vbCrLf)
        rtbFillsOut.AppendText(" If yUp < yDown Then" + vbCrLf)
        rtbFillsOut.AppendText("     yStart = yUp" + vbCrLf)
        rtbFillsOut.AppendText("     yEnd = yDown" + vbCrLf)
        rtbFillsOut.AppendText(" Else" + vbCrLf)
        rtbFillsOut.AppendText("     yStart = yDown" + vbCrLf)
        rtbFillsOut.AppendText("     yEnd = yUp" + vbCrLf)
        rtbFillsOut.AppendText(" End If" + vbCrLf + vbCrLf)
        rtbFillsOut.AppendText(" xDistance = xEnd - xStart" + vbCrLf)
        rtbFillsOut.AppendText(" yDistance = yEnd - yStart" + vbCrLf)
        rtbFillsOut.AppendText(" 'Draws graphic based on RadioButton selected" + vbCrLf)
        rtbFillsOut.AppendText(" 'Check RadioButton for specific code" + vbCrLf)
    End Sub

    Private Sub btnFillsColor_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFillsColor.MouseHover
        rtbFillsOut.Clear()
        rtbFillsOut.AppendText(" clrDialog.ShowDialog()" + vbCrLf + vbCrLf)
        rtbFillsOut.AppendText(" mColor = clrDialog.Color" + vbCrLf + vbCrLf)
        rtbFillsOut.AppendText(" Me.tabColor.Refresh()" + vbCrLf)
    End Sub

    Private Sub btnFillsExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFillsExit.Click
        'Closes Visual Basic
        End
    End Sub

    Private Sub btnFillsClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFillsClear.Click
        ' Repainting the tab erases the fills, because they were drawn directly on screen and are
        ' not kept. Refresh repaints it on every click, also once BackColor already has this value.
        Me.tabFills.BackColor = Color.FromArgb(247, 247, 247)
        Me.tabFills.Refresh()
    End Sub

    ''' <summary>
    ''' Each radio button's hover text is the single fill call that tabFills_MouseUp makes when that
    ''' button is checked.
    ''' </summary>
    Private Sub radFillsRectangle_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles radFillsRectangle.MouseHover
        rtbFillsOut.Clear()
        rtbFillsOut.AppendText(" mgrfFillsGraphics.FillRectangle(myBrush, xStart, yStart, xDistance, yDistance)" + vbCrLf)
    End Sub

    Private Sub radFillsCircle_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles radFillsCircle.MouseHover
        rtbFillsOut.Clear()
        rtbFillsOut.AppendText(" mgrfFillsGraphics.FillEllipse(myBrush, xStart, yStart, xDistance, xDistance)" + vbCrLf)
    End Sub

    Private Sub radFillsOval_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles radFillsOval.MouseHover
        rtbFillsOut.Clear()
        rtbFillsOut.AppendText(" mgrfFillsGraphics.FillEllipse(myBrush, xStart, yStart, xDistance, yDistance)" + vbCrLf)
    End Sub

    Private Sub radFillsSquare_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles radFillsSquare.MouseHover
        rtbFillsOut.Clear()
        rtbFillsOut.AppendText(" mgrfFillsGraphics.FillRectangle(myBrush, xStart, yStart, xDistance, xDistance)" + vbCrLf)
    End Sub

    ''' <summary>
    ''' Lists the two statements of btnFillsClear_Click.
    ''' </summary>
    Private Sub btnFillsClear_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFillsClear.MouseHover
        rtbFillsOut.Clear()
        rtbFillsOut.AppendText(" tabFills.BackColor = Color.FromArgb(247, 247, 247)" + vbCrLf)
        rtbFillsOut.AppendText(" tabFills.Refresh()" + vbCrLf)
    End Sub

    Private Sub btnFillsExit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFillsExit.MouseHover
        rtbFillsOut.Clear()
        rtbFillsOut.AppendText(" End" + vbCrLf)
    End Sub

#End Region

#Region "Outlines Tabpage"

    Private Sub btnOutlinesExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOutlinesExit.Click
        'Closes Visual Basic
        End
    End Sub

    ''' <summary>
    ''' A new 2-pixel red pen is made on every click. It outlines a box 50 wide and 100 tall with
    ''' its top-left corner at (500,50), and the pen width is centred on the outline.
    ''' </summary>
    Private Sub btnOutlinesRectangle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOutlinesRectangle.Click
        Dim myPen As Pen

        myPen = New Pen(Color.Red, 2)

        mgrfOutlinesGraphics.DrawRectangle(myPen, 500, 50, 50, 100)

    End Sub

    Private Sub btnOutlinesSquare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOutlinesSquare.Click
        Dim myPen As Pen

        myPen = New Pen(Color.Green, 4)

        ' A 4-pixel green outline of a 150 by 150 square with its top-left corner at (450,200).
        mgrfOutlinesGraphics.DrawRectangle(myPen, 450, 200, 150, 150)
    End Sub

    Private Sub btnOutlinesArc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOutlinesArc.Click
        Dim myPen As Pen

        myPen = New Pen(Color.Yellow, 6)

        ' The box at (100,200), 200 by 200, holds a circle centred at (200,300) with radius 100.
        ' The last two arguments are the start angle and the sweep, in degrees clockwise from the
        ' x-axis. Starting at 90 and sweeping 90 gives the quarter from the bottom point (200,400)
        ' to the left point (100,300).
        mgrfOutlinesGraphics.DrawArc(myPen, 100, 200, 200, 200, 90, 90)

    End Sub

    Private Sub btnOutlinesPie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOutlinesPie.Click
        ' The box at (350,300), 150 by 150, is centred at (425,375). Sweeping 90 degrees from 0
        ' draws the quarter slice from the right point (500,375) to the bottom point (425,450),
        ' with both radii, using the shared 1-pixel Pens.Blue.
        mgrfOutlinesGraphics.DrawPie(Pens.Blue, 350, 300, 150, 150, 0, 90)
    End Sub

    Private Sub btnOutlinesStar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOutlinesStar.Click
        Dim myPen As Pen

        myPen = New Pen(Color.Gray, 4)

        ' Five lines join the points (100,125), (400,125), (250,25), (150,300) and (350,300). Each
        ' point ends exactly two lines, so together they close into a five-pointed star.
        mgrfOutlinesGraphics.DrawLine(myPen, 100, 125, 400, 125)
        mgrfOutlinesGraphics.DrawLine(myPen, 100, 125, 350, 300)

        mgrfOutlinesGraphics.DrawLine(myPen, 250, 25, 150, 300)
        mgrfOutlinesGraphics.DrawLine(myPen, 250, 25, 350, 300)

        mgrfOutlinesGraphics.DrawLine(myPen, 150, 300, 400, 125)

    End Sub

    ''' <summary>
    ''' The listings name the pens penArc, penRec, penStar and penSquare, while the handlers use a
    ''' local called myPen.
    ''' </summary>
    Private Sub btnOutlinesArc_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOutlinesArc.MouseHover
        rtbOutlinesOut.Clear()
        rtbOutlinesOut.AppendText(" Dim penArc As New Pen(Color.Yellow, 6)" + vbCrLf + vbCrLf)
        rtbOutlinesOut.AppendText(" mgrfOutlinesGraphics.DrawArc(penArc, 100, 200, 200, 200, 90, 90)" + vbCrLf)
        rtbOutlinesOut.AppendText(" 'start x, y width, height, startangle, endangle" + vbCrLf)
    End Sub

    Private Sub btnOutlinesExit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOutlinesExit.MouseHover
        rtbOutlinesOut.Clear()
        rtbOutlinesOut.AppendText(" End" + vbCrLf)
    End Sub

    Private Sub btnOutlinesPie_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOutlinesPie.MouseHover
        rtbOutlinesOut.Clear()
        rtbOutlinesOut.AppendText(" mgrfOutlinesGraphics.DrawPie(Pens.Blue, 350, 300, 150, 150, 0, 90)" + vbCrLf)
        rtbOutlinesOut.AppendText(" 'draws pie, not filled in" + vbCrLf)
        rtbOutlinesOut.AppendText(" 'pens,x, y, width, height, startangle, endangle" + vbCrLf)
    End Sub

    Private Sub btnOutlinesRectangle_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOutlinesRectangle.MouseHover
        rtbOutlinesOut.Clear()
        rtbOutlinesOut.AppendText(" Dim penRec As New Pen(Color.Red, 2)" + vbCrLf + vbCrLf)
        rtbOutlinesOut.AppendText(" mgrfOutlinesGraphics.DrawRectangle(penRec, 500, 50, 50, 100)" + vbCrLf)
    End Sub

    Private Sub btnOutlinesStar_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOutlinesStar.MouseHover
        rtbOutlinesOut.Clear()
        rtbOutlinesOut.AppendText(" Dim penStar As New Pen(Color.Gray, 4)" + vbCrLf)
        rtbOutlinesOut.AppendText(" mgrfOutlinesGraphics.DrawLine(penStar, 100, 125, 400, 125)" + vbCrLf)
        rtbOutlinesOut.AppendText(" mgrfOutlinesGraphics.DrawLine(penStar, 100, 125, 350, 300)" + vbCrLf)
        rtbOutlinesOut.AppendText(" mgrfOutlinesGraphics.DrawLine(penStar, 250, 25, 150, 300)" + vbCrLf)
        rtbOutlinesOut.AppendText(" mgrfOutlinesGraphics.DrawLine(penStar, 250, 25, 350, 300)" + vbCrLf)
        rtbOutlinesOut.AppendText(" mgrfOutlinesGraphics.DrawLine(penStar, 150, 300, 400, 125)" + vbCrLf)
    End Sub

    Private Sub btnOutlinesSquare_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOutlinesSquare.MouseHover
        rtbOutlinesOut.Clear()
        rtbOutlinesOut.AppendText(" Dim penSquare As New Pen(Color.Green, 4)" + vbCrLf + vbCrLf)
        rtbOutlinesOut.AppendText(" mgrfOutlinesGraphics.DrawRectangle(penSquare, 450, 200, 150, 150)" + vbCrLf)
    End Sub

#End Region

#Region "Paint Tabpage"

    Private Sub btnPaintExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaintExit.Click
        End
    End Sub

    ''' <summary>
    ''' Sets the same mColor the Fills tab uses. Nothing is repainted, so the new color shows with
    ''' the next dot painted.
    ''' </summary>
    Private Sub btnPaintColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaintColor.Click
        clrDialog.ShowDialog()
        mColor = clrDialog.Color
    End Sub

    ''' <summary>
    ''' Setting the flag lets tabPaint_MouseMove start drawing, and it stays set until
    ''' tabPaint_MouseUp clears it.
    ''' </summary>
    Private Sub tabPaint_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tabPaint.MouseDown
        mblnCanPaint = True

        rtbPaintOut.Clear()
        rtbPaintOut.AppendText(" mblnCanPaint = True" + vbCrLf)
    End Sub

    ''' <summary>
    ''' Runs on every mouse move over the tab, but only paints while mblnCanPaint is True. One dot
    ''' is painted per event, so the stroke is a chain of dots.
    ''' </summary>
    Private Sub tabPaint_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tabPaint.MouseMove
        'if true then the Mouse Button is Down
        Dim intBrushSize As Integer

        ' nudPaintWidth.Value is a Decimal, and assigning it to an Integer converts it with
        ' rounding.
        intBrushSize = nudPaintWidth.Value


        If mblnCanPaint = True Then
            ' The cursor is the top-left corner of the dot's box, so the dot lies below and to the
            ' right of the pointer. For example, size 10 at (30,40) covers x from 30 to 40 and y
            ' from 40 to 50. A new brush is made on every call from the current mColor.
            mgrfPaintGraphics.FillEllipse(New SolidBrush(mColor), e.X, e.Y, intBrushSize, intBrushSize)
        End If

        ' The listing is cleared and rewritten on every mouse move, even when nothing is painted.
        rtbPaintOut.Clear()
        rtbPaintOut.AppendText(" Dim intBrushSize As Integer" + vbCrLf + vbCrLf)
        rtbPaintOut.AppendText(" intBrushSize = nudPaintWidth.Value" + vbCrLf)
        rtbPaintOut.AppendText(" If mblnCanPaint Then" + vbCrLf + vbCrLf)
        rtbPaintOut.AppendText("     mgrfPaintGraphics.FillEllipse(New SolidBrush(mColor), e.X, e.Y, intBrushSize, intBrushSize)" + vbCrLf)
        rtbPaintOut.AppendText(" End If" + vbCrLf)

    End Sub

    ''' <summary>
    ''' Clearing the flag ends the stroke, so later moves only update the listing.
    ''' </summary>
    Private Sub tabPaint_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tabPaint.MouseUp
        mblnCanPaint = False

        rtbPaintOut.Clear()
        rtbPaintOut.AppendText(" mblnCanPaint = False" + vbCrLf)
    End Sub

    ''' <summary>
    ''' Lists the two statements of btnPaintColor_Click.
    ''' </summary>
    Private Sub btnPaintColor_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPaintColor.MouseHover
        rtbPaintOut.Clear()
        rtbPaintOut.AppendText(" clrDialog.ShowDialog()" + vbCrLf)
        rtbPaintOut.AppendText(" mColor = clrDialog.Color" + vbCrLf)
    End Sub

    ''' <summary>
    ''' Same listing as the other Exit buttons: the single End statement.
    ''' </summary>
    Private Sub btnPaintExit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPaintExit.MouseHover
        rtbPaintOut.Clear()
        rtbPaintOut.AppendText(" End" + vbCrLf)
    End Sub

#End Region

End Class
