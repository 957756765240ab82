''' <summary>
''' Single form holding all painting state. Tool mode is chosen by the Boolean flags below, and the
''' brush is the mode when none of them is set.
''' </summary>
Public Class frmPaintTutorial
    'Declare Variables
    Private mgrfPainter As Graphics
    Private xDown As Integer
    Private yDown As Integer
    Private xUp As Integer
    Private yUp As Integer
    Private mblnCanPaint As Boolean = False
    Private mblnDrawShape As Boolean = False
    Private mblnDrawRectangle As Boolean = False
    Private mblnDrawSquare As Boolean = False
    Private mblnDrawOval As Boolean = False
    Private mblnDrawCircle As Boolean = False
    Private mblnDrawLine As Boolean = False
    Private mblnWriteText As Boolean = False
    Private mrecPainter As Rectangle
    Private mclrSelected As Color = Color.Black
    Private mstrText As String
    Private mstrFont As String = "Arial"
    ''' <summary>
    ''' Shared by the text point size and the line width. It is set by the Font dialog and
    ''' overwritten from nudBrushSize whenever a shape is drawn.
    ''' </summary>
    Private mintBrushSize As Integer = 12


    Private Sub frmPaintTutorial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Set the drawing area
        mgrfPainter = Me.CreateGraphics
        ' X and Y stay 0, so the canvas is the 500 by 500 area at the top left. The controls start
        ' at x = 505 to the right of it, which is why the mouse handlers clamp to 500.
        mrecPainter.Height = 500
        mrecPainter.Width = 500
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        'Make the form "new" when the button is clicked
        mgrfPainter.FillRectangle(Brushes.White, mrecPainter)
        ' These controls start hidden in the designer and only appear once a blank canvas has been
        ' painted.
        tlsShapes.Visible = True
        btnColor.Visible = True
        btnFont.Visible = True
        nudBrushSize.Visible = True
    End Sub

    Private Sub frmPaintTutorial_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        'When the mouse button is pressed down, record the position (kept within the drawing area) and set mblnCanPaint = TRUE
        xDown = e.X
        yDown = e.Y
        If xDown > 500 Then xDown = 500
        If yDown > 500 Then yDown = 500
        mblnCanPaint = True
    End Sub

    Private Sub frmPaintTutorial_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        ' Read on every move, so a spin-box change takes effect mid-stroke. The designer limits it
        ' to 2 to 24.
        Dim intBrushSize As Integer = Convert.ToInt32(nudBrushSize.Value)
        'When the mouse moves, if the mouse is down (mblnCanPaint = TRUE), fill in the area around the mouse with the selected color
        If mblnCanPaint = True And mblnDrawShape = False And mblnDrawLine = False And mblnWriteText = False Then
            'Set the coordinate values to the current mouse position
            xDown = e.X
            yDown = e.Y
            'Make sure that the brush size doesn't overwrite the drawing area
            If xDown > 500 - intBrushSize Then xDown = 500 - intBrushSize
            If yDown > 500 - intBrushSize Then yDown = 500 - intBrushSize
            'Fill in the selected location with an ellipse that equals the brush size set with the NumericUpDown
            mgrfPainter.FillEllipse(New SolidBrush(mclrSelected), xDown, yDown, intBrushSize, intBrushSize)
        End If
    End Sub

    Private Sub frmPaintTutorial_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        'This region of code does the drawing for the ToolStripButtons that are not the "brush"
        Dim Width As Integer
        Dim Height As Integer
        'Set up tools
        Dim pen As New Pen(Color.Black, 2) ' Used to draw an outline of the shapes
        Dim solidBrush As New SolidBrush(mclrSelected) 'Used to fill the shapes with the selected color
        ' Cleared on release so that MouseMove stops laying brush dabs between strokes.
        mblnCanPaint = False
        'Set the values of the mouse's postion when the button is lifted
        xUp = e.X
        yUp = e.Y
        If xUp > 500 Then xUp = 500
        If yUp > 500 Then yUp = 500
        'Did I click any of the buttons that DRAW SHAPES?
        If mblnDrawShape = True Then
            ' This replaces any size picked in the Font dialog. Later text and lines then use the
            ' spin-box value.
            mintBrushSize = Convert.ToInt32(nudBrushSize.Value) 'used to set the size of the text
            'Set the values (Width, Height) that YOU drag using the mouse(Not the preset numeric values)
            Dim x1 As Integer 'The left X value of the shape's position
            Dim x2 As Integer 'The right X Value of the shape's position
            ' Sorting the corners lets a drag in any direction give a positive width and height.
            ' For a drag from (300, 200) to (100, 50), x1 = 100, Width = 200, y1 = 50 and Height =
            ' 150.
            If xUp < xDown Then
                x1 = xUp
                x2 = xDown
            Else
                x1 = xDown
                x2 = xUp
            End If
            Dim y1 As Integer 'The Top Y Value of the shape's position
            Dim y2 As Integer 'The Bottom Y Value of the shape's position
            If yUp < yDown Then
                y1 = yUp
                y2 = yDown
            Else
                y1 = yDown
                y2 = yUp
            End If
            Width = x2 - x1
            Height = y2 - y1
            'Draw in the selected shape button (set mblnDrawShape = True in the Click methods for each specific shape)
            If mblnDrawRectangle = True Then mgrfPainter.FillRectangle(solidBrush, x1, y1, Width, Height)
            If mblnDrawOval = True Then mgrfPainter.FillEllipse(solidBrush, x1, y1, Width, Height)
            ' Only the horizontal drag sets the size, and the circle grows down from y1. A drag
            ' 200 wide and 50 tall gives a 200 circle that reaches 150 below the release point.
            If mblnDrawCircle = True Then mgrfPainter.FillEllipse(solidBrush, x1, y1, Width, Width) 'Use Width for both, a circle can't be an oval
            If mblnDrawSquare = True Then mgrfPainter.FillRectangle(solidBrush, x1, y1, Width, Width)
        End If
        If mblnDrawLine = True Then
            'If a line is click draw a straight line with the selected color and line thickness
            pen.Color = mclrSelected
            ' Thickness comes from mintBrushSize, not directly from the spin box. It is whatever
            ' the Font dialog or the last shape left there.
            pen.Width = mintBrushSize
            ' Uses the raw press and release points rather than the sorted ones, so the line keeps
            ' the direction it was dragged in.
            mgrfPainter.DrawLine(pen, xDown, yDown, xUp, yUp)
        End If
        If mblnWriteText = True Then
            'Add text to the form using the selected font and size to create them
            mstrText = txtText.Text
            ' The release point is the top-left corner of the text. mintBrushSize is used as the
            ' font size.
            mgrfPainter.DrawString(mstrText, New Font(mstrFont, mintBrushSize), solidBrush, xUp, yUp)
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        'End the application when the Exit button is clicked
        End
    End Sub

    Private Sub btnColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColor.Click
        'Allow the user to choose a color using the ColorDialog
        clrDialog.ShowDialog()
        mclrSelected = clrDialog.Color
    End Sub

    Private Sub btnFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFont.Click
        'Allow user to select a font and text size using the FontDialog
        If fntDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        mstrFont = fntDialog.Font.Name
        ' The font size is rounded to a whole number. For example, 10.5 becomes 10 and 11.5
        ' becomes 12.
        mintBrushSize = CInt(fntDialog.Font.Size)
    End Sub

    ''' <summary>
    ''' Clears every tool flag so that at most one tool is active. Each tool's Click handler calls
    ''' this first, so that tool's own flag is set afterwards and survives.
    ''' </summary>
    Private Sub ChangeButtons()
        'Resets the toolbar buttons to all be the same color
        tlsShapesRectangle.BackColor = Color.LightBlue
        tlsShapesOval.BackColor = Color.LightBlue
        tlsShapesCircle.BackColor = Color.LightBlue
        tlsShapesSquare.BackColor = Color.LightBlue
        tlsShapesBrush.BackColor = Color.LightBlue
        tlsShapesLine.BackColor = Color.LightBlue
        tlsShapesText.BackColor = Color.LightBlue
        'Resets the text label to invisible in case it is active before the button is being pushed
        lblTextDirections.Visible = False
        'Resets indicator variables to FALSE
        mblnDrawShape = False
        mblnDrawRectangle = False
        mblnDrawOval = False
        mblnDrawCircle = False
        mblnDrawSquare = False
        mblnDrawLine = False
        mblnWriteText = False
    End Sub

    Private Sub tlsShapesRectangle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlsShapesRectangle.Click
        ChangeButtons()
        If mblnDrawRectangle = True Then
            'If button is pushed, toggle the button low and turn the designating boolean variables off
            tlsShapesRectangle.BackColor = Color.LightBlue
            mblnDrawShape = False
            mblnDrawRectangle = False
        Else
            'If the button is up, toggle the button down and turn designating boolean variables on
            tlsShapesRectangle.BackColor = Color.DarkGray
            mblnDrawShape = True
            mblnDrawRectangle = True
        End If
    End Sub

    Private Sub tlsShapesOval_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlsShapesOval.Click
        ChangeButtons()
        If mblnDrawOval = True Then
            tlsShapesOval.BackColor = Color.LightBlue
            mblnDrawShape = False
            mblnDrawOval = False
        Else
            tlsShapesOval.BackColor = Color.DarkGray
            mblnDrawShape = True
            mblnDrawOval = True
        End If
    End Sub

    Private Sub tlsShapesCircle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlsShapesCircle.Click
        ChangeButtons()
        If mblnDrawCircle = True Then
            tlsShapesCircle.BackColor = Color.LightBlue
            mblnDrawShape = False
            mblnDrawCircle = False
        Else
            tlsShapesCircle.BackColor = Color.DarkGray
            mblnDrawShape = True
            mblnDrawCircle = True
        End If
    End Sub
    Private Sub tlsShapesSquare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlsShapesSquare.Click
        ChangeButtons()
        If mblnDrawSquare = True Then
            tlsShapesSquare.BackColor = Color.LightBlue
            mblnDrawShape = False
            mblnDrawSquare = False
        Else
            tlsShapesSquare.BackColor = Color.DarkGray
            mblnDrawShape = True
            mblnDrawSquare = True
        End If
    End Sub

    ''' <summary>
    ''' The brush needs no flag of its own. MouseMove paints whenever the shape, line and text flags
    ''' are all False, and ChangeButtons has just cleared them.
    ''' </summary>
    Private Sub tlsShapesBrush_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlsShapesBrush.Click
        ChangeButtons()
        If mblnDrawShape = True Then
            tlsShapesBrush.BackColor = Color.LightBlue
            'Because the shape is selected, it doesn't draw text with the mouse drawing method like the brush(because it must specify the location of the left corner of the boundaries for the shape)
            mblnCanPaint = False
        Else
            tlsShapesBrush.BackColor = Color.DarkGray
        End If
        'nothing else must be preset because the paint method doesn't use a shape
    End Sub
    Private Sub tlsShapesLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlsShapesLine.Click
        ChangeButtons()
        If mblnDrawLine = True Then
            tlsShapesLine.BackColor = Color.LightBlue
            mblnDrawLine = False
            mblnDrawShape = False
        Else
            tlsShapesLine.BackColor = Color.DarkGray
            mblnDrawLine = True
            ' The line tool leaves mblnDrawShape False. MouseUp checks mblnDrawLine on its own,
            ' and MouseMove tests it separately to suppress the brush.
            mblnCanPaint = False 'Because the line draws a line after the mouse is released and the points are set, you don't want the brush method firing during the entire time you are drawing
        End If
    End Sub

    Private Sub tlsShapesText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlsShapesText.Click
        ChangeButtons()
        If mblnWriteText = True Then
            tlsShapesText.BackColor = Color.LightBlue
            mblnWriteText = False
            mblnDrawShape = False
        Else
            tlsShapesText.BackColor = Color.DarkGray
            mblnWriteText = True
            mblnCanPaint = False 'Because the text is drawn after the mouse is released and the point is set, you don't want the brush method firing while you place it
        End If
        ' Shown again after ChangeButtons hid it, so the directions stay visible while the text
        ' tool was the last one clicked.
        lblTextDirections.Visible = True 'shows the text directions label
    End Sub


    Private Sub tlsShapes_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles tlsShapes.ItemClicked
    End Sub
End Class
