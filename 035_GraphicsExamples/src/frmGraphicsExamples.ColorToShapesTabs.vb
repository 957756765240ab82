' Runs a tabbed demonstration of System.Drawing. Each button draws on its own tab, and each hover
' writes a copy of that button's code into the tab's rich text box. Load builds one Graphics
' object per tab with CreateGraphics and stores it in a field that every drawing handler on that
' tab reuses, so Load must run before any click draws. The Pens and Strings tabs share the mColor
' field, which either color dialog button overwrites. The Pens tab also passes the press point
' from its MouseDown handler to its MouseUp handler through the xDown and yDown fields. Drawing
' goes straight to the screen and is not stored, so anything that makes a tab repaint can wipe
' what was drawn there.
Partial Public Class frmGraphicsExamples
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
#End Region

#Region " Color Tab "
    ''' <summary>
    ''' Runs once before the user can click anything. It writes a listing of the form's declarations
    ''' and load steps into the Color tab's output box, then creates the per-tab Graphics fields
    ''' that every drawing handler below depends on.
    ''' </summary>
    Private Sub frmGraphicsExamples_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'This is the code used to initailize the form
        'This code loads the ouput and the placement of the graphic
        rtbColorOut.Clear()
        rtbColorOut.AppendText(" 'Declarations" & vbCrLf)
        rtbColorOut.AppendText(" Dim mgrfPenGraphics As Graphics" & vbCrLf)
        rtbColorOut.AppendText(" Dim mgrfBrushesGraphics As Graphics" & vbCrLf)
        rtbColorOut.AppendText(" Dim mgrfDrawingGraphics As Graphics" & vbCrLf)
        rtbColorOut.AppendText(" Dim mgrfStringsGraphics As Graphics" & vbCrLf)
        rtbColorOut.AppendText(" Dim mgrfShapesGraphics As Graphics" & vbCrLf)
        rtbColorOut.AppendText(" Dim mgrfPicturesGraphics As Graphics" & vbCrLf)
        rtbColorOut.AppendText(" Dim mgrfOutlinesGraphics As Graphics" & vbCrLf)
        rtbColorOut.AppendText(" Dim mColor As Color = Color.Black" & vbCrLf)
        rtbColorOut.AppendText(" Dim xDown As Integer" & vbCrLf)
        rtbColorOut.AppendText(" Dim yDown As Integer" & vbCrLf)
        rtbColorOut.AppendText(" Dim xUp As Integer" & vbCrLf)
        ' The doubled vbCrLf leaves a blank line between the mouse coordinate group and the lines
        ' that follow it in the box.
        rtbColorOut.AppendText(" Dim yUp As Integer" & vbCrLf & vbCrLf)
        rtbColorOut.AppendText(" Dim mimgNum(9) As Image" & vbCrLf)
        rtbColorOut.AppendText(" Dim mgrfAnimated As Graphics" & vbCrLf)
        rtbColorOut.AppendText(" Dim mblnCanPaint As Boolean = False" & vbCrLf)


        'This load the code
        rtbColorOut.AppendText(" 'Load" & vbCrLf)
        ' These lines only put text in the box; the real assignments come after them.
        rtbColorOut.AppendText(" mgrfPenGraphics = Me.tabPens.CreateGraphics" & vbCrLf)
        rtbColorOut.AppendText(" mgrfBrushesGraphics = Me.tabBrushes.CreateGraphics" & vbCrLf)
        rtbColorOut.AppendText(" mgrfFillsGraphics = Me.tabFills.CreateGraphics" & vbCrLf)
        rtbColorOut.AppendText(" mgrfStringsGraphics = Me.tabStrings.CreateGraphics" & vbCrLf)
        rtbColorOut.AppendText(" mgrfShapesGraphics = Me.tabShapes.CreateGraphics" & vbCrLf)
        rtbColorOut.AppendText(" mgrfPicturesGraphics = Me.tabPictures.CreateGraphics" & vbCrLf)
        rtbColorOut.AppendText(" mgrfOutlinesGraphics = Me.tabOutlines.CreateGraphics" & vbCrLf)
        rtbColorOut.AppendText(" mgrfPaintGraphics = Me.tabPaint.CreateGraphics" & vbCrLf)

        'Create the graphics for each tab
        mgrfPenGraphics = tabPens.CreateGraphics
        ' Each Graphics is bound to its tab's surface and stays in its field for the life of the
        ' form, so later handlers draw without creating one.
        mgrfBrushesGraphics = tabBrushes.CreateGraphics
        mgrfFillsGraphics = tabFills.CreateGraphics
        mgrfStringsGraphics = tabStrings.CreateGraphics
        mgrfShapesGraphics = tabShapes.CreateGraphics
        mgrfPicturesGraphics = tabPictures.CreateGraphics
        mgrfOutlinesGraphics = tabOutlines.CreateGraphics
        mgrfPaintGraphics = tabPaint.CreateGraphics

    End Sub
    ''' <summary>
    ''' Reads the three up-down controls and paints the Color tab's background with the resulting
    ''' opaque color. For example, 255, 128, 0 gives an orange background.
    ''' </summary>
    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        'This handles the users input when choosing a color
        Dim bytRed As Byte
        Dim bytGreen As Byte
        Dim bytBlue As Byte

        'input
        bytRed = nudRed.Value
        ' Each Decimal Value is narrowed to a Byte, which rounds fractions and raises an overflow
        ' error outside 0 to 255, so the controls' range must stay within that span.
        bytGreen = nudGreen.Value
        bytBlue = nudBlue.Value

        'Output
        tabColor.BackColor = Color.FromArgb(bytRed, bytGreen, bytBlue)
    End Sub

    ''' <summary>
    ''' Maps the list's selected index to a fixed RGB color: 0 black, 1 white, 2 to 4 pure red,
    ''' green and blue, 5 to 7 their pairwise mixes, and 8 mid gray at 128 per channel. Only the
    ''' index is read, so the list's item order must match these cases.
    ''' </summary>
    Private Sub lstColor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstColor.SelectedIndexChanged
        'this handles the final color that they have chosed
        Dim bytColor As Byte
        bytColor = lstColor.SelectedIndex
        ' An index with no Case, such as 9, leaves the background as it was.
        Select Case bytColor
            Case 0
                tabColor.BackColor = Color.FromArgb(0, 0, 0)
            Case 1
                tabColor.BackColor = Color.FromArgb(255, 255, 255)
            Case 2
                tabColor.BackColor = Color.FromArgb(255, 0, 0)
            Case 3
                tabColor.BackColor = Color.FromArgb(0, 255, 0)
            Case 4
                tabColor.BackColor = Color.FromArgb(0, 0, 255)
            Case 5
                tabColor.BackColor = Color.FromArgb(255, 255, 0)
            Case 6
                ' Case 6 mixes full red and blue into magenta; Case 7 mixes green and blue into
                ' cyan.
                tabColor.BackColor = Color.FromArgb(255, 0, 255)
            Case 7
                tabColor.BackColor = Color.FromArgb(0, 255, 255)
            Case 8
                tabColor.BackColor = Color.FromArgb(128, 128, 128)
        End Select
    End Sub

    ''' <summary>
    ''' End stops the whole process at once without raising the form's closing events; every Exit
    ''' button on the other tabs does the same.
    ''' </summary>
    Private Sub btnColorExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColorExit.Click
        'this exits the program
        End
    End Sub
    ''' <summary>
    ''' Hover handlers like this one draw nothing. Each clears its tab's output box and writes the
    ''' code that the matching button runs, here the RGB read and the BackColor assignment from
    ''' btnSet_Click.
    ''' </summary>
    Private Sub btnSet_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSet.MouseHover
        'code to print out the input of an image used for the color tab
        rtbColorOut.Clear()
        rtbColorOut.AppendText(" Dim bytRed As Byte" & vbCrLf)
        rtbColorOut.AppendText(" Dim bytGreen As Byte" & vbCrLf)
        rtbColorOut.AppendText(" Dim bytBlue As Byte" & vbCrLf & vbCrLf)

        rtbColorOut.AppendText(" 'Input" & vbCrLf)
        rtbColorOut.AppendText(" bytRed = nudRed.Value" & vbCrLf)
        rtbColorOut.AppendText(" bytGreen = nudGreen.Value" & vbCrLf)
        rtbColorOut.AppendText(" bytBlue = nudBlue.Value" & vbCrLf & vbCrLf)

        rtbColorOut.AppendText(" tabColor.BackColor = Color.FromArgb(bytRed, bytGreen, bytBlue)" & vbCrLf)

    End Sub

    ''' <summary>
    ''' Shows the single End statement that the Exit button runs.
    ''' </summary>
    Private Sub btnColorExit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnColorExit.MouseHover
        rtbColorOut.Clear()
        rtbColorOut.AppendText(" End" & vbCrLf)
    End Sub
    ''' <summary>
    ''' Writes out the full Select Case from lstColor_SelectedIndexChanged, one AppendText per line.
    ''' This text is separate from the real cases, so it must be edited by hand whenever those cases
    ''' change.
    ''' </summary>
    Private Sub lstColor_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstColor.MouseHover
        'code to show the color that was chosen
        rtbColorOut.Clear()
        rtbColorOut.AppendText(" Dim bytColor As Byte" & vbCrLf & vbCrLf)

        rtbColorOut.AppendText(" bytColor = lstColor.SelectedIndex" & vbCrLf & vbCrLf)

        rtbColorOut.AppendText(" Select Case bytColor" & vbCrLf)

        ' The leading spaces indent each Case under Select and each body under its Case in the
        ' box.
        rtbColorOut.AppendText("     Case 0" & vbCrLf)
        rtbColorOut.AppendText("         tabColor.BackColor = Color.FromArgb(0, 0, 0)" & vbCrLf)

        rtbColorOut.AppendText("     Case 1" & vbCrLf)
        rtbColorOut.AppendText("         tabColor.BackColor = Color.FromArgb(255, 255, 255)" & vbCrLf)

        rtbColorOut.AppendText("     Case 2" & vbCrLf)
        rtbColorOut.AppendText("         tabColor.BackColor = Color.FromArgb(255, 0, 0)" & vbCrLf)

        rtbColorOut.AppendText("     Case 3" & vbCrLf)
        rtbColorOut.AppendText("         tabColor.BackColor = Color.FromArgb(0, 255, 0)" & vbCrLf)

        rtbColorOut.AppendText("     Case 4" & vbCrLf)
        rtbColorOut.AppendText("         tabColor.BackColor = Color.FromArgb(0, 0, 255)" & vbCrLf)

        rtbColorOut.AppendText("     Case 5" & vbCrLf)
        rtbColorOut.AppendText("         tabColor.BackColor = Color.FromArgb(255, 255, 0)" & vbCrLf)

        rtbColorOut.AppendText("     Case 6" & vbCrLf)
        rtbColorOut.AppendText("         tabColor.BackColor = Color.FromArgb(255, 0, 255)" & vbCrLf)

        rtbColorOut.AppendText("     Case 7" & vbCrLf)
        rtbColorOut.AppendText("         tabColor.BackColor = Color.FromArgb(0, 255, 255)" & vbCrLf)

        rtbColorOut.AppendText("     Case 8" & vbCrLf)
        rtbColorOut.AppendText("         tabColor.BackColor = Color.FromArgb(128, 128, 128)" & vbCrLf)

        rtbColorOut.AppendText(" End Select" & vbCrLf)

    End Sub
#End Region

#Region " Pens Tab "
    Private Sub btnPensExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPensExit.Click
        'exit the program
        End
    End Sub
    ''' <summary>
    ''' Draws one line from the last press point to the last release point, using the size control
    ''' for the width and the shared mColor for the color. It reads the same fields the mouse
    ''' handlers set.
    ''' </summary>
    Private Sub btnPensLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Here it draws the pic
        Dim myPen As New Pen(Color.Black, 2)
        Dim shoLine As Short

        ' The Decimal size is narrowed to a Short before it becomes the pen's Single width, so a
        ' fractional size is rounded to a whole number.
        shoLine = nudPensSize.Value
        myPen.Color = mColor
        myPen.Width = shoLine
        mgrfPenGraphics.DrawLine(myPen, xDown, yDown, xUp, yUp)

    End Sub

    ''' <summary>
    ''' Opens the shared color dialog and stores its color in mColor, which both the Pens drawing
    ''' and the Strings color button read. The dialog's return value is ignored; after Cancel,
    ''' clrDialog.Color still holds the previous choice, so mColor keeps it.
    ''' </summary>
    Private Sub btnPensColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPensColor.Click

        'color dialog
        clrDialog.ShowDialog()
        mColor = clrDialog.Color
        ' Refresh makes the Color tab repaint.
        Me.tabColor.Refresh()

    End Sub

    ''' <summary>
    ''' Records the press point in the shared xDown and yDown fields, which MouseUp reads as the
    ''' line's start, so each drag draws one line from press to release. It also writes this
    ''' handler's code in the Pens output box.
    ''' </summary>
    Private Sub tabPens_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tabPens.MouseDown
        'MouseDown code
        xDown = e.X
        yDown = e.Y

        rtbPensOut.Clear()
        rtbPensOut.AppendText(" 'MouseDown code" & vbCrLf)
        rtbPensOut.AppendText(" xDown = e.X" & vbCrLf)
        rtbPensOut.AppendText(" yDown = e.Y" & vbCrLf)

    End Sub

    Private Sub tabPens_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tabPens.MouseUp
        'MouseUp code
        Dim myPen As New Pen(Color.Black, 2)
        Dim shoLine As Short

        xUp = e.X
        yUp = e.Y

        shoLine = nudPensSize.Value

        'place and create the picture
        myPen.Color = mColor
        myPen.Width = shoLine
        mgrfPenGraphics.DrawLine(myPen, xDown, yDown, xUp, yUp)

        'show the out put in rtb
        rtbPensOut.Clear()
        rtbPensOut.AppendText(" 'MouseUp code" & vbCrLf)
        rtbPensOut.AppendText(" Dim myPen As New Pen(Color.Black, 2)" & vbCrLf)
        rtbPensOut.AppendText(" Dim shoLine As Short" & vbCrLf & vbCrLf)

        rtbPensOut.AppendText(" xUp = e.X" & vbCrLf)
        rtbPensOut.AppendText(" yUp = e.Y" & vbCrLf)
        rtbPensOut.AppendText(" shoLine = nudPensSize.Value" & vbCrLf & vbCrLf)

        rtbPensOut.AppendText(" myPen.Color = mColor" & vbCrLf)
        rtbPensOut.AppendText(" myPen.Width = shoLine" & vbCrLf)
        rtbPensOut.AppendText(" mgrfPenGraphics.DrawLine(myPen, xDown, yDown, xUp, yUp)")

    End Sub

    ''' <summary>
    ''' Shows the dialog, color assignment and refresh steps that the Pens color button runs.
    ''' </summary>
    Private Sub btnPensColor_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPensColor.MouseHover
        'mouse over output
        'code to let the the out put change
        rtbPensOut.Clear()
        rtbPensOut.AppendText(" clrDialog.ShowDialog()" & vbCrLf & vbCrLf)

        rtbPensOut.AppendText(" mColor = clrDialog.Color" & vbCrLf & vbCrLf)

        rtbPensOut.AppendText(" Me.tabColor.Refresh()" & vbCrLf)

    End Sub
    Private Sub btnPensExit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPensExit.MouseHover
        'mouse over output
        rtbPensOut.Clear()
        rtbPensOut.AppendText(" End" & vbCrLf)
    End Sub
#End Region

#Region " Brushes Tab "
    ''' <summary>
    ''' Fills a green rectangle 275 by 200 whose top left is at (50, 25), covering x 50 to 325 and y
    ''' 25 to 225.
    ''' </summary>
    Private Sub btnBrushesFillRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrushesFillRec.Click
        ' draw a filled rectangle
        mgrfBrushesGraphics.FillRectangle(Brushes.Green, 50, 25, 275, 200)
    End Sub
    ''' <summary>
    ''' The circle's bounding square starts at (450, 200) with sides of 200, so its center is (550,
    ''' 300) and its radius 100.
    ''' </summary>
    Private Sub btnBrushesCircle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrushesCircle.Click
        ' draw a filled circle
        mgrfBrushesGraphics.FillEllipse(Brushes.Red, 450, 200, 200, 200)
    End Sub
    ''' <summary>
    ''' The pie's bounding square starts at x -100, left of the tab's edge, which puts its center at
    ''' (50, 300) with radius 150. Angles run clockwise from the positive x axis, so 0 to 90 fills
    ''' the lower right quarter, from (200, 300) round to (50, 450), all on the visible side.
    ''' </summary>
    Private Sub btnBrushesPie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrushesPie.Click
        ' draw a filled pie
        mgrfBrushesGraphics.FillPie(Brushes.Purple, -100, 150, 300, 300, 0, 90)
    End Sub
    ''' <summary>
    ''' Equal width and height of 150 make the rectangle a square from (500, 25).
    ''' </summary>
    Private Sub btnBrushesSquare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrushesSquare.Click
        ' draw a filled square
        mgrfBrushesGraphics.FillRectangle(Brushes.Orange, 500, 25, 150, 150)
    End Sub
    ''' <summary>
    ''' Builds five integer Points, and each one widens to a PointF in the array. FillPolygon joins
    ''' them in order and closes back to the first point. The result is a block 100 wide from y 50
    ''' to 250 whose base narrows to a tip at (400, 300).
    ''' </summary>
    Private Sub btnBrushesPolygon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrushesPolygon.Click
        ' draw a filled polygon
        Dim pnt1 As New Point(350, 50)
        Dim pnt2 As New Point(450, 50)
        Dim pnt3 As New Point(450, 250)
        Dim pnt4 As New Point(400, 300)
        Dim pnt5 As New Point(350, 250)
        Dim myPolygon As PointF() = {pnt1, pnt2, pnt3, pnt4, pnt5}

        mgrfBrushesGraphics.FillPolygon(Brushes.Yellow, myPolygon)

    End Sub
    ''' <summary>
    ''' A width of 100 and a height of 200 give an upright oval in the box from (250, 250) to (350,
    ''' 450).
    ''' </summary>
    Private Sub btnBrushesOval_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrushesOval.Click
        ' draw a filled ellipse
        mgrfBrushesGraphics.FillEllipse(Brushes.Gray, 250, 250, 100, 200)
    End Sub
    Private Sub btnBrushesExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrushesExit.Click
        'exit the program
        End
    End Sub

    Private Sub btnBrushesExit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrushesExit.MouseHover
        'mouse over output
        rtbBrushesOut.Clear()
        rtbBrushesOut.AppendText(" End" & vbCrLf)
    End Sub
    ''' <summary>
    ''' Writes the same FillRectangle call, with the same arguments, that the matching click makes.
    ''' </summary>
    Private Sub btnBrushesFillRec_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrushesFillRec.MouseHover
        ' draw a filled rectangle
        rtbBrushesOut.Clear()
        rtbBrushesOut.AppendText(" mgrfBrushesGraphics.FillRectangle(Brushes.Green, 50, 25, 275, 200)" & vbCrLf)
    End Sub
    Private Sub btnBrushesCircle_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrushesCircle.MouseHover
        ' draw a filled circle
        rtbBrushesOut.Clear()
        rtbBrushesOut.AppendText(" mgrfBrushesGraphics.FillEllipse(Brushes.Red, 450, 200, 200, 200)" & vbCrLf)
    End Sub
    Private Sub btnBrushesPie_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrushesPie.MouseHover
        ' draw a filled pie
        rtbBrushesOut.Clear()
        rtbBrushesOut.AppendText(" mgrfBrushesGraphics.FillPie(Brushes.Purple, -100, 150, 300, 300, 0, 90)" & vbCrLf)
    End Sub
    ''' <summary>
    ''' Writes the five point declarations, the PointF array and a FillPolygon line into the Brushes
    ''' output box.
    ''' </summary>
    Private Sub btnBrushesPolygon_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrushesPolygon.MouseHover
        ' draw a filled polygon
        rtbBrushesOut.Clear()
        rtbBrushesOut.AppendText(" Dim pnt1 As New Point(350, 50)" & vbCrLf)
        rtbBrushesOut.AppendText(" Dim pnt2 As New Point(450, 50)" & vbCrLf)
        rtbBrushesOut.AppendText(" Dim pnt3 As New Point(450, 250)" & vbCrLf)
        rtbBrushesOut.AppendText(" Dim pnt4 As New Point(400, 300)" & vbCrLf)
        rtbBrushesOut.AppendText(" Dim pnt5 As New Point(350, 250)" & vbCrLf)
        rtbBrushesOut.AppendText(" Dim myPolygon As PointF() = {pnt1, pnt2, pnt3, pnt4, pnt5}" & vbCrLf & vbCrLf)

        rtbBrushesOut.AppendText(" mgrfBrushesGraphics.FillPolygon(Brushes.Yellow, 0, 0, 300, 300, 0, 90)" & vbCrLf)

    End Sub
    Private Sub btnBrushesSquare_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrushesSquare.MouseHover
        ' draw a filled square
        rtbBrushesOut.Clear()
        rtbBrushesOut.AppendText(" mgrfBrushesGraphics.FillRectangle(Brushes.Orange, 500, 25, 150, 150)" & vbCrLf)
    End Sub
    ''' <summary>
    ''' This handler is also attached to btnBrushesPolygon's hover, like the one above. Both clear
    ''' the box before writing, so the box keeps only the text of whichever runs last.
    ''' </summary>
    Private Sub btnBrushesColor_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrushesPolygon.MouseHover
        ' draw a filled polygon
        rtbBrushesOut.Clear()
        rtbBrushesOut.AppendText(" Dim pnt1 As New Point(350, 50)" & vbCrLf)
        rtbBrushesOut.AppendText(" Dim pnt2 As New Point(450, 50)" & vbCrLf)
        rtbBrushesOut.AppendText(" Dim pnt3 As New Point(450, 250)" & vbCrLf)
        rtbBrushesOut.AppendText(" Dim pnt4 As New Point(400, 300)" & vbCrLf)
        rtbBrushesOut.AppendText(" Dim pnt5 As New Point(350, 250)" & vbCrLf & vbCrLf)

        rtbBrushesOut.AppendText(" Dim myPolygon As PointF() = {pnt1, pnt2, pnt3, pnt4, pnt5}" & vbCrLf & vbCrLf)

        rtbBrushesOut.AppendText(" mgrfBrushesGraphics.FillPolygon(Brushes.Yellow, myPolygon)" & vbCrLf)
    End Sub
    ''' <summary>
    ''' Shows the upright oval call from the matching click.
    ''' </summary>
    Private Sub btnBrushesOval_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrushesOval.MouseHover
        ' draw a filled ellipse
        rtbBrushesOut.Clear()
        rtbBrushesOut.AppendText(" mgrfBrushesGraphics.FillEllipse(Brushes.Gray, 250, 250, 100, 200)" & vbCrLf)
    End Sub

#End Region

#Region " Strings Tab "


    ''' <summary>
    ''' Draws the fixed word at (50, 25) in 16 point Arial. Nothing clears the area first, so
    ''' repeated clicks redraw over the same pixels.
    ''' </summary>
    Private Sub btnStringsSample_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStringsSample.Click
        'place a sample of the how the font will look
        mgrfStringsGraphics.DrawString("Sample", New System.Drawing.Font("Arial", 16), Brushes.Black, 50, 25)
    End Sub

    Private Sub btnStringsExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStringsExit.Click
        'exit the program
        End
    End Sub

    Private Sub btnStringsExit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStringsExit.MouseHover
        rtbStringsOut.Clear()
        rtbStringsOut.AppendText(" End" & vbCrLf)
    End Sub
    ''' <summary>
    ''' Draws the text box contents at (50, 100) in 16 point Arial. Unlike the size, font and color
    ''' buttons, it paints no background band first, so each click draws over the last one, and the
    ''' end of a longer earlier text stays visible past a shorter new one.
    ''' </summary>
    Private Sub btnStringsType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStringsType.Click
        'code to show the font in a true type size
        Dim strType As String

        strType = txtStringsType.Text

        mgrfStringsGraphics.DrawString(strType, New System.Drawing.Font("Arial", 16), Brushes.Black, 50, 100)
    End Sub

    ''' <summary>
    ''' Draws the text box contents in Arial at the size picked in lstStringsSize, or 12 when
    ''' nothing is selected and SelectedIndex is -1. The selected item is converted to a Short, so
    ''' the list must hold whole numbers; picking 20 draws 20 point text.
    ''' </summary>
    Private Sub btnStringsSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStringsSize.Click
        'code to set the size font
        Dim shoSize As Short = 12
        Dim strName As String

        strName = txtStringsType.Text

        If lstStringsSize.SelectedIndex <> -1 Then
            shoSize = lstStringsSize.SelectedItem
        End If

        ' Paints an 800 by 125 WhiteSmoke band over y 150 to 275, which wipes the previous size
        ' sample before the new one is drawn at its top.
        mgrfStringsGraphics.FillRectangle(Brushes.WhiteSmoke, 50, 150, 800, 125)

        mgrfStringsGraphics.DrawString(strName, New System.Drawing.Font("Arial", shoSize), Brushes.Black, 50, 150)
    End Sub

    ''' <summary>
    ''' Draws the chosen font's name in that same font at 24 points, so the sample shows the
    ''' family's look. With no selection, both the text and the family fall back to Arial.
    ''' </summary>
    Private Sub btnStringsFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStringsFont.Click
        'code for the font style
        'the font style
        Dim strFont As String
        Dim drwFontStyle As New System.Drawing.FontStyle
        Dim strName As String
        Dim intFont As Integer

        'set up a variable to have a reason to check for selected index
        intFont = lstStringsFonts.SelectedIndex
        If lstStringsFonts.SelectedIndex <> -1 Then
            strFont = lstStringsFonts.Items.Item(lstStringsFonts.SelectedIndex)
            strName = lstStringsFonts.Items.Item(lstStringsFonts.SelectedIndex)
        Else
            strFont = "Arial"
            strName = "Arial"
        End If

        ' Clears only the 50 pixel band from y 300 to 350 before drawing at y 300.
        mgrfStringsGraphics.FillRectangle(Brushes.WhiteSmoke, 50, 300, 800, 50)

        mgrfStringsGraphics.DrawString(strName, New System.Drawing.Font(strFont, 24), Brushes.Black, 50, 300)

    End Sub

    ''' <summary>
    ''' Lets the user pick a color, stores it in the shared mColor that the Pens tab also draws
    ''' with, and paints a fixed phrase in that color.
    ''' </summary>
    Private Sub btnStringsColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStringsColor.Click
        'code for the color the string when created
        Dim myBrushes As SolidBrush

        'color dialog
        clrDialog.ShowDialog()

        'set the variables
        mColor = clrDialog.Color
        myBrushes = New SolidBrush(mColor)

        ' The WhiteSmoke band starts at y 350 and is 400 tall. It begins where the font band ends,
        ' so it wipes the previous colored phrase without erasing the font sample.
        mgrfStringsGraphics.FillRectangle(Brushes.WhiteSmoke, 50, 350, 800, 400)

        'create the image
        mgrfStringsGraphics.DrawString("Color My World!", New System.Drawing.Font("Arial", 24) _
                                , myBrushes, 50, 350)
    End Sub


    ''' <summary>
    ''' The doubled quotes print single quote marks around Sample and Arial, and the trailing
    ''' underscore shows the call split over two lines.
    ''' </summary>
    Private Sub btnStringsSample_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStringsSample.MouseHover
        'code to place a sample in output box
        rtbStringsOut.Clear()
        rtbStringsOut.AppendText(" mgrfStringsGraphics.DrawString(""Sample"", New System.Drawing.Font(""Arial"" _ " & vbCrLf)
        rtbStringsOut.AppendText("                                , 16), Brushes.Black, 50, 25)" & vbCrLf)
    End Sub

    ''' <summary>
    ''' Shows the read from txtStringsType and the DrawString call at (50, 100).
    ''' </summary>
    Private Sub btnStringsType_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStringsType.MouseHover
        'code to put text in the text box
        rtbStringsOut.Clear()
        rtbStringsOut.AppendText(" Dim strType As String" & vbCrLf & vbCrLf)

        rtbStringsOut.AppendText(" strType = txtStringsType.Text" & vbCrLf & vbCrLf)

        rtbStringsOut.AppendText(" mgrfStringsGraphics.DrawString(strType, New System.Drawing.Font(""Arial"" _ " & vbCrLf)
        rtbStringsOut.AppendText("                                , 16), Brushes.Black, 50, 100)" & vbCrLf)

    End Sub

    ''' <summary>
    ''' Shows the default size of 12 and the SelectedIndex check that keeps an empty selection from
    ''' replacing it.
    ''' </summary>
    Private Sub btnStringsSize_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStringsSize.MouseHover
        'Code to let the user know how set a the string text
        rtbStringsOut.Clear()
        rtbStringsOut.AppendText(" Dim strName As String" & vbCrLf)
        rtbStringsOut.AppendText(" Dim shoSize As Short = 12" & vbCrLf & vbCrLf)

        rtbStringsOut.AppendText(" strName = txtStringsType.Text" & vbCrLf & vbCrLf)

        rtbStringsOut.AppendText(" If lstStringsSize.SelectedIndex <> -1 Then" & vbCrLf)
        rtbStringsOut.AppendText("     shoSize = lstStringsSize.SelectedItem" & vbCrLf)
        rtbStringsOut.AppendText(" End If" & vbCrLf & vbCrLf)

        rtbStringsOut.AppendText(" mgrfStringsGraphics.DrawString(strName, New System.Drawing.Font(""Arial _""" & vbCrLf)
        rtbStringsOut.AppendText("                                , shoSize), Brushes.Black, 50, 150)" & vbCrLf)
    End Sub

    ''' <summary>
    ''' Shows the font choice with its Arial fallback, as btnStringsFont_Click runs it.
    ''' </summary>
    Private Sub btnStringsFont_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStringsFont.MouseHover
        'Code to let the user know how to change the font of the string
        rtbStringsOut.Clear()
        rtbStringsOut.AppendText(" Dim strFont As String" & vbCrLf)
        rtbStringsOut.AppendText(" Dim drwFontStyle As New System.Drawing.FontStyle" & vbCrLf)
        rtbStringsOut.AppendText(" Dim strName As String" & vbCrLf)
        rtbStringsOut.AppendText(" Dim intFont As Integer" & vbCrLf & vbCrLf)

        rtbStringsOut.AppendText(" intFont = lstStringsFonts.SelectedIndex" & vbCrLf & vbCrLf)

        rtbStringsOut.AppendText(" If lstStringsFonts.SelectedIndex <> -1 Then" & vbCrLf)
        rtbStringsOut.AppendText("     strFont = lstStringsFonts.Items.Item(lstStringsFonts.SelectedIndex)" & vbCrLf)
        rtbStringsOut.AppendText("     strName = lstStringsFonts.Items.Item(lstStringsFonts.SelectedIndex)" & vbCrLf)
        rtbStringsOut.AppendText(" Else" & vbCrLf)
        rtbStringsOut.AppendText("     strFont = ""Arial""" & vbCrLf)
        rtbStringsOut.AppendText("     strName = ""Arial""" & vbCrLf)
        rtbStringsOut.AppendText(" End If" & vbCrLf & vbCrLf)

        rtbStringsOut.AppendText(" mgrfStringsGraphics.DrawString(strName, New System.Drawing.Font(strFont _" & vbCrLf)
        rtbStringsOut.AppendText("                                , 24), Brushes.Black, 50, 300)" & vbCrLf)
    End Sub

    ''' <summary>
    ''' Shows the dialog, the brush built from mColor, and the DrawString steps that
    ''' btnStringsColor_Click uses.
    ''' </summary>
    Private Sub btnStringsColor_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStringsColor.MouseHover
        'code to let the user know how to change the color of the string
        rtbStringsOut.Clear()
        rtbStringsOut.AppendText(" Dim myBrushes As SolidBrush" & vbCrLf & vbCrLf)

        rtbStringsOut.AppendText(" clrDialog.ShowDialog()" & vbCrLf & vbCrLf)

        rtbStringsOut.AppendText(" mColor = clrDialog.Color" & vbCrLf)
        rtbStringsOut.AppendText(" myBrushes = New SolidBrush(mColor)" & vbCrLf & vbCrLf)

        rtbStringsOut.AppendText(" mgrfStringsGraphics.DrawString(""Color My World!"" _" & vbCrLf)
        rtbStringsOut.AppendText("                                , New System.Drawing.Font(""Arial"", 24) _" & vbCrLf)
        rtbStringsOut.AppendText("                                , myBrushes, 50, 350)" & vbCrLf)
    End Sub
#End Region

#Region " Shapes Tab "
    ''' <summary>
    ''' Fills a crimson oval 200 wide and 100 tall from (250, 350). Each Shapes button draws at a
    ''' fixed place, so clicks in any order build up one picture.
    ''' </summary>
    Private Sub btnShapesOval_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShapesOval.Click
        'code to place the shapes on screen
        mgrfShapesGraphics.FillEllipse(Brushes.Crimson, 250, 350, 200, 100)

    End Sub
    ''' <summary>
    ''' Fills a 100 by 100 square over x 50 to 150 and y 150 to 250.
    ''' </summary>
    Private Sub btnShapesSquare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShapesSquare.Click
        mgrfShapesGraphics.FillRectangle(Brushes.DarkGoldenrod, 50, 150, 100, 100)
    End Sub
    ''' <summary>
    ''' The chartreuse rectangle covers x 100 to 300 and y 25 to 125.
    ''' </summary>
    Private Sub btnShapesRectangle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShapesRectangle.Click
        mgrfShapesGraphics.FillRectangle(Brushes.Chartreuse, 100, 25, 200, 100)
    End Sub
    ''' <summary>
    ''' The gold circle has its center at (550, 300) and a radius of 100, the same place as the
    ''' Brushes tab's red circle.
    ''' </summary>
    Private Sub btnShapesCircle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShapesCircle.Click
        mgrfShapesGraphics.FillEllipse(Brushes.Gold, 450, 200, 200, 200)
    End Sub
    ''' <summary>
    ''' Same geometry as the Brushes pie: center (50, 300), radius 150, filling the lower right
    ''' quarter.
    ''' </summary>
    Private Sub btnShapesPie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShapesPie.Click
        mgrfShapesGraphics.FillPie(Brushes.DeepPink, -100, 150, 300, 300, 0, 90)
    End Sub
    ''' <summary>
    ''' The points run along the top from (400, 50) to (650, 50), in to a notch at (600, 100), out
    ''' again to (650, 150), and back along the bottom to (400, 150). The filled shape is a banner
    ''' with a V cut in its right edge.
    ''' </summary>
    Private Sub btnShapesPolygon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShapesPolygon.Click
        'this code is used to place the image in different shapes
        Dim pnt1 As New Point(400, 50)
        Dim pnt2 As New Point(650, 50)
        Dim pnt3 As New Point(600, 100)
        Dim pnt4 As New Point(650, 150)
        Dim pnt5 As New Point(400, 150)
        Dim myPolygon As PointF() = {pnt1, pnt2, pnt3, pnt4, pnt5}
        mgrfShapesGraphics.FillPolygon(Brushes.MidnightBlue, myPolygon)
    End Sub
    ''' <summary>
    ''' Fills a 150 pixel square from (225, 150) with a hatch brush. LargeCheckerBoard alternates
    ''' the foreground color, black, with the background color, red, in large squares.
    ''' </summary>
    Private Sub btnShapesPatterns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShapesPatterns.Click
        'this code is used to create pattens and styles
        Dim myStyle As New System.Drawing.Drawing2D.HatchStyle
        myStyle = Drawing2D.HatchStyle.LargeCheckerBoard
        Dim myHatch As New System.Drawing.Drawing2D.HatchBrush(myStyle, Color.Black, Color.Red)

        mgrfShapesGraphics.FillRectangle(myHatch, 225, 150, 150, 150)
    End Sub
    Private Sub btnShapesExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShapesExit.Click
        'exit the program
        End
    End Sub

    ''' <summary>
    ''' The second line is a template that names each argument of the call above it: brush, left,
    ''' top, width and height.
    ''' </summary>
    Private Sub btnShapesOval_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShapesOval.MouseHover
        rtbShapesOut.Clear()
        rtbShapesOut.AppendText(" mgrfShapesGraphics.FillEllipse(Brushes.Crimson, 250, 350, 200, 100)" & vbCrLf & vbCrLf)
        rtbShapesOut.AppendText(" 'Graphic.Shape(Brushes.Color, xStart, yStart, Width, Height)" & vbCrLf)
    End Sub
    Private Sub btnShapesSquare_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShapesSquare.MouseHover
        rtbShapesOut.Clear()
        rtbShapesOut.AppendText(" mgrfShapesGraphics.FillRectangle(Brushes.DarkGoldenrod, 50, 150, 100, 100)" & vbCrLf & vbCrLf)
        rtbShapesOut.AppendText(" 'Graphic.FillRectangle(Brushes.Color, xStart, yStart, Width, Height)" & vbCrLf)
    End Sub
    Private Sub btnShapesRectangle_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShapesRectangle.MouseHover
        rtbShapesOut.Clear()
        rtbShapesOut.AppendText(" mgrfShapesGraphics.FillRectangle(Brushes.Chartreuse, 100, 25, 200, 100)" & vbCrLf & vbCrLf)
        rtbShapesOut.AppendText(" 'Graphic.FillRectangle(Brushes.Color, xStart, yStart, Width, Height)" & vbCrLf)
    End Sub
    Private Sub btnShapesCircle_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShapesCircle.MouseHover
        rtbShapesOut.Clear()
        rtbShapesOut.AppendText(" mgrfShapesGraphics.FillEllipse(Brushes.Gold, 450, 200, 200, 200)" & vbCrLf & vbCrLf)
        rtbShapesOut.AppendText(" 'Graphic.FillEllipse(Brushes.Color, xStart, yStart, Width, Height)" & vbCrLf)
    End Sub
    ''' <summary>
    ''' Shows the banner's five points, the array and the FillPolygon call, followed by a
    ''' two-argument template.
    ''' </summary>
    Private Sub btnShapesPolygon_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShapesPolygon.MouseHover
        rtbShapesOut.Clear()
        rtbShapesOut.AppendText(" Dim pnt1 As New Point(400, 50)" & vbCrLf)
        rtbShapesOut.AppendText(" Dim pnt2 As New Point(650, 50)" & vbCrLf)
        rtbShapesOut.AppendText(" Dim pnt3 As New Point(600, 100)" & vbCrLf)
        rtbShapesOut.AppendText(" Dim pnt4 As New Point(650, 150)" & vbCrLf)
        rtbShapesOut.AppendText(" Dim pnt5 As New Point(400, 150)" & vbCrLf)
        rtbShapesOut.AppendText(" Dim myPolygon As PointF() = {pnt1, pnt2, pnt3, pnt4, pnt5}" & vbCrLf & vbCrLf)
        rtbShapesOut.AppendText(" mgrfShapesGraphics.FillPolygon(Brushes.MidnightBlue, myPolygon)" & vbCrLf)
        rtbShapesOut.AppendText(" 'Graphic.Polygon(Brushes.Color, Points)" & vbCrLf)
    End Sub
    ''' <summary>
    ''' Shows how the hatch style and the two colors build the brush that fills the square.
    ''' </summary>
    Private Sub btnShapesPatterns_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShapesPatterns.MouseHover
        rtbShapesOut.Clear()
        rtbShapesOut.AppendText(" Dim myStyle As New System.Drawing.Drawing2D.HatchStyle" & vbCrLf)
        rtbShapesOut.AppendText(" myStyle = Drawing2D.HatchStyle.LargeCheckerBoard" & vbCrLf)
        rtbShapesOut.AppendText(" Dim myHatch As New System.Drawing.Drawing2D.HatchBrush(myStyle, Color.Black, Color.Red)" & vbCrLf & vbCrLf)
        rtbShapesOut.AppendText(" mgrfShapesGraphics.FillRectangle(myHatch, 225, 150, 150, 150)" & vbCrLf)
        rtbShapesOut.AppendText(" 'Graphic.FillRectangle(2DStyle.Pattern, xStart, yStart, Width, Height)" & vbCrLf)

    End Sub
    ''' <summary>
    ''' The template is split over two lines so the start and sweep angles appear under the bounding
    ''' box arguments.
    ''' </summary>
    Private Sub btnShapesPie_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShapesPie.MouseHover
        rtbShapesOut.Clear()
        rtbShapesOut.AppendText(" mgrfShapesGraphics.FillPie(Brushes.DeepPink, -100, 150, 300, 300, 0, 90)" & vbCrLf & vbCrLf)
        rtbShapesOut.AppendText(" 'Graphic.FillPie(Brushes.Color, xStart, yStart, Width, Height, _ " & vbCrLf)
        rtbShapesOut.AppendText("                  startAngle, sweepAngle)" & vbCrLf)
    End Sub
    ''' <summary>
    ''' Shows the single End statement that the Shapes Exit button runs.
    ''' </summary>
    Private Sub btnShapesExit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShapesExit.MouseHover
        rtbShapesOut.Clear()
        rtbShapesOut.AppendText(" End" & vbCrLf)
    End Sub

#End Region


End Class
