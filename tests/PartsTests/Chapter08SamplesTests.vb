Imports Xunit

''' <summary>
''' Each sample tab is driven through its own controls, and then the labels and the code box are
''' checked. Every test makes a new form, so no checked state carries over from one test to the
''' next.
''' </summary>
Public Class Chapter08SamplesTests
    <Fact>
    Public Sub EachSizeRadioSetsSizeAndPriceAndCheckReadsTheCheckedOne()
        Dim frm As New Chapter08Samples.frmChapter08Samples
        frm.Show()
        ' Each tuple holds a size radio button, the size text it must show and the price it must
        ' show. For example, radLarge must give "Large" and "$12.95".
        Dim sizes As New List(Of Tuple(Of RadioButton, String, String)) From {
            Tuple.Create(frm.radSmall, "Small", "$8.95"), Tuple.Create(frm.radMedium, "Medium", "$10.95"),
            Tuple.Create(frm.radLarge, "Large", "$12.95"), Tuple.Create(frm.radManholeCover, "Manhole Cover", "$14.95")}
        For Each size As Tuple(Of RadioButton, String, String) In sizes
            ' PerformClick on a RadioButton checks it, which raises the form's handler for that
            ' radio.
            size.Item1.PerformClick()
            Assert.Equal({size.Item2, size.Item3}, {frm.lblSize.Text, frm.lblPrice.Text})
            Assert.Contains("Dim strSize As String = """ & size.Item2 & """", frm.rtbCode.Text)
            ' The labels are blanked before Check is clicked. This shows that Check rewrites them
            ' from whichever radio is checked, instead of leaving the text from the radio's own
            ' click.
            frm.lblSize.Text = ""
            frm.lblPrice.Text = ""
            frm.btnCheck.PerformClick()
            Assert.Equal({size.Item2, size.Item3}, {frm.lblSize.Text, frm.lblPrice.Text})
            ' After Check, the code box shows the If chain over the radios, which is found here by
            ' its manhole cover line.
            Assert.Contains(" If radManholeCover.Checked = True Then", frm.rtbCode.Text)
        Next
        frm.Close()
    End Sub

    <Fact>
    Public Sub TheToppingsAreListedInTheCodesOrder()
        Dim frm As New Chapter08Samples.frmChapter08Samples
        frm.Show()
        frm.tabMain.SelectedTab = frm.tabCheckBox
        frm.chkOnions.Checked = True
        frm.chkPepperoni.Checked = True
        ' Onions is ticked before Pepperoni, yet Pepperoni comes first, so the list follows the
        ' form's code and not the click order. Blank lines are dropped before comparing.
        Assert.Equal({"Pepperoni", "Onions"}, frm.rtbToppings.Lines.Where(Function(l) l <> ""))
        Assert.Contains("chkPepperoni_CheckedChanged", frm.rtbCodeCB.Text)
        ' Unticking a box takes away only its own topping and leaves the others listed.
        frm.chkOnions.Checked = False
        Assert.Equal({"Pepperoni"}, frm.rtbToppings.Lines.Where(Function(l) l <> ""))
        frm.Close()
    End Sub

    <Fact>
    Public Sub SetShowsTheSelectedTimeAndNothingForTheBlankItem()
        Dim frm As New Chapter08Samples.frmChapter08Samples
        frm.Show()
        frm.tabMain.SelectedTab = frm.tabListBox
        ' Index 2 holds "5:15". Index 0, used further down, is the blank item, which must leave
        ' the label empty.
        frm.lstReservations.SelectedIndex = 2
        frm.btnSet.PerformClick()
        Assert.Equal("5:15", frm.lblReservations.Text)
        Assert.NotEqual("", frm.rtbCodeLB.Text)
        frm.lstReservations.SelectedIndex = 0
        frm.btnSet.PerformClick()
        Assert.Equal("", frm.lblReservations.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub ChoosingAServiceShowsIt()
        Dim frm As New Chapter08Samples.frmChapter08Samples
        frm.Show()
        frm.tabMain.SelectedTab = frm.tabDropDown
        frm.cboService.SelectedIndex = 1
        Assert.Equal("Carryout", frm.lblService.Text)
        frm.cboService.SelectedIndex = 2
        Assert.Equal("Delivery", frm.lblService.Text)
        Assert.NotEqual("", frm.rtbCodeDD.Text)
        frm.Close()
    End Sub
End Class
