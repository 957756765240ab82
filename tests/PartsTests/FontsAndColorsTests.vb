Imports Xunit

Public Class FontsAndColorsTests
    <Fact>
    Public Sub TypeChangesTheTypefaceAndKeepsTheSize()
        Dim frm As New FontsAndColors.Form1
        frm.Show()
        ' The size is set to 18 first, so every typeface change must keep 18.
        frm.mnuFontSize18.PerformClick()
        Dim types As New Dictionary(Of ToolStripMenuItem, String) From {
            {frm.mnuFontTypeArial, "Arial"}, {frm.mnuFontTypeCourierNew, "Courier New"},
            {frm.mnuFontTypeMicrosoftSansSerif, "Microsoft Sans Serif"}, {frm.mnuFontTypeTimesNewRoman, "Times New Roman"}}
        For Each type As KeyValuePair(Of ToolStripMenuItem, String) In types
            type.Key.PerformClick()
            ' The expected name comes from a new Font, because a family missing from the system is
            ' replaced, so the test compares with whatever name the system settles on.
            Assert.Equal(New Font(type.Value, 18).Name, frm.lblDemo.Font.Name)
            Assert.Equal(18, frm.lblDemo.Font.Size)
        Next
        frm.Close()
    End Sub

    <Fact>
    Public Sub SizeSetsThePointsAndResetsTheStyleToRegular()
        Dim frm As New FontsAndColors.Form1
        frm.Show()
        For Each size As KeyValuePair(Of ToolStripMenuItem, Single) In New Dictionary(Of ToolStripMenuItem, Single) From {
                {frm.mnuFontSize10, 10}, {frm.mnuFontSize12, 12}, {frm.mnuFontSize14, 14}, {frm.mnuFontSize18, 18}, {frm.mnuFontSize24, 24}}
            ' Bold is set before each size, so a Regular style afterwards proves that choosing a
            ' size resets the style.
            frm.mnuFontStyleBold.PerformClick()
            size.Key.PerformClick()
            Assert.Equal(size.Value, frm.lblDemo.Font.Size)
            Assert.Equal(FontStyle.Regular, frm.lblDemo.Font.Style)
        Next
        frm.Close()
    End Sub

    <Fact>
    Public Sub EachStyleReplacesTheLast()
        Dim frm As New FontsAndColors.Form1
        frm.Show()
        For Each style As KeyValuePair(Of ToolStripMenuItem, FontStyle) In New Dictionary(Of ToolStripMenuItem, FontStyle) From {
                {frm.mnuFontStyleBold, FontStyle.Bold}, {frm.mnuFontStyleItalic, FontStyle.Italic},
                {frm.mnuFontStyleUnderline, FontStyle.Underline}, {frm.mnuFontStylePlain, FontStyle.Regular}}
            ' The styles replace one another rather than combine. After Bold, Italic gives Italic
            ' alone, and Plain gives Regular.
            style.Key.PerformClick()
            Assert.Equal(style.Value, frm.lblDemo.Font.Style)
        Next
        frm.Close()
    End Sub

    <Fact>
    Public Sub ColorSetsTheTextColourAndResetRestoresTheLabel()
        Dim frm As New FontsAndColors.Form1
        frm.Show()
        For Each colour As KeyValuePair(Of ToolStripMenuItem, Color) In New Dictionary(Of ToolStripMenuItem, Color) From {
                {frm.mnuFontColorBlue, Color.Blue}, {frm.mnuFontColorGreen, Color.Green}, {frm.mnuFontColorRed, Color.Red},
                {frm.mnuFontColorYellow, Color.Yellow}, {frm.mnuFontColorBlack, Color.Black}}
            colour.Key.PerformClick()
            Assert.Equal(colour.Value, frm.lblDemo.ForeColor)
        Next
        ' Colour, type, size and style are all changed before Reset, so Reset must restore every
        ' one of them.
        frm.mnuFontColorRed.PerformClick()
        frm.mnuFontTypeCourierNew.PerformClick()
        frm.mnuFontSize24.PerformClick()
        frm.mnuFontStyleItalic.PerformClick()
        frm.mnuFontReset.PerformClick()
        Assert.Equal(Color.Black, frm.lblDemo.ForeColor)
        Assert.Equal(New Font("Microsoft Sans Serif", 10).Name, frm.lblDemo.Font.Name)
        Assert.Equal(10, frm.lblDemo.Font.Size)
        Assert.Equal(FontStyle.Regular, frm.lblDemo.Font.Style)
        frm.Close()
    End Sub

    <Fact>
    Public Sub TheCustomItemsTakeTheFontOrColourFromTheirDialogs()
        Dim frm As New FontsAndColors.Form1
        frm.Show()
        ' "|Bold|20" leaves the font name as it was, picks Bold and 20 in the font dialog's lists,
        ' and then clicks OK. Single proves the click opened exactly one dialog.
        Assert.Single(Answering(Sub() frm.mnuFontTypeCustom.PerformClick(), "|Bold|20"))
        Assert.Equal(20, frm.lblDemo.Font.Size)
        Assert.Equal(FontStyle.Bold, frm.lblDemo.Font.Style)
        ' The custom size item also opens a font dialog, and this time Italic and 28 are picked.
        Assert.Single(Answering(Sub() frm.mnuFontSizeCustom.PerformClick(), "|Italic|28"))
        Assert.Equal(28, frm.lblDemo.Font.Size)
        Assert.Equal(FontStyle.Italic, frm.lblDemo.Font.Style)
        ' The colour dialog keeps the colour set before it opens, so OK returns it. The check
        ' compares ToArgb because Color equality also compares whether a colour is a named one.
        frm.dlgColor.Color = Color.Orange
        Assert.Single(Answering(Sub() frm.mnuFontColorCustom.PerformClick(), "OK"))
        Assert.Equal(Color.Orange.ToArgb(), frm.lblDemo.ForeColor.ToArgb())
        ' Cancelling a dialog leaves the label as it was.
        frm.mnuFontSize12.PerformClick()
        frm.mnuFontColorRed.PerformClick()
        Assert.Single(Answering(Sub() frm.mnuFontTypeCustom.PerformClick(), "Cancel"))
        Assert.Single(Answering(Sub() frm.mnuFontSizeCustom.PerformClick(), "Cancel"))
        Assert.Single(Answering(Sub() frm.mnuFontColorCustom.PerformClick(), "Cancel"))
        Assert.Equal(12, frm.lblDemo.Font.Size)
        Assert.Equal(FontStyle.Regular, frm.lblDemo.Font.Style)
        Assert.Equal(Color.Red, frm.lblDemo.ForeColor)
        frm.Close()
    End Sub
End Class
