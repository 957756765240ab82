Imports Xunit

Public Class PassingToProceduresTests
    ''' <summary>
    ''' Clicks the button and returns the output box's lines with blank lines dropped, so the
    ''' expected arrays list only text. Nothing clears the box between clicks, so each assertion
    ''' below holds only if the clicked handler replaces the box's text rather than adding to it.
    ''' </summary>
    Private Shared Function Output(frm As PassingToProcedures.frmPassingArgumentsToProcedures, button As Button) As String()
        button.PerformClick()
        Return frm.rtbOut.Lines.Where(Function(l) l <> "").ToArray()
    End Function

    <Fact>
    Public Sub ByValShowsWhatWasPassed()
        Dim frm As New PassingToProcedures.frmPassingArgumentsToProcedures
        frm.Show()
        Assert.Equal({"Pass the sweet corn, please."}, Output(frm, frm.btnByValString))
        Assert.Equal({"We shipped 32,768 widgets yesterday."}, Output(frm, frm.btnByValNumber))
        Assert.Equal({"3 pairs of black socks were ordered."}, Output(frm, frm.btnByValBoth))
        frm.Close()
    End Sub

    <Fact>
    Public Sub ByRefReturnsTheChangedValues()
        Dim frm As New PassingToProcedures.frmPassingArgumentsToProcedures
        frm.Show()
        ' In each ByRef group the third line is the value after the call, and it differs from the
        ' first two lines.
        Assert.Equal({"This was passed.", "This was received.", "That was returned."}, Output(frm, frm.btnByRefString))
        ' Worked number: the population goes in as 16,384, is received as 16,384 and comes back as
        ' 16,402, which is 18 more.
        Assert.Equal({"The population is 16,384.", "The population is 16,384.", "The population is 16,402."}, Output(frm, frm.btnByRefNumber))
        Assert.Equal({"There are 60,000,000 computers in the USA.", "There are 60,000,000 computers in the USA.",
                      "There are 100,000,000 computers in the world."}, Output(frm, frm.btnByRefBoth))
        frm.Close()
    End Sub

    <Fact>
    Public Sub MixedReturnsOnlyTheByRefArgument()
        Dim frm As New PassingToProcedures.frmPassingArgumentsToProcedures
        frm.Show()
        Assert.Equal({"We started with black and white.", "It's as clear as black and white.", "We end up with black and blue."},
                     Output(frm, frm.btnMixedString))
        ' Of the two numbers only the second comes back changed, 5 becoming 8. That matches the
        ' test's claim that only the ByRef argument returns.
        Assert.Equal({"3 and 5 were passed.", "3 and 5 were received.", "3 and 8 when returned."}, Output(frm, frm.btnMixedNumber))
        frm.Close()
    End Sub

    <Fact>
    Public Sub HoveringAButtonShowsItsCodeAndLeavingClearsIt()
        Dim frm As New PassingToProcedures.frmPassingArgumentsToProcedures
        frm.Show()
        ' Maps each button to a procedure name that must appear in the code box while the pointer
        ' hovers over it.
        Dim code As New Dictionary(Of Button, String) From {
            {frm.btnByValString, "PassStringByVal"}, {frm.btnByValNumber, "PassNumberByVal"}, {frm.btnByValBoth, "PassNumberAndStringByVal"},
            {frm.btnByRefString, "PassByRefString"}, {frm.btnByRefNumber, "PassNumberByRef"}, {frm.btnByRefBoth, "PassNumberAndStringByRef"},
            {frm.btnMixedString, "PassedMixedStrings"}, {frm.btnMixedNumber, "PassedMixedNumbers"}}
        For Each button As KeyValuePair(Of Button, String) In code
            Raise(button.Key, "MouseHover", EventArgs.Empty)
            Assert.Contains(button.Value, frm.rtbCode.Text)
            ' The box must be empty after MouseLeave, so each following Contains check sees only
            ' the hovered button's text.
            Raise(button.Key, "MouseLeave", EventArgs.Empty)
            Assert.Equal("", frm.rtbCode.Text)
        Next
        frm.Close()
    End Sub
End Class
