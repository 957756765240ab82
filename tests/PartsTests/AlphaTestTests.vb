Imports Xunit

Public Class AlphaTestTests
    ''' <summary>
    ''' Each channel may differ by up to 2, which absorbs the rounding in alpha blending: alpha 127
    ''' is 127/255 of full, not exactly half.
    ''' </summary>
    Private Shared Sub AssertNear(r As Integer, g As Integer, b As Integer, actual As Color)
        Assert.True(Math.Abs(r - actual.R) <= 2 AndAlso Math.Abs(g - actual.G) <= 2 AndAlso Math.Abs(b - actual.B) <= 2,
                    $"expected about ({r},{g},{b}), got ({actual.R},{actual.G},{actual.B})")
    End Sub

    <Fact>
    Public Sub TheShapesBlendTheirArgbColoursOnWhite()
        Dim frm As New AlphaTest.frmAlpha
        frm.Show()
        ' DoEvents runs the pending messages so the form has painted before any pixel is read.
        Application.DoEvents()
        frm.nudAlphaTop.Value = 127
        frm.nudRedTop.Value = 255
        frm.nudAlphaBottom.Value = 127
        frm.nudBlueBottom.Value = 255
        ' The three points are the top shape alone, the overlap, and the bottom shape alone.
        ' Half-opaque red over white gives 255 for R and 255 × 128/255 ≈ 128 for G and B.
        AssertNear(255, 128, 128, ScreenColor(frm, 110, 60))
        ' The overlap shows blue blended over the pink: R 255 × 0.5 ≈ 128, G 128 × 0.5 ≈ 64, B 127
        ' + 64 = 191.
        AssertNear(128, 64, 191, ScreenColor(frm, 250, 200))
        AssertNear(128, 128, 255, ScreenColor(frm, 250, 340))
        frm.nudAlphaBottom.Value = 0
        ' At alpha 0 the bottom shape vanishes, leaving white below and plain pink in the overlap.
        AssertNear(255, 255, 255, ScreenColor(frm, 250, 340))
        AssertNear(255, 128, 128, ScreenColor(frm, 250, 200))
        frm.Close()
    End Sub
End Class
