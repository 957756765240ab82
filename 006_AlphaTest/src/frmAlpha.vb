' Lets the user choose ARGB colors with eight up-down controls and paints a rectangle and a circle
' on the form so that their overlap shows alpha blending. Load creates the two Graphics objects
' for the form's surface. Each value change calls DrawShapes, which reads all eight values, clears
' the surface and repaints both shapes, rectangle first. DrawShapes depends on Load having created
' the Graphics objects.
Partial Public Class frmAlpha

    Public Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ' This program demonstrates the use of the Alpha channel to make a more 
    ' life-like appearance of transparency.
    ' The user sets the transparency that should be applied, and the colors for
    ' two physical objects--a rectangle and an circle.
    Private mgrfTop, mgrfBottom As Graphics

    ''' <summary>
    ''' End stops the whole application at once rather than just closing this form.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        End

    End Sub

    Private Sub frmAlpha_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both objects draw on the same form surface, so clearing through either one wipes
        ' everything drawn so far.
        mgrfTop = Me.CreateGraphics()
        mgrfBottom = Me.CreateGraphics()

    End Sub

    Private Sub DrawShapes()
        Dim clrTop, clrBottom As Color
        Dim sbrTop, sbrBottom As SolidBrush
        Dim alphaTop, redTop, greenTop, blueTop As Integer
        Dim alphaBottom, redBottom, greenBottom, blueBottom As Integer

        clrTop = New Color
        clrBottom = New Color
        ' These starting colors never show, because DrawShapes replaces both brush colors before
        ' it fills anything.
        sbrTop = New SolidBrush(Color.FromArgb(127, 255, 255, 0))
        sbrBottom = New SolidBrush(Color.FromArgb(127, 255, 255, 0))

        alphaTop = Convert.ToInt32(nudAlphaTop.Value)
        redTop = Convert.ToInt32(nudRedTop.Value)
        greenTop = Convert.ToInt32(nudGreenTop.Value)
        blueTop = Convert.ToInt32(nudBlueTop.Value)

        alphaBottom = Convert.ToInt32(nudAlphaBottom.Value)
        redBottom = Convert.ToInt32(nudRedBottom.Value)
        greenBottom = Convert.ToInt32(nudGreenBottom.Value)
        blueBottom = Convert.ToInt32(nudBlueBottom.Value)

        ' FromArgb throws an ArgumentException if any component falls outside 0 to 255, so the
        ' up-down controls must stay within that range.
        clrTop = Color.FromArgb(alphaTop, redTop, greenTop, blueTop)
        clrBottom = Color.FromArgb(alphaBottom, redBottom, greenBottom, blueBottom)
        sbrBottom.Color = clrBottom
        sbrTop.Color = clrTop
        ' Both surfaces are cleared before drawing, so the circle drawn second blends over the
        ' rectangle instead of over old pixels.
        mgrfTop.Clear(Color.White)
        mgrfBottom.Clear(Color.White)
        ' The rectangle spans x 100 to 400 and y 50 to 250, while the circle spans x 125 to 375
        ' and y 100 to 350, so the blended overlap covers y 100 to 250.
        mgrfTop.FillRectangle(sbrTop, 100, 50, 300, 200)
        mgrfBottom.FillEllipse(sbrBottom, 125, 100, 250, 250)

    End Sub

    ''' <summary>
    ''' Each of these handlers redraws the whole scene.
    ''' </summary>
    Private Sub nudAlphaTop_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudAlphaTop.ValueChanged

        DrawShapes()

    End Sub

    Private Sub nudRedTop_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudRedTop.ValueChanged

        DrawShapes()

    End Sub

    Private Sub nudGreenTop_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudGreenTop.ValueChanged

        DrawShapes()

    End Sub

    Private Sub nudBlueTop_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudBlueTop.ValueChanged

        DrawShapes()

    End Sub

    Private Sub nudAlphaBottom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudAlphaBottom.ValueChanged

        DrawShapes()

    End Sub

    Private Sub nudRedBottom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudRedBottom.ValueChanged

        DrawShapes()

    End Sub

    Private Sub nudGreenBottom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudGreenBottom.ValueChanged

        DrawShapes()

    End Sub

    Private Sub nudBlueBottom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudBlueBottom.ValueChanged

        DrawShapes()

    End Sub

End Class
