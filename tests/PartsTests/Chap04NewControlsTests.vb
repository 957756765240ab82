Imports Xunit

Public Class Chap04NewControlsTests
    <Fact>
    Public Sub TheAgeUpDownAndTextBoxFollowEachOtherWithinOneTo120()
        Dim frm As New Chap04NewControls.frmChap04NewControls
        frm.Show()
        ' Changing the up-down control updates the label and the text box together.
        frm.nudAge.Value = 45
        Assert.Equal({"45", "45"}, {frm.lblAge.Text, frm.txtAge.Text})
        frm.txtAge.Text = "200"
        ' Text above the range is clamped to the 120 maximum, and the clamped value is written
        ' back to both.
        Assert.Equal(120D, frm.nudAge.Value)
        Assert.Equal({"120", "120"}, {frm.lblAge.Text, frm.txtAge.Text})
        frm.txtAge.Text = "0"
        ' Text below the range is clamped to the minimum of 1.
        Assert.Equal(1D, frm.nudAge.Value)
        frm.txtAge.Text = "12.5"
        ' A fractional age shows as 12, so no fraction reaches the label or text box.
        Assert.Equal({"12", "12"}, {frm.lblAge.Text, frm.txtAge.Text})
        frm.txtAge.Text = "99999"
        ' A very large number is clamped to 120 as well.
        Assert.Equal(120D, frm.nudAge.Value)
        frm.txtAge.Text = "30"
        Assert.Equal(30D, frm.nudAge.Value)
        frm.txtAge.Text = "abc"
        ' Text that is not a number is replaced by the last valid age.
        Assert.Equal("30", frm.txtAge.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub TheTextButtonsWriteIntoTheRichTextBox()
        Dim frm As New Chap04NewControls.frmChap04NewControls
        frm.Show()
        frm.btnText.PerformClick()
        frm.btnClear.PerformClick()
        ' Clear empties the rich text box completely.
        Assert.Equal("", frm.rtbControls.Text)
        frm.btnText.PerformClick()
        frm.btnNumber.PerformClick()
        frm.btnLine.PerformClick()
        ' Text, number and line are appended with no separator between them. The line output ends
        ' with a line break, so Lines has an empty last entry.
        Assert.Equal({"The quick, brown fox jumps over the lazy dog.2009The year is: 2009", ""}, frm.rtbControls.Lines)
        frm.Close()
    End Sub

    <Fact>
    Public Sub TheMessageBoxButtonsShowTheirBoxesAndTheInputBoxesSetTheAge()
        Dim frm As New Chap04NewControls.frmChap04NewControls
        frm.Show()
        ' Each expected entry is a caption and a message joined by a bar. The first box has no
        ' caption.
        Assert.Equal({"|This is a MessageBox."}, Answering(Sub() frm.btnMsgBox.PerformClick(), "OK"))
        Assert.Equal({"Your Title Goes Here|This MessageBox has a title."}, Answering(Sub() frm.btnMsgBoxTitle.PerformClick(), "OK"))
        Assert.Equal({"Your Title Goes Here|This MessageBox has buttons."}, Answering(Sub() frm.btnMsgBoxButtons.PerformClick(), "Cancel"))
        Assert.Equal({"Your Title Goes Here|This MessageBox has an icon."}, Answering(Sub() frm.btnMsgBoxIcon.PerformClick(), "Cancel"))
        ' Answering the input box with 45 sets the age label to 45.
        Assert.Equal({"Your Title Goes Here|Enter your age."}, Answering(Sub() frm.btnInputBox.PerformClick(), "45"))
        Assert.Equal("45", frm.lblYourAge.Text)
        Answering(Sub() frm.btnInputBoxPrompt.PerformClick(), "OK")
        ' Accepting the prompt box with OK sets the age to 18, the quoted value its hover listing
        ' contains.
        Assert.Equal("18", frm.lblYourAge.Text)
        ' Cancel, or text that is no age, leaves the age as it was.
        Answering(Sub() frm.btnInputBox.PerformClick(), "Cancel")
        Answering(Sub() frm.btnInputBoxPrompt.PerformClick(), "abc")
        Assert.Equal("18", frm.lblYourAge.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub HoveringAControlShowsItsCode()
        Dim frm As New Chap04NewControls.frmChap04NewControls
        frm.Show()
        ' Each control is paired with a fragment of its hover listing. Contains checks only that
        ' fragment, not the whole text.
        Dim code As New Dictionary(Of Control, String) From {
            {frm.txtAge, "lblAge.Text = bytAge.ToString"}, {frm.btnClear, "rtbCode.Clear()"}, {frm.btnLine, "Const strText As String"},
            {frm.btnMsgBoxIcon, "MessageBoxIcon.Information"}, {frm.btnInputBoxPrompt, """18"""}, {frm.btnExit, "'Ends the program"}}
        For Each control As KeyValuePair(Of Control, String) In code
            ' MouseHover has no Perform method the way clicks do, so the event is raised by name.
            Raise(control.Key, "MouseHover", EventArgs.Empty)
            Assert.Contains(control.Value, frm.rtbCode.Text)
        Next
        frm.Close()
    End Sub
End Class
