Imports Xunit

Public Class FirstEatsDebuggingPracticeTests
    <Fact>
    Public Sub CheckBoxesAndCountsMirrorEachOther()
        Dim frm As New First_Eats____Debugging_Practice.frmFirstEats
        frm.Show()
        ' Ticking a box whose count is 0 sets the count to 1. Setting a count above 0 ticks the
        ' box, and unticking sets the count back to 0.
        frm.chkPlain.Checked = True
        Assert.Equal(1D, frm.nudPlain.Value)
        frm.nudPlain.Value = 4
        Assert.True(frm.chkPlain.Checked)
        frm.chkPlain.Checked = False
        Assert.Equal(0D, frm.nudPlain.Value)
        frm.nudSkim.Value = 3
        Assert.True(frm.chkSkim.Checked)
        ' Ticking the box keeps the count that ticked it.
        Assert.Equal(3D, frm.nudSkim.Value)
        ' Setting a count back to 0 unticks its box.
        frm.nudSkim.Value = 0
        Assert.False(frm.chkSkim.Checked)
        frm.Close()
    End Sub

    ''' <summary>
    ''' Clicks Order and compares the items, subtotal, tax and total labels all at once.
    ''' </summary>
    Private Shared Sub AssertOrder(frm As First_Eats____Debugging_Practice.frmFirstEats, items As String, subtotal As String, tax As String, total As String)
        frm.btnOrder.PerformClick()
        Assert.Equal({items, subtotal, tax, total}, {frm.lblTotalItems.Text, frm.lblSubtotal.Text, frm.lblSalesTax.Text, frm.lblTotal.Text})
    End Sub

    <Fact>
    Public Sub OrderTotalsTheItemsAtTheFormsPricesWithTax()
        Dim frm As New First_Eats____Debugging_Practice.frmFirstEats
        frm.Show()
        frm.chkPlain.Checked = True
        frm.nudPlain.Value = 2
        frm.chkRegular.Checked = True
        ' Two Plain and one Regular make 3 items. Both orders here agree with a 7.5% rate: 5.45 ×
        ' 0.075 = 0.40875, shown as $0.41.
        AssertOrder(frm, "3", "$5.45", "$0.41", "$5.86")
        ' Unticking sets these counts back to 0, so they drop out of the second order: 4.00 ×
        ' 0.075 = 0.30.
        frm.chkPlain.Checked = False
        frm.chkRegular.Checked = False
        frm.chk2Percent.Checked = True
        frm.nud2Percent.Value = 2
        frm.chkOrange.Checked = True
        AssertOrder(frm, "3", "$4.00", "$0.30", "$4.30")
        frm.Close()
    End Sub
End Class
