Imports Xunit

Public Class ChangingPropertiesTests
    <Fact>
    Public Sub TheNameButtonsChangeHideShowAndAreDisabledAndEnabled()
        Dim frm As New Changing_Properties.Form1
        frm.Show()
        frm.btnChangeName.PerformClick()
        Assert.Equal("Your Name", frm.lblYourName.Text)
        frm.btnHideName.PerformClick()
        Assert.False(frm.lblYourName.Visible)
        frm.btnShowName.PerformClick()
        Assert.True(frm.lblYourName.Visible)
        ' The text is changed back first, so the click on the disabled button can be seen to have
        ' no effect.
        frm.lblYourName.Text = "Your Name Goes Here"
        frm.btnDisable.PerformClick()
        Assert.False(frm.btnChangeName.Enabled)
        ' PerformClick does nothing on a disabled button, so the label keeps its text.
        frm.btnChangeName.PerformClick()
        Assert.Equal("Your Name Goes Here", frm.lblYourName.Text)
        frm.btnEnable.PerformClick()
        ' After Enable, the same button changes the name again.
        frm.btnChangeName.PerformClick()
        Assert.Equal("Your Name", frm.lblYourName.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub EachColourButtonHasItsReset()
        Dim frm As New Changing_Properties.Form1
        frm.Show()
        frm.btnLabelColor.PerformClick()
        ' BackColor alone does not show that the colour is drawn, so a pixel at the form's right
        ' edge is checked.
        Assert.Equal(Color.Blue, frm.lblYourName.BackColor)
        ' The name band reaches the right edge of the form.
        Assert.Equal(Color.Blue.ToArgb(), ScreenColor(frm, frm.ClientSize.Width - 1, 5).ToArgb())
        frm.btnResetLabelColor.PerformClick()
        ' The label colour resets to LightGray, not to the form default.
        Assert.Equal(Color.LightGray, frm.lblYourName.BackColor)
        frm.btnTextColor.PerformClick()
        Assert.Equal(Color.Yellow, frm.lblYourName.ForeColor)
        frm.btnResetTextColor.PerformClick()
        Assert.Equal(Color.Black, frm.lblYourName.ForeColor)
        frm.btnBackgroundColor.PerformClick()
        ' This button recolours itself, not the label.
        Assert.Equal(Color.Red, frm.btnBackgroundColor.BackColor)
        frm.btnResetBackgroundColor.PerformClick()
        ' Its reset also gives LightGray.
        Assert.Equal(Color.LightGray, frm.btnBackgroundColor.BackColor)
        frm.Close()
    End Sub
End Class
