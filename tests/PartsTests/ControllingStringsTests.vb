Imports Xunit

Public Class ControllingStringsTests
    <Fact>
    Public Sub EachButtonShowsItsConvertedString()
        Dim frm As New ControllingStrings.frmControllingStrings
        frm.Show()
        ' Each button maps to the label it fills and the exact text it must show. Concat joins the
        ' words with no spaces ("PeasandCarrots"), while WithSpaces puts a space on each side of
        ' "and".
        Dim results As New Dictionary(Of Button, Tuple(Of Label, String)) From {
            {frm.btnAllCaps, Tuple.Create(frm.lblAllCaps, "STOP SHOUTING!")}, {frm.btnNoCaps, Tuple.Create(frm.lblNoCaps, "e. e. cummings")},
            {frm.btnConcat, Tuple.Create(frm.lblConcat, "PeasandCarrots")}, {frm.btnWithSpaces, Tuple.Create(frm.lblWithSpaces, "Peas and Carrots")},
            {frm.btnProper, Tuple.Create(frm.lblProper, "Mr. George Boole")}}
        For Each result As KeyValuePair(Of Button, Tuple(Of Label, String)) In results
            result.Key.PerformClick()
            Assert.Equal(result.Value.Item2, result.Value.Item1.Text)
        Next
        frm.Close()
    End Sub

    <Fact>
    Public Sub LengthShowsTheLengthOfTheNameTyped()
        Dim frm As New ControllingStrings.frmControllingStrings
        frm.Show()
        ' The empty name is included so that length 0 must show as "0".
        For Each name As String In {"Ada", "Grace Hopper", ""}
            frm.txtName.Text = name
            frm.btnLength.PerformClick()
            Assert.Equal(name.Length.ToString, frm.lblLength.Text)
        Next
        frm.Close()
    End Sub

    <Fact>
    Public Sub HoveringAButtonShowsItsCode()
        Dim frm As New ControllingStrings.frmControllingStrings
        frm.Show()
        ' Each button maps to a piece of code that hovering over it must put in rtbCode. Length is
        ' here even though the first test leaves it out, because its result depends on the name
        ' typed.
        Dim code As New Dictionary(Of Button, String) From {
            {frm.btnAllCaps, "strShout.ToUpper"}, {frm.btnNoCaps, "strAuthor.ToLower"}, {frm.btnConcat, """and"""},
            {frm.btnWithSpaces, """ and """}, {frm.btnLength, "strName.Length"}, {frm.btnProper, "VbStrConv.ProperCase"}}
        For Each button As KeyValuePair(Of Button, String) In code
            ' Raise calls the button's protected OnMouseHover, since a Button offers no public way
            ' to raise a hover.
            Raise(button.Key, "MouseHover", EventArgs.Empty)
            Assert.Contains(button.Value, frm.rtbCode.Text)
        Next
        frm.Close()
    End Sub
End Class
