Imports Xunit

Public Class PieChartTests
    ''' <summary>
    ''' Allows a difference of up to 2 in each channel. CInt makes the subtraction Integer, so a
    ''' darker actual channel gives a negative difference that Math.Abs takes.
    ''' </summary>
    Private Shared Function Near(expected As Color, actual As Color) As Boolean
        Return Math.Abs(CInt(expected.R) - actual.R) <= 2 AndAlso Math.Abs(CInt(expected.G) - actual.G) <= 2 AndAlso Math.Abs(CInt(expected.B) - actual.B) <= 2
    End Function

    <Fact>
    Public Sub PlotDrawsEachAmountAsItsShareOfThePieWithALegend()
        Dim frm As New PieChart.frmPieChart
        frm.Show()
        Application.DoEvents()
        frm.btnPlot.PerformClick()
        ' PlanetPlants.dat: Trees 250, Shrubs 150, Flowers 300, Seeds 100, Tools 200 of 1000, so the
        ' slices run 0-90, 90-144, 144-252, 252-288 and 288-360 degrees round the centre (300, 300).
        Dim slices As New Dictionary(Of Double, Color) From {
            {5, Color.Red}, {85, Color.Red}, {95, Color.Green}, {139, Color.Green}, {149, Color.Blue}, {247, Color.Blue},
            {257, Color.Yellow}, {283, Color.Yellow}, {293, Color.Purple}, {355, Color.Purple}}
        For Each slice As KeyValuePair(Of Double, Color) In slices
            Dim angle As Double = slice.Key * Math.PI / 180
            ' Samples a point 150 px from the centre at the given angle. Screen y grows downward,
            ' so angles run clockwise. For example, 5 degrees samples (449, 313). Each sample
            ' angle sits 5 degrees inside a slice boundary, so a slight rounding of the edges
            ' still lands in the right colour.
            Dim actual As Color = ScreenColor(frm, CInt(300 + 150 * Math.Cos(angle)), CInt(300 + 150 * Math.Sin(angle)))
            Assert.True(Near(slice.Value, actual), $"{slice.Key} degrees: {actual}")
        Next
        ' Two legend swatches are checked: red, the first slice's colour, at y 27 and purple, the
        ' last slice's colour, at y 107.
        Assert.True(Near(Color.Red, ScreenColor(frm, 20, 27)))
        Assert.True(Near(Color.Purple, ScreenColor(frm, 20, 107)))
        frm.Close()
    End Sub
End Class
