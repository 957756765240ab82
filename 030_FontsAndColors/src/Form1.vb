''' <summary>
''' Restyles the single demo label from menu clicks: each handler either builds a new Font or sets
''' ForeColor on lblDemo, reading the label's current name or size where it keeps them. The family,
''' size and style handlers each rebuild the font from only some of its parts. Picking a family or a
''' size therefore drops any bold or italic, and picking a style replaces the previous one rather
''' than adding to it. The custom entries take the whole font or color from the shared dlgFont and
''' dlgColor dialogs, and reset restores black 10-point regular text.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' End halts the whole program at once rather than closing the form through its normal close
    ''' sequence.
    ''' </summary>
    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        End
    End Sub

    Private Sub mnuFontTypeArial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontTypeArial.Click
        ' Font.Size is a Single, so storing it in Int16 rounds it to a whole number (10.5 becomes
        ' 10 under banker's rounding, 11.5 becomes 12). The two-argument Font constructor also
        ' leaves the style Regular, so bold or italic is lost.
        Dim intSize As Int16 = lblDemo.Font.Size
        lblDemo.Font = New Font("Arial", intSize)
    End Sub

    Private Sub mnuFontTypeCourierNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontTypeCourierNew.Click
        Dim intSize As Int16 = lblDemo.Font.Size
        lblDemo.Font = New Font("Courier New", intSize)
    End Sub

    Private Sub mnuFontTypeMicrosoftSansSerif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontTypeMicrosoftSansSerif.Click
        Dim intSize As Int16 = lblDemo.Font.Size
        lblDemo.Font = New Font("Microsoft Sans Serif", intSize)
    End Sub

    Private Sub mnuFontTypeTimesNewRoman_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontTypeTimesNewRoman.Click
        Dim intSize As Int16 = lblDemo.Font.Size
        lblDemo.Font = New Font("Times New Roman", intSize)
    End Sub

    ''' <summary>
    ''' Copies name, size and style from the dialog, so all three change together. Cancelling the
    ''' dialog leaves the label untouched.
    ''' </summary>
    Private Sub mnuFontTypeCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontTypeCustom.Click
        Dim strFontType As String
        Dim intSize As Int16
        Dim styleFont As FontStyle = Nothing

        If dlgFont.ShowDialog() <> DialogResult.OK Then Exit Sub
        strFontType = dlgFont.Font.Name
        ' The dialog's size also passes through Int16, so a chosen 9.75 point size is applied as
        ' 10.
        intSize = dlgFont.Font.Size
        styleFont = dlgFont.Font.Style
        lblDemo.Font = New Font(strFontType, intSize, styleFont)
    End Sub

    Private Sub mnuFontSize10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontSize10.Click
        ' Only the family survives. The size is exactly 10 and the style falls back to Regular.
        lblDemo.Font = New Font(lblDemo.Font.Name, 10)
    End Sub

    Private Sub mnuFontSize12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontSize12.Click
        lblDemo.Font = New Font(lblDemo.Font.Name, 12)
    End Sub

    Private Sub mnuFontSize14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontSize14.Click
        lblDemo.Font = New Font(lblDemo.Font.Name, 14)
    End Sub

    Private Sub mnuFontSize18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontSize18.Click
        lblDemo.Font = New Font(lblDemo.Font.Name, 18)
    End Sub

    Private Sub mnuFontSize24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontSize24.Click
        lblDemo.Font = New Font(lblDemo.Font.Name, 24)
    End Sub

    ''' <summary>
    ''' Behaves the same as the custom family entry: the whole dialog font, not just its size, is
    ''' applied.
    ''' </summary>
    Private Sub mnuFontSizeCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontSizeCustom.Click
        Dim strFontType As String
        Dim intSize As Int16
        Dim styleFont As FontStyle = Nothing

        If dlgFont.ShowDialog() <> DialogResult.OK Then Exit Sub
        strFontType = dlgFont.Font.Name
        styleFont = dlgFont.Font.Style
        intSize = dlgFont.Font.Size

        lblDemo.Font = New Font(strFontType, intSize, styleFont)
    End Sub

    ''' <summary>
    ''' Each style handler passes a single FontStyle flag, so choosing Bold after Italic gives bold
    ''' only. The current size is rounded through Int16 each time.
    ''' </summary>
    Private Sub mnuFontStylePlain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontStylePlain.Click
        Dim strFontType As String
        Dim intSize As Int16

        strFontType = lblDemo.Font.Name
        intSize = lblDemo.Font.Size
        lblDemo.Font = New Font(strFontType, intSize, FontStyle.Regular)
    End Sub

    Private Sub mnuFontStyleBold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontStyleBold.Click
        Dim strFontType As String
        Dim intSize As Int16

        strFontType = lblDemo.Font.Name
        intSize = lblDemo.Font.Size
        lblDemo.Font = New Font(strFontType, intSize, FontStyle.Bold)
    End Sub

    Private Sub mnuFontStyleItalic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontStyleItalic.Click
        Dim strFontType As String
        Dim intSize As Int16

        strFontType = lblDemo.Font.Name
        intSize = lblDemo.Font.Size
        lblDemo.Font = New Font(strFontType, intSize, FontStyle.Italic)
    End Sub

    Private Sub mnuFontStyleUnderline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontStyleUnderline.Click
        Dim strFontType As String
        Dim intSize As Int16

        strFontType = lblDemo.Font.Name
        intSize = lblDemo.Font.Size
        lblDemo.Font = New Font(strFontType, intSize, FontStyle.Underline)
    End Sub

    ''' <summary>
    ''' Color handlers touch only ForeColor, so the font family, size and style stay as they were.
    ''' </summary>
    Private Sub mnuFontColorBlack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontColorBlack.Click
        lblDemo.ForeColor = Color.Black
    End Sub

    Private Sub mnuFontColorBlue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontColorBlue.Click
        lblDemo.ForeColor = Color.Blue
    End Sub

    Private Sub mnuFontColorGreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontColorGreen.Click
        lblDemo.ForeColor = Color.Green
    End Sub

    Private Sub mnuFontColorRed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontColorRed.Click
        lblDemo.ForeColor = Color.Red
    End Sub

    Private Sub mnuFontColorYellow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontColorYellow.Click
        lblDemo.ForeColor = Color.Yellow
    End Sub

    Private Sub mnuFontColorCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontColorCustom.Click
        ' Cancelling keeps the current color. On OK, the dialog's chosen color is applied as is.
        If dlgColor.ShowDialog() <> DialogResult.OK Then Exit Sub
        lblDemo.ForeColor = dlgColor.Color

    End Sub

    Private Sub mnuFontReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFontReset.Click
        lblDemo.ForeColor = Color.Black
        ' 10.0! is a Single literal matching Font's size parameter. Together with black, it is the
        ' state that reset returns the label to.
        lblDemo.Font = New Font("Microsoft Sans Serif", 10.0!, FontStyle.Regular)
    End Sub
End Class
