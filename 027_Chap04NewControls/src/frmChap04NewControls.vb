Option Strict On

''' <summary>
''' Demo form. Each Click handler acts on rtbControls, lblYourAge or a dialog. The matching
''' MouseHover handler clears rtbCode and writes that control's sample code there, so the two rich
''' text boxes must not be swapped.
''' </summary>
Public Class frmChap04NewControls

    '-------------------------------------------------------------------------
    Private Sub nudAge_ValueChanged( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles nudAge.ValueChanged

        '--- takes the user's age from the nud and puts it in two spots
        Dim bytAge As Byte

        ' The nud is limited to 1 through 120 with no decimal places, so its Decimal value always
        ' fits a Byte (0 to 255).
        bytAge = Convert.ToByte(nudAge.Value)
        lblAge.Text = bytAge.ToString
        ' Writing the text box fires txtAge_TextChanged, which sets nudAge.Value to the same
        ' number. The nud raises ValueChanged only when its value actually changes, so the two
        ' handlers stop after one round trip.
        txtAge.Text = bytAge.ToString

    End Sub 'nudAge_ValueChanged

    '-------------------------------------------------------------------------
    Private Sub txtAge_MouseHover( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles txtAge.MouseHover

        '--- displays the code for this control in the RichTextBox
        rtbCode.Clear()

        rtbCode.AppendText( _
            "'Takes the user's age from the nud and puts it in a label" & _
            ControlChars.NewLine & ControlChars.NewLine)
        rtbCode.AppendText( _
            "Dim bytAge As Byte" & ControlChars.NewLine & ControlChars.NewLine)
        ' This line is display text only. The handler that runs converts with Convert.ToByte.
        rtbCode.AppendText( _
            "bytAge = nudAge.Value" & ControlChars.NewLine & ControlChars.NewLine)
        rtbCode.AppendText( _
            "lblAge.Text = bytAge.ToString" & ControlChars.NewLine)

    End Sub 'txtAge_MouseHover

    '-------------------------------------------------------------------------
    Private Sub txtAge_TextChanged( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles txtAge.TextChanged

        '--- takes the user's age from the txt and puts it in the nud
        '--- and makes sure the age is between 1 and 120
        Dim shoAge As Int16       'System.Windows.Forms.NumericUpDown.Value
        ' is a Decimal - Int32 won't convert.

        If IsNumeric(txtAge.Text) Then
            ' Int16 is wide enough to hold typed values above 120, such as 500, so they can be
            ' clamped instead of being rejected by a Byte. CDbl reads any numeric text, such as
            ' "12.5" (rounded to 12), and a value past Int16's range is held at its edge first.
            shoAge = Convert.ToInt16(Math.Max(Math.Min(CDbl(txtAge.Text), Int16.MaxValue), Int16.MinValue))

            ' The nud rejects any value outside its Minimum of 1 and Maximum of 120, so the number
            ' is clamped before it is assigned. For example, "0" becomes 1 and "200" becomes 120.
            If shoAge < 1 Then shoAge = 1
            If shoAge > 120 Then shoAge = 120

            ' If the value differs from the current one, this raises nudAge_ValueChanged, which
            ' writes the clamped number back to lblAge and txtAge.
            nudAge.Value = shoAge

        Else
            ' Non-numeric text, including an empty box, is replaced by the nud's current value.
            ' For example, "abc" becomes "18" at start-up. That assignment fires TextChanged
            ' again, this time with numeric text.
            txtAge.Text = nudAge.Value.ToString

        End If

    End Sub 'txtAge_TextChanged

    '-------------------------------------------------------------------------
    Private Sub btnClear_Click( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnClear.Click

        '--- clears the RichTextBox control
        rtbControls.Clear()

    End Sub 'btnClear_Click

    '-------------------------------------------------------------------------
    Private Sub btnText_Click( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnText.Click

        '--- adds text to the RichTextBox control (no line break)
        rtbControls.AppendText( _
            "The quick, brown fox jumps over the lazy dog.")

    End Sub 'btnText_Click

    '-------------------------------------------------------------------------
    Private Sub btnNumber_Click( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnNumber.Click

        '--- adds an integer to the RichTextBox control
        Dim shoYear As Short = 2009
        ' No line break is added, so repeated clicks run together. Two clicks give "20092009", and
        ' a following Text click continues on the same line.
        rtbControls.AppendText(shoYear.ToString)

    End Sub 'btnNumber_Click

    '-------------------------------------------------------------------------
    Private Sub btnLine_Click( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnLine.Click

        '--- adds two texts and an integer to the RichTextBox control.
        '--- Applied a new line to the end of the text, so nothing else 
        '--- can run into this data.
        Dim shoYear As Short = 2009
        Const strText As String = "The year is: "
        ' The trailing NewLine puts the next append on a fresh line. One click gives "The year is:
        ' 2009" and leaves the caret at the start of the next line.
        rtbControls.AppendText(strText & shoYear.ToString & ControlChars.NewLine)

    End Sub 'btnLine_Click

    '-------------------------------------------------------------------------
    Private Sub btnClear_MouseHover( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnClear.MouseHover

        '--- displays the code for Clear
        rtbCode.Clear()

        rtbCode.AppendText( _
            "'Clears the RichTextBox" & ControlChars.NewLine & ControlChars.NewLine)
        rtbCode.AppendText( _
            "rtbCode.Clear()" & ControlChars.NewLine)

    End Sub 'btnClear_MouseHover

    '-------------------------------------------------------------------------
    Private Sub btnText_MouseHover( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnText.MouseHover

        '--- displays the code for AppendText()
        rtbCode.Clear()

        rtbCode.AppendText( _
            "'Adds text to the RichTextBox" & ControlChars.NewLine & ControlChars.NewLine)
        ' Each doubled quote inside the literal appears as a single quote mark in rtbCode.
        rtbCode.AppendText( _
            "rtbCode.AppendText(""The quick, brown fox jumps over the lazy dog."")" & _
            ControlChars.NewLine)

    End Sub 'btnText_MouseHover

    '-------------------------------------------------------------------------
    Private Sub btnNumber_MouseHover( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnNumber.MouseHover

        '--- displays the code for AppendText()
        rtbCode.Clear()

        rtbCode.AppendText( _
            "'Displays a number in the RichTextBox" & ControlChars.NewLine & ControlChars.NewLine)
        rtbCode.AppendText( _
            "Const shoYear As Short = 2009" & ControlChars.NewLine & ControlChars.NewLine)
        rtbCode.AppendText( _
            "rtbCode.AppendText(shoYear.ToString)" & ControlChars.NewLine)

    End Sub 'btnNumber_MouseHover

    '-------------------------------------------------------------------------
    Private Sub btnLine_MouseHover( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnLine.MouseHover

        '--- displays the code for AppendText()
        rtbCode.Clear()

        rtbCode.AppendText( _
            "'Displays text and numbers on a single line" & ControlChars.NewLine & ControlChars.NewLine)
        rtbCode.AppendText( _
            "Const shoYear As Short = 2009" & ControlChars.NewLine)
        rtbCode.AppendText( _
            "Const strText As String = ""The year is: """ & ControlChars.NewLine & ControlChars.NewLine)
        ' vbNewLine in the shown sample is the same carriage return and line feed as the
        ' ControlChars.NewLine used by btnLine_Click.
        rtbCode.AppendText( _
            "rtbCode.AppendText(strText & shoYear.ToString & vbNewLine)" & ControlChars.NewLine)

    End Sub 'btnLine_MouseHover

    '-------------------------------------------------------------------------
    Private Sub btnMsgBox_Click( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnMsgBox.Click

        '--- displays a simple MessageBox without icons or anything extra.
        MessageBox.Show("This is a MessageBox.")

    End Sub 'btnMsgBox_Click

    '-------------------------------------------------------------------------
    Private Sub btnMsgBox_MouseHover( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnMsgBox.MouseHover

        '--- displays the code for a simple MessageBox
        rtbCode.Clear()

        rtbCode.AppendText( _
            "'Show a simple MessageBox" & ControlChars.NewLine & ControlChars.NewLine)
        rtbCode.AppendText( _
            "MessageBox.Show(""This is a MessageBox."")" & ControlChars.NewLine)

    End Sub 'btnMsgBox_MouseHover

    '-------------------------------------------------------------------------
    Private Sub btnMsgBoxTitle_Click( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnMsgBoxTitle.Click

        '--- displays a MessageBox with a title bar.
        MessageBox.Show("This MessageBox has a title.", "Your Title Goes Here")

    End Sub 'btnMsgBoxTitle_Click

    '-------------------------------------------------------------------------
    Private Sub btnMsgBoxTitle_MouseHover( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnMsgBoxTitle.MouseHover

        '--- displays the code for a MessageBox with a title
        rtbCode.Clear()


        rtbCode.AppendText( _
            "'Shows a MessageBox with a title" & ControlChars.NewLine & ControlChars.NewLine)
        rtbCode.AppendText( _
            "MessageBox.Show(""This MessageBox has a title."", ""Your Title Goes Here"")" & _
            ControlChars.NewLine)

    End Sub 'btnMsgBoxTitle_MouseHover

    '-------------------------------------------------------------------------
    Private Sub btnMsgBoxButtons_Click( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnMsgBoxButtons.Click

        '--- displays a MessageBox with the OK and CANCEL buttons
        MessageBox.Show("This MessageBox has buttons.", "Your Title Goes Here", _
                MessageBoxButtons.OKCancel)

    End Sub 'btnMsgBoxButtons_Click

    '-------------------------------------------------------------------------
    Private Sub btnMsgBoxButtons_MouseHover( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnMsgBoxButtons.MouseHover

        '--- displays the code for a MessageBox with a title and buttons
        rtbCode.Clear()


        rtbCode.AppendText( _
            "'Shows a MessageBox with buttons" & ControlChars.NewLine & ControlChars.NewLine)
        ' The " _ " here sits inside the string, so it is shown text rather than a line
        ' continuation. The sample appears on one line in rtbCode with the underscore visible.
        rtbCode.AppendText( _
            "MessageBox.Show(""This MessageBox has buttons."", ""Your Title Goes Here"", _ " & _
            "MessageBoxButtons.OKCancel)" & _
            ControlChars.NewLine)

    End Sub 'btnMsgBoxButtons_MouseHover

    '-------------------------------------------------------------------------
    Private Sub btnMsgBoxIcon_Click( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnMsgBoxIcon.Click

        '--- displays a MessageBox with the OK and CANCEL buttons and an icon
        MessageBox.Show("This MessageBox has an icon.", "Your Title Goes Here", _
                MessageBoxButtons.OKCancel, MessageBoxIcon.Information)

    End Sub 'btnMsgBoxIcon_Click

    '-------------------------------------------------------------------------
    Private Sub btnMsgBoxIcon_MouseHover( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnMsgBoxIcon.MouseHover

        '--- displays the code for a MessageBox with a title, buttons, 
        '--- and an icon
        rtbCode.Clear()


        rtbCode.AppendText( _
            "'Shows a MessageBox with an icon" & ControlChars.NewLine & ControlChars.NewLine)
        rtbCode.AppendText( _
            "MessageBox.Show(""This MessageBox has an icon."", ""Your Title Goes Here"", _ " & _
            "MessageBoxButtons.OKCancel, MessageBoxIcon.Information)" & _
            ControlChars.NewLine)

    End Sub 'btnMsgBoxIcon_MouseHover

    '-------------------------------------------------------------------------
    Private Sub btnInputBox_Click( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnInputBox.Click

        '--- displays an InputBox to gather the user's age.
        Dim strAge As String
        Dim bytAge As Byte

        ' Byte.TryParse accepts whole-number text from 0 to 255. For example, "45" puts 45 in
        ' lblYourAge. Cancel or any other text leaves the label as it was. No 1 to 120 clamp is
        ' applied here.
        strAge = InputBox("Enter your age.", "Your Title Goes Here")
        If Not Byte.TryParse(strAge, bytAge) Then Exit Sub
        lblYourAge.Text = bytAge.ToString

    End Sub 'btnInputBox_Click

    '-------------------------------------------------------------------------
    Private Sub btnInputBox_MouseHover( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnInputBox.MouseHover

        '--- displays code for InputBox
        rtbCode.Clear()

        rtbCode.AppendText( _
            "'Sample InputBox" & ControlChars.NewLine & ControlChars.NewLine)
        rtbCode.AppendText( _
            "Dim strAge As String" & ControlChars.NewLine)
        rtbCode.AppendText( _
            "Dim bytAge As Byte" & ControlChars.NewLine & ControlChars.NewLine)
        rtbCode.AppendText( _
            "strAge = InputBox(""Enter your age."", ""Your Title Goes Here"")" & ControlChars.NewLine)
        rtbCode.AppendText( _
            "bytAge = Convert.ToByte(strAge)" & ControlChars.NewLine & ControlChars.NewLine)
        rtbCode.AppendText( _
            "lblYourAge.Text = bytAge.ToString")

    End Sub 'btnInputBox_MouseHover

    '-------------------------------------------------------------------------
    Private Sub btnInputBoxPrompt_Click( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnInputBoxPrompt.Click

        '--- displays an InputBox --- with a default prompt --- to gather 
        '--- the user's age
        Dim strAge As String
        Dim bytAge As Byte

        ' The third argument is the text already filled into the input box. "18" matches the nud's
        ' starting value.
        strAge = InputBox("Enter your age.", "Your Title Goes Here", "18")
        If Not Byte.TryParse(strAge, bytAge) Then Exit Sub
        lblYourAge.Text = bytAge.ToString

    End Sub 'btnInputBoxPrompt_Click

    '-------------------------------------------------------------------------
    Private Sub btnInputBoxPrompt_MouseHover( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnInputBoxPrompt.MouseHover

        '--- displays code sample for InputBox with prompt
        rtbCode.Clear()

        rtbCode.AppendText( _
            "'Sample InputBox with prompt" & ControlChars.NewLine & ControlChars.NewLine)
        rtbCode.AppendText( _
            "Dim strAge As String" & ControlChars.NewLine)
        rtbCode.AppendText( _
            "Dim bytAge As Byte" & ControlChars.NewLine & ControlChars.NewLine)
        rtbCode.AppendText( _
            "strAge = InputBox(""Enter your age."", ""Your Title Goes Here"", ""18"")" & ControlChars.NewLine)
        rtbCode.AppendText( _
            "bytAge = Convert.ToByte(strAge)" & ControlChars.NewLine & ControlChars.NewLine)
        rtbCode.AppendText( _
            "lblYourAge.Text = bytAge.ToString")

    End Sub 'btnInputBoxPrompt_MouseHover

    '-------------------------------------------------------------------------
    Private Sub btnExit_Click( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnExit.Click

        '--- ends the program
        End

    End Sub 'btnExit_Click

    '-------------------------------------------------------------------------
    Private Sub btnExit_MouseHover( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
            Handles btnExit.MouseHover

        '--- displays code for ending the program
        rtbCode.Clear()

        rtbCode.AppendText( _
            "'Ends the program" & ControlChars.NewLine & ControlChars.NewLine)
        rtbCode.AppendText( _
            "End" & ControlChars.NewLine)

    End Sub 'btnExit_MouseHover

End Class 'frmChap04NewControls
