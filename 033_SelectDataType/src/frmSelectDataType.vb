Public Class frmSelectDataType
    'Display characteristics of the data type that the mouse is hovering over
    Private Sub DisplaySpecs(ByVal strType As String, ByVal strPrefix As String, _
                             ByVal strRange As String, ByVal strBytes As String)
        'Inputs:
        '   strType -- Name of data type
        '   strPrefix -- Three letter prefix for the data type
        '   strRange -- Range of acceptable values for data type
        '   strBytes -- Bytes of memory used when creating a variable of this data type
        'Purpose:
        '   Display information about the data type inside rtbRange

        'Clear the text box
        rtbRange.Clear()
        'Add data type name to first line, followed by a carriage return/line feed
        rtbRange.AppendText("Data Type: " & strType & vbCrLf)
        'Add data type prefix to the next line, followed by a carriage return/line feed
        rtbRange.AppendText("Prefix: " & strPrefix & vbCrLf)
        'Add data type range to the next line, followed by a carriage return/line feed
        rtbRange.AppendText("Range: " & strRange & vbCrLf)
        'Add bytes used to the final line
        rtbRange.AppendText("Bytes: " & strBytes)
    End Sub

    'Exit program when exit button is clicked
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub

    'Reset form for next user
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        'Make all data type labels visible and enabled
        lblByte.Enabled = True
        lblShort.Enabled = True
        lblInteger.Enabled = True
        lblLong.Enabled = True
        lblString.Enabled = True
        lblSingle.Enabled = True
        lblDouble.Enabled = True
        lblDecimal.Enabled = True
        lblDate.Enabled = True
        lblBoolean.Enabled = True
        lblByte.Visible = True
        lblShort.Visible = True
        lblInteger.Visible = True
        lblLong.Visible = True
        lblString.Visible = True
        lblSingle.Visible = True
        lblDouble.Visible = True
        lblDecimal.Visible = True
        lblDate.Visible = True
        lblBoolean.Visible = True
        'Make question at the beginning of the program visible and enabled
        btnOnlyDigitsYes.Visible = True
        ' Each first-question handler hides the opposite button and disables its own, so both
        ' flags must be restored for the first question to be answerable again.
        btnOnlyDigitsNo.Visible = True
        btnOnlyDigitsYes.Enabled = True
        btnOnlyDigitsNo.Enabled = True
        'Make all follow-up questions invisible
        lblDateOrTime.Visible = False
        btnDateOrTimeNo.Visible = False
        btnDateOrTimeYes.Visible = False
        ' The answer handlers disable the chosen button rather than hide it, so Enabled must be
        ' restored here along with Visible. Otherwise the question would reappear with a
        ' greyed-out button on the next pass.
        btnDateOrTimeNo.Enabled = True
        btnDateOrTimeYes.Enabled = True
        lblTrueOrFalse.Visible = False
        btnTrueOrFalseYes.Visible = False
        btnTrueOrFalseNo.Visible = False
        btnTrueOrFalseYes.Enabled = True
        btnTrueOrFalseNo.Enabled = True
        lblMath.Visible = False
        btnMathYes.Visible = False
        btnMathNo.Visible = False
        btnMathYes.Enabled = True
        btnMathNo.Enabled = True
        lblStoreCurrency.Visible = False
        btnStoreCurrencyYes.Visible = False
        btnStoreCurrencyNo.Visible = False
        btnStoreCurrencyYes.Enabled = True
        btnStoreCurrencyNo.Enabled = True
        lblDoDivision.Visible = False
        btnDoDivisionYes.Visible = False
        btnDoDivisionNo.Visible = False
        btnDoDivisionYes.Enabled = True
        btnDoDivisionNo.Enabled = True
        lblIntDiv.Visible = False
        btnIntDivYes.Visible = False
        btnIntDivNo.Visible = False
        btnIntDivYes.Enabled = True
        btnIntDivNo.Enabled = True
        lblStoreDecimal.Visible = False
        btnStoreDecimalYes.Visible = False
        btnStoreDecimalNo.Visible = False
        btnStoreDecimalYes.Enabled = True
        btnStoreDecimalNo.Enabled = True
        ' Hiding the size question also hides its three buttons. Their Enabled flags are reset
        ' below because one of them may have been disabled by an answer.
        lblHowLarge.Visible = False
        btnHowLargeByte.Visible = False
        btnHowLargeShort.Visible = False
        btnHowLargeIntegerOrLong.Visible = False
        btnHowLargeByte.Enabled = True
        btnHowLargeShort.Enabled = True
        btnHowLargeIntegerOrLong.Enabled = True

    End Sub

    '*****Label hover and leave code*****
    Private Sub lblByte_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblByte.MouseHover
        ' The arguments are shown as written and never parsed, so the range text can use thousands
        ' separators and words.
        DisplaySpecs("Byte", "byt", "0 to 255", "1")
    End Sub
    Private Sub lblByte_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblByte.MouseLeave
        ' Clearing on leave keeps the panel from showing specs for a label the mouse is no longer
        ' over. Labels hidden by an answer raise no hover, so their specs cannot appear.
        rtbRange.Clear()
    End Sub

    Private Sub lblShort_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblShort.MouseHover
        DisplaySpecs("Short", "sho", "-32,768 to 32,767", "2")
    End Sub
    Private Sub lblShort_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblShort.MouseLeave
        rtbRange.Clear()
    End Sub

    Private Sub lblInteger_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblInteger.MouseHover
        DisplaySpecs("Integer", "int", "-2,147,483,648 to 2,147,483,647", "4")
    End Sub
    Private Sub lblInteger_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblInteger.MouseLeave
        rtbRange.Clear()
    End Sub

    Private Sub lblLong_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLong.MouseHover
        DisplaySpecs("Long", "lng", "-9,223,372,036,854,775,808 to 9,223,372,036,854,775,807", "8")
    End Sub
    Private Sub lblLong_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLong.MouseLeave
        rtbRange.Clear()
    End Sub

    Private Sub lblString_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblString.MouseHover
        DisplaySpecs("String", "str", "0 to ~2 billion", "2 per character")
    End Sub
    Private Sub lblString_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblString.MouseLeave
        rtbRange.Clear()
    End Sub

    Private Sub lblSingle_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSingle.MouseHover
        DisplaySpecs("Single", "sng", "1.5E-45 to 3.4E+38", "4")
    End Sub
    Private Sub lblSingle_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSingle.MouseLeave
        rtbRange.Clear()
    End Sub

    Private Sub lblDouble_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDouble.MouseHover
        DisplaySpecs("Double", "dbl", "5.0E-324 to 1.7E+308", "8")
    End Sub
    Private Sub lblDouble_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDouble.MouseLeave
        rtbRange.Clear()
    End Sub

    Private Sub lblDecimal_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDecimal.MouseHover
        DisplaySpecs("Decimal", "dec", "1.0e-28 to 7.9E+28", "16")
    End Sub
    Private Sub lblDecimal_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDecimal.MouseLeave
        rtbRange.Clear()
    End Sub

    Private Sub lblDate_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDate.MouseHover
        DisplaySpecs("Date", "dat", "January 1, 0001 to December 31, 9999", "8")
    End Sub
    Private Sub lblDate_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDate.MouseLeave
        rtbRange.Clear()
    End Sub

    Private Sub lblBoolean_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBoolean.MouseHover
        DisplaySpecs("Boolean", "bln", "True or False", "2")
    End Sub
    Private Sub lblBoolean_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBoolean.MouseLeave
        rtbRange.Clear()
    End Sub

    '*****Code for questions/buttons*****
    'Does the variable contain only digits? Yes
    Private Sub btnOnlyDigitsYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOnlyDigitsYes.Click
        'Make question no longer an option
        btnOnlyDigitsNo.Visible = False
        ' The chosen answer stays visible but disabled, so it remains on screen as a record of the
        ' answer and cannot be clicked twice. The other answer is hidden. Every question handler
        ' below follows this pattern, so each question can be answered only once per reset.
        btnOnlyDigitsYes.Enabled = False

        'Next question -- Is the variable used for a mathematical operation?
        lblMath.Visible = True
        btnMathYes.Visible = True
        btnMathNo.Visible = True
        'Turn off irrelevant options
        lblDate.Visible = False
        lblBoolean.Visible = False
        'END Does the variable contain only digits? Yes
    End Sub

    'Does the variable contain only digits? No
    Private Sub btnOnlyDigitsNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOnlyDigitsNo.Click
        'Make question no longer an option
        btnOnlyDigitsYes.Visible = False
        btnOnlyDigitsNo.Enabled = False

        'Next question -- Does the variable contain a date or time?
        btnDateOrTimeYes.Visible = True
        btnDateOrTimeNo.Visible = True
        lblDateOrTime.Visible = True
        'Turn off irrelevant options
        lblByte.Visible = False
        lblShort.Visible = False
        lblInteger.Visible = False
        lblLong.Visible = False
        lblSingle.Visible = False
        lblDouble.Visible = False
        lblDecimal.Visible = False
        'END Does the variable contain only digits? No
    End Sub

    'Does the variable contain a date or time? Yes
    Private Sub btnDateOrTimeYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDateOrTimeYes.Click
        'Make question no longer an option
        btnDateOrTimeYes.Enabled = False
        btnDateOrTimeNo.Visible = False

        'Turn off irrelevant options
        lblBoolean.Visible = False
        lblString.Visible = False
        'END Does the variable contain a date or time? Yes
    End Sub

    'Does the variable contain a date or time? No
    Private Sub btnDateOrTimeNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDateOrTimeNo.Click
        'Make question no longer an option
        btnDateOrTimeYes.Visible = False
        btnDateOrTimeNo.Enabled = False

        'Next question -- Does the variable store True or False?
        lblTrueOrFalse.Visible = True
        btnTrueOrFalseYes.Visible = True
        btnTrueOrFalseNo.Visible = True
        'Turn off irrelevant options
        lblDate.Visible = False
        'END Does the variable contain a date or time? No
    End Sub

    'Does the variable store True or False? Yes
    Private Sub btnTrueOrFalseYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrueOrFalseYes.Click
        'Make question no longer an option
        btnTrueOrFalseYes.Enabled = False
        btnTrueOrFalseNo.Visible = False

        'Turn off irrelevant options
        lblString.Visible = False
        'END Does the variable store True or False? Yes
    End Sub

    'Does the variable store True or False? No
    Private Sub btnTrueOrFalseNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrueOrFalseNo.Click
        'Make question no longer an option
        btnTrueOrFalseYes.Visible = False
        btnTrueOrFalseNo.Enabled = False

        'Turn off irrelevant options
        lblBoolean.Visible = False
        'END Does the variable store True or False? No
    End Sub

    'Is the variable used for a mathematical operation? Yes
    Private Sub btnMathYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMathYes.Click
        'Make question no longer an option
        btnMathYes.Enabled = False
        btnMathNo.Visible = False

        'Next question -- Does the variable store currency?
        lblStoreCurrency.Visible = True
        btnStoreCurrencyYes.Visible = True
        btnStoreCurrencyNo.Visible = True
        'Turn off irrelevant options
        lblString.Visible = False
        'END Is the variable used for a mathematical operation? Yes
    End Sub

    'Is the variable used for a mathematical operation? No
    Private Sub btnMathNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMathNo.Click
        'Make question no longer an option
        btnMathYes.Visible = False
        btnMathNo.Enabled = False

        'Turn off irrelevant options
        lblByte.Visible = False
        lblShort.Visible = False
        lblInteger.Visible = False
        lblLong.Visible = False
        lblSingle.Visible = False
        lblDouble.Visible = False
        lblDecimal.Visible = False
        'END Is the variable used for a mathematical operation? No
    End Sub

    'Does the variable store currency? Yes
    Private Sub btnStoreCurrencyYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStoreCurrencyYes.Click
        'Make question no longer an option
        btnStoreCurrencyYes.Enabled = False
        btnStoreCurrencyNo.Visible = False

        'Turn off irrelevant options
        lblByte.Visible = False
        lblShort.Visible = False
        lblInteger.Visible = False
        lblLong.Visible = False
        lblString.Visible = False
        lblSingle.Visible = False
        lblDouble.Visible = False
        lblDate.Visible = False
        lblBoolean.Visible = False
        'END Does the variable store currency? Yes
    End Sub

    'Does the variable store currency? No
    Private Sub btnStoreCurrencyNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStoreCurrencyNo.Click
        'Make question no longer an option
        btnStoreCurrencyNo.Enabled = False
        btnStoreCurrencyYes.Visible = False

        'Next question -- Does the variable store the result of a divison problem?
        lblDoDivision.Visible = True
        btnDoDivisionYes.Visible = True
        btnDoDivisionNo.Visible = True
        'Turn off irrelevant options
        lblDecimal.Visible = False
        'END Does the variable store currency? No
    End Sub

    'Does the variable store the result of a division problem? Yes
    Private Sub btnDoDivisionYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDoDivisionYes.Click
        'Make question no longer an option
        btnDoDivisionYes.Enabled = False
        btnDoDivisionNo.Visible = False

        'Next question -- Is it integer division?
        lblIntDiv.Visible = True
        btnIntDivYes.Visible = True
        btnIntDivNo.Visible = True
        'END Does the variable store the result of a division problem? Yes
    End Sub

    'Does the variable store the result of a division problem? No
    Private Sub btnDoDivisionNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDoDivisionNo.Click
        'Make question no longer an option
        btnDoDivisionNo.Enabled = False
        btnDoDivisionYes.Visible = False

        'Next question -- Does it store a number with a decimal?
        lblStoreDecimal.Visible = True
        btnStoreDecimalYes.Visible = True
        btnStoreDecimalNo.Visible = True
        'END Does the variable store the result of a division problem? No
    End Sub

    'Is it integer division? Yes
    Private Sub btnIntDivYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIntDivYes.Click
        'Make question no longer an option
        btnIntDivYes.Enabled = False
        btnIntDivNo.Visible = False

        'Turn off irrelevant options
        lblSingle.Visible = False
        lblDouble.Visible = False
        'END Is it integer division? Yes
    End Sub

    'Is it integer division? No
    Private Sub btnIntDivNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIntDivNo.Click
        'Make question no longer an option
        btnIntDivNo.Enabled = False
        btnIntDivYes.Visible = False

        'Turn off irrelevant options
        lblByte.Visible = False
        lblShort.Visible = False
        lblInteger.Visible = False
        lblLong.Visible = False
        'END Is it integer division? No
    End Sub

    'Does the variable store a number with a decimal? Yes
    Private Sub btnStoreDecimalYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStoreDecimalYes.Click
        'Make question no longer an option
        btnStoreDecimalYes.Enabled = False
        btnStoreDecimalNo.Visible = False

        'Turn off irrelevant options
        lblByte.Visible = False
        lblShort.Visible = False
        lblInteger.Visible = False
        lblLong.Visible = False
        'END Does the variable store a number with a decimal? Yes
    End Sub

    'Does the variable store a number with a decimal? No
    Private Sub btnStoreDecimalNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStoreDecimalNo.Click
        'Make question no longer an option
        btnStoreDecimalNo.Enabled = False
        btnStoreDecimalYes.Visible = False

        'Next guestion -- How large is the number?
        lblHowLarge.Visible = True
        btnHowLargeByte.Visible = True
        btnHowLargeShort.Visible = True
        btnHowLargeIntegerOrLong.Visible = True
        'Turn off irrelevant options
        lblSingle.Visible = False
        lblDouble.Visible = False
        'END Does the variable store a number with a decimal? No
    End Sub

    'How large is the number? Byte
    Private Sub btnHowLargeByte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHowLargeByte.Click
        'Make question no longer an option
        btnHowLargeByte.Enabled = False
        btnHowLargeShort.Visible = False
        btnHowLargeIntegerOrLong.Visible = False

        'Turn off irrelevant options
        lblShort.Visible = False
        lblInteger.Visible = False
        lblLong.Visible = False
        'END How large is the number? Byte
    End Sub

    'How large is the number? Short
    Private Sub btnHowLargeShort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHowLargeShort.Click
        'Make question no longer an option
        btnHowLargeShort.Enabled = False
        btnHowLargeByte.Visible = False
        btnHowLargeIntegerOrLong.Visible = False

        'Turn off irrelevant options
        lblByte.Visible = False
        lblInteger.Visible = False
        lblLong.Visible = False
        'END How large is the number? Short
    End Sub

    'How large is the number? Integer or Long
    Private Sub btnHowLargeIntegerOrLong_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHowLargeIntegerOrLong.Click
        'Make question no longer an option
        btnHowLargeIntegerOrLong.Enabled = False
        btnHowLargeByte.Visible = False
        btnHowLargeShort.Visible = False

        'Turn off irrelevant options
        lblByte.Visible = False
        lblShort.Visible = False
        'END How large is the number? Integer or Long
    End Sub
End Class
