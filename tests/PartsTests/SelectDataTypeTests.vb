Imports Xunit

Public Class SelectDataTypeTests
    ''' <summary>
    ''' Reads the ten type labels and keeps the text of the visible ones, which are the types still
    ''' possible after the answers so far.
    ''' </summary>
    Private Shared Function TypesLeft(frm As SelectDataType.frmSelectDataType) As String()
        Return {frm.lblByte, frm.lblShort, frm.lblInteger, frm.lblLong, frm.lblString, frm.lblSingle, frm.lblDouble,
                frm.lblDecimal, frm.lblDate, frm.lblBoolean}.Where(Function(l) l.Visible).Select(Function(l) l.Text).ToArray()
    End Function

    ''' <summary>
    ''' Clicks the buttons in the order given, then reads the form from the first button, so at
    ''' least one button is needed.
    ''' </summary>
    Private Shared Function Answer(ParamArray buttons() As Button) As String()
        For Each button As Button In buttons
            button.PerformClick()
        Next
        Return TypesLeft(CType(buttons(0).FindForm(), SelectDataType.frmSelectDataType))
    End Function

    <Fact>
    Public Sub HoveringATypeShowsItsSpecsAndLeavingClearsThem()
        Dim frm As New SelectDataType.frmSelectDataType
        frm.Show()
        Raise(frm.lblByte, "MouseHover", EventArgs.Empty)
        ' Each spec is on its own line, in the order type, prefix, range, byte size.
        Assert.Equal({"Data Type: Byte", "Prefix: byt", "Range: 0 to 255", "Bytes: 1"}, frm.rtbRange.Lines)
        Raise(frm.lblByte, "MouseLeave", EventArgs.Empty)
        Assert.Equal("", frm.rtbRange.Text)
        Raise(frm.lblDecimal, "MouseHover", EventArgs.Empty)
        Assert.StartsWith("Data Type: Decimal", frm.rtbRange.Text)
        ' A String keeps each character in two bytes (UTF-16).
        Raise(frm.lblString, "MouseHover", EventArgs.Empty)
        Assert.EndsWith("Bytes: 2 per character", frm.rtbRange.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub TheQuestionsNarrowTheTypesAndResetBringsThemBack()
        Dim frm As New SelectDataType.frmSelectDataType
        frm.Show()
        ' Not only digits, not a date or time, and true or false leaves Boolean. The answered
        ' question's Yes button is disabled and its No button hidden.
        Assert.Equal({"Boolean"}, Answer(frm.btnOnlyDigitsNo, frm.btnDateOrTimeNo, frm.btnTrueOrFalseYes))
        Assert.False(frm.btnTrueOrFalseYes.Enabled)
        Assert.False(frm.btnTrueOrFalseNo.Visible)
        ' Reset brings back all ten types, re-enables both first-question buttons and hides the
        ' later questions again.
        frm.btnReset.PerformClick()
        Assert.Equal(10, TypesLeft(frm).Length)
        Assert.True(frm.btnOnlyDigitsYes.Visible AndAlso frm.btnOnlyDigitsYes.Enabled AndAlso frm.btnOnlyDigitsNo.Visible AndAlso frm.btnOnlyDigitsNo.Enabled)
        Assert.False(frm.lblDateOrTime.Visible OrElse frm.btnTrueOrFalseYes.Visible)
        Assert.Equal({"Date"}, Answer(frm.btnOnlyDigitsNo, frm.btnDateOrTimeYes))
        frm.btnReset.PerformClick()
        Assert.Equal({"Decimal"}, Answer(frm.btnOnlyDigitsYes, frm.btnMathYes, frm.btnStoreCurrencyYes))
        frm.btnReset.PerformClick()
        ' The Short path takes six answers: digits, math, no currency, no division, no decimals,
        ' then the Short size.
        Assert.Equal({"Short"}, Answer(frm.btnOnlyDigitsYes, frm.btnMathYes, frm.btnStoreCurrencyNo, frm.btnDoDivisionNo,
                                      frm.btnStoreDecimalNo, frm.btnHowLargeShort))
        frm.btnReset.PerformClick()
        Assert.Equal({"String"}, Answer(frm.btnOnlyDigitsNo, frm.btnDateOrTimeNo, frm.btnTrueOrFalseNo))
        frm.Close()
    End Sub

    <Fact>
    Public Sub TheLineShowsBetweenTheQuestionsAndTheTypes()
        Dim frm As New SelectDataType.frmSelectDataType
        frm.Show()
        Settle()
        ' The dividing line is black at y 260, while the point 10 px above it is not black.
        Assert.Equal(Color.Black.ToArgb(), ScreenColor(frm, 300, 260).ToArgb())
        Assert.NotEqual(Color.Black.ToArgb(), ScreenColor(frm, 300, 250).ToArgb())
        frm.Close()
    End Sub
End Class
