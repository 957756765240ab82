Imports Xunit

Public Class MouseEventsTests
    <Fact>
    Public Sub TheLabelsFollowTheMouseOnTheButtonAndTheForm()
        Dim frm As New MouseEvents.frmMouseEvents
        frm.Show()
        ' Each event is raised directly rather than by moving the real pointer, and each label is
        ' checked right after its event.
        Raise(frm.btnEvents, "MouseEnter", EventArgs.Empty)
        Assert.Equal("Enter", frm.lblEnterLeave.Text)
        Raise(frm.btnEvents, "MouseHover", EventArgs.Empty)
        Assert.Equal("Hover", frm.lblHover.Text)
        ' MouseMove writes the coordinates into the same label Hover just set, so "Hover" is
        ' replaced by "18, 6".
        Raise(frm.btnEvents, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 18, 6, 0))
        Assert.Equal("18, 6", frm.lblHover.Text)
        Raise(frm.btnEvents, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 18, 6, 0))
        Assert.Equal("Down", frm.lblUpDown.Text)
        Raise(frm.btnEvents, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 18, 6, 0))
        Assert.Equal("Up", frm.lblUpDown.Text)
        Raise(frm.btnEvents, "MouseLeave", EventArgs.Empty)
        Assert.Equal("Leave", frm.lblEnterLeave.Text)
        ' The form's own MouseMove writes its coordinates into that same label.
        Raise(frm, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 300, 50, 0))
        Assert.Equal("300, 50", frm.lblHover.Text)
        ' Click and DoubleClick share one label, so the second event must overwrite the first.
        Raise(frm, "Click", EventArgs.Empty)
        Assert.Equal("Click", frm.lblDouble.Text)
        Raise(frm, "DoubleClick", EventArgs.Empty)
        Assert.Equal("Double", frm.lblDouble.Text)
        frm.Close()
    End Sub
End Class
