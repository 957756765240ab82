Imports Xunit

Public Class LayersTestTests
    ''' <summary>
    ''' Raises MouseMove on the form itself, with no button held, at form coordinates.
    ''' </summary>
    Private Shared Sub Move(frm As LayersTest.frmMousingAround, x As Integer, y As Integer)
        Raise(frm, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, x, y, 0))
    End Sub

    <Fact>
    Public Sub MovingTheMouseShowsThePointAndTheLengthsOfTheCurrentLines()
        Dim frm As New LayersTest.frmMousingAround
        frm.Show()
        Move(frm, 300, 300)
        Move(frm, 125, 425)
        ' The labels read 25 less than the form coordinates: 125 - 25 = 100 and 425 - 25 = 400;
        ' moving back to 300,300 gives 275,275.
        Assert.Equal({"100", "400", "301", "261"}, {frm.lblX.Text, frm.lblY.Text, frm.lblALength.Text, frm.lblBLength.Text})
        Move(frm, 300, 300)
        Assert.Equal({"275", "275", "266", "160"}, {frm.lblX.Text, frm.lblY.Text, frm.lblALength.Text, frm.lblBLength.Text})
        frm.Close()
    End Sub

    <Fact>
    Public Sub ThePointerIsClampedToTheSquare()
        Dim frm As New LayersTest.frmMousingAround
        frm.Show()
        ' The clamp keeps the reported point between 0 and 400: 600 - 25 = 575 becomes 400, and 5
        ' - 25 = -20 becomes 0.
        Move(frm, 600, 5)
        Assert.Equal({"400", "0"}, {frm.lblX.Text, frm.lblY.Text})
        frm.Close()
    End Sub

    <Fact>
    Public Sub TheSquareAndTheRedLinesAreDrawnToThePointer()
        Dim frm As New LayersTest.frmMousingAround
        frm.Show()
        ' Pending messages are processed so the form paints before the move and the samples read
        ' what was drawn.
        Application.DoEvents()
        Move(frm, 100, 425)
        ' 25,300 is expected black, and 100,300, straight above the pointer at 100,425, is
        ' expected pure red.
        Dim square As Color = ScreenColor(frm, 25, 300)
        Assert.Equal({0, 0, 0}, {CInt(square.R), CInt(square.G), CInt(square.B)})
        Dim lineA As Color = ScreenColor(frm, 100, 300)
        Assert.Equal({255, 0, 0}, {CInt(lineA.R), CInt(lineA.G), CInt(lineA.B)})
        frm.Close()
    End Sub
End Class
