''' <summary>
''' Demonstrates radio buttons, check boxes, a list box and a combo box. Each handler reads the
''' controls, shows the result in a label or rich text box, and then writes a matching source
''' listing into a companion rich text box. Each listing box is cleared before it is rewritten, so
''' it shows only the latest action. The check box handlers share PickToppings for the result and
''' DisplayCheckBoxCode for the listing, calling them in that order. The other handlers build both
''' inline. No state is kept between events beyond what the controls themselves hold, and each exit
''' button ends the whole application.
''' </summary>
Public Class frmChapter08Samples

    ''' <summary>
    ''' Tests every size radio button with separate If blocks rather than ElseIf. Only one button in
    ''' a group can be checked, so at most one block assigns. If none is checked, strSize stays
    ''' Nothing and the label goes blank, while decPrice stays 0 and is shown as a zero currency
    ''' amount.
    ''' </summary>
    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        Dim strSize As String
        Dim decPrice As Decimal

        If radSmall.Checked = True Then
            strSize = "Small"
            decPrice = 8.95
        End If
        If radMedium.Checked = True Then
            strSize = "Medium"
            decPrice = 10.95
        End If
        If radLarge.Checked = True Then
            strSize = "Large"
            decPrice = 12.95
        End If
        If radManholeCover.Checked = True Then
            strSize = "Manhole Cover"
            decPrice = 14.95
        End If

        lblSize.Text = strSize
        ' The "c" format uses the current culture's currency pattern; under US English, 8.95 is
        ' shown as $8.95.
        lblPrice.Text = decPrice.ToString("c")

        ' Clearing first makes the listing replace the previous one instead of piling up under it.
        rtbCode.Clear()
        rtbCode.AppendText(" 'Code for button" & vbNewLine)
        rtbCode.AppendText(" Dim strSize As String" & vbNewLine)
        rtbCode.AppendText(" Dim decPrice As Decimal" & vbNewLine & vbNewLine)

        rtbCode.AppendText(" If radSmall.Checked = True Then" & vbNewLine)
        ' Doubled quotes inside a literal yield one quote character, so the listing reads strSize
        ' = "Small" exactly as in the code above.
        rtbCode.AppendText("     strSize = ""Small""" & vbNewLine)
        rtbCode.AppendText("     decPrice = 8.95" & vbNewLine)
        rtbCode.AppendText(" End If" & vbNewLine)
        rtbCode.AppendText(" If radMedium.Checked = True Then" & vbNewLine)
        rtbCode.AppendText("     strSize = ""Medium""" & vbNewLine)
        rtbCode.AppendText("     decPrice = 10.95" & vbNewLine)
        rtbCode.AppendText(" End If" & vbNewLine)
        rtbCode.AppendText(" If radLarge.Checked = True Then" & vbNewLine)
        rtbCode.AppendText("     strSize = ""Large""" & vbNewLine)
        rtbCode.AppendText("     decPrice = 12.95" & vbNewLine)
        rtbCode.AppendText(" End If" & vbNewLine)
        rtbCode.AppendText(" If radManholeCover.Checked = True Then" & vbNewLine)
        rtbCode.AppendText("     strSize = ""Manhole Cover""" & vbNewLine)
        rtbCode.AppendText("     decPrice = 14.95" & vbNewLine)
        rtbCode.AppendText(" End If" & vbNewLine & vbNewLine)

        rtbCode.AppendText(" lblSize.Text = strSize" & vbNewLine)
        rtbCode.AppendText(" lblPrice.Text = decPrice.ToString(""c"")" & vbNewLine)

    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End

    End Sub

    ''' <summary>
    ''' The handler does not test radSmall.Checked, so it also runs when Small is cleared because
    ''' another size is chosen. The labels and listing end up showing whichever handler ran last.
    ''' </summary>
    Private Sub radSmall_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radSmall.CheckedChanged
        Dim strSize As String = "Small"
        Dim decPrice As Decimal = 8.95

        lblSize.Text = strSize
        lblPrice.Text = decPrice.ToString("c")

        rtbCode.Clear()
        rtbCode.AppendText(" 'Code for RadioButton" & vbNewLine)
        rtbCode.AppendText(" Dim strSize As String = ""Small""" & vbNewLine)
        rtbCode.AppendText(" Dim decPrice As Decimal = 8.95" & vbNewLine & vbNewLine)

        rtbCode.AppendText(" lblSize.Text = strSize" & vbNewLine)
        rtbCode.AppendText(" lblPrice.Text = decPrice.ToString(""c"")" & vbNewLine)

    End Sub

    ''' <summary>
    ''' Same pattern as radSmall_CheckedChanged, with Medium at 10.95. Prices are separate literals
    ''' here, in btnCheck_Click and in both listings, so a price change has to be made in every
    ''' place.
    ''' </summary>
    Private Sub radMedium_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radMedium.CheckedChanged
        Dim strSize As String = "Medium"
        Dim decPrice As Decimal = 10.95

        lblSize.Text = strSize
        lblPrice.Text = decPrice.ToString("c")

        rtbCode.Clear()
        rtbCode.AppendText(" 'Code for RadioButton" & vbNewLine)
        rtbCode.AppendText(" Dim strSize As String = ""Medium""" & vbNewLine)
        rtbCode.AppendText(" Dim decPrice As Decimal = 10.95" & vbNewLine & vbNewLine)

        rtbCode.AppendText(" lblSize.Text = strSize" & vbNewLine)
        rtbCode.AppendText(" lblPrice.Text = decPrice.ToString(""c"")" & vbNewLine)

    End Sub

    Private Sub radLarge_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radLarge.CheckedChanged
        Dim strSize As String = "Large"
        Dim decPrice As Decimal = 12.95

        lblSize.Text = strSize
        lblPrice.Text = decPrice.ToString("c")

        rtbCode.Clear()
        rtbCode.AppendText(" 'Code for RadioButton" & vbNewLine)
        rtbCode.AppendText(" Dim strSize As String = ""Large""" & vbNewLine)
        rtbCode.AppendText(" Dim decPrice As Decimal = 12.95" & vbNewLine & vbNewLine)

        rtbCode.AppendText(" lblSize.Text = strSize" & vbNewLine)
        rtbCode.AppendText(" lblPrice.Text = decPrice.ToString(""c"")" & vbNewLine)

    End Sub

    ''' <summary>
    ''' The four radio handlers differ only in the size text and price literals they set and echo.
    ''' </summary>
    Private Sub radManholeCover_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radManholeCover.CheckedChanged
        Dim strSize As String = "Manhole Cover"
        Dim decPrice As Decimal = 14.95

        lblSize.Text = strSize
        lblPrice.Text = decPrice.ToString("c")

        rtbCode.Clear()
        rtbCode.AppendText(" 'Code for RadioButton" & vbNewLine)
        rtbCode.AppendText(" Dim strSize As String = ""Manhole Cover""" & vbNewLine)
        rtbCode.AppendText(" Dim decPrice As Decimal = 14.95" & vbNewLine & vbNewLine)

        rtbCode.AppendText(" lblSize.Text = strSize" & vbNewLine)
        rtbCode.AppendText(" lblPrice.Text = decPrice.ToString(""c"")" & vbNewLine)

    End Sub

    ''' <summary>
    ''' Builds one line per checked box, in the fixed order of the If blocks rather than the order
    ''' the boxes were clicked.
    ''' </summary>
    Private Sub PickToppings()
        Dim strToppings As String

        'Build toppings list
        If chkPepperoni.Checked Then
            ' strToppings starts as Nothing, and += treats Nothing as an empty string. With
            ' Pepperoni and Olives checked, the result is "Pepperoni", newline, "Olives", newline.
            strToppings += "Pepperoni" & vbNewLine
        End If
        If chkSausage.Checked Then
            strToppings += "Sausage" & vbNewLine
        End If
        If chkCanadianBacon.Checked Then
            strToppings += "Canadian Bacon" & vbNewLine
        End If
        If chkBeef.Checked Then
            strToppings += "Beef" & vbNewLine
        End If
        If chkGreenPeppers.Checked Then
            strToppings += "Green Peppers" & vbNewLine
        End If
        If chkOnions.Checked Then
            strToppings += "Onions" & vbNewLine
        End If
        If chkOlives.Checked Then
            strToppings += "Olives" & vbNewLine
        End If
        If chkMushrooms.Checked Then
            strToppings += "Mushrooms" & vbNewLine
        End If
        If chkAnchovies.Checked Then
            strToppings += "Anchovies" & vbNewLine
        End If

        'Display output
        rtbToppings.Clear()
        ' One more newline is added after the list. With no boxes checked, the box holds only that
        ' single newline.
        rtbToppings.AppendText(strToppings & vbNewLine)

    End Sub

    ''' <summary>
    ''' Same immediate application exit as btnExit_Click.
    ''' </summary>
    Private Sub btnExitCB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitCB.Click
        End
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, so the list is rebuilt either way.
    ''' PickToppings runs before the listing is written.
    ''' </summary>
    Private Sub chkPepperoni_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPepperoni.CheckedChanged
        PickToppings()
        DisplayCheckBoxCode("Pepperoni")
    End Sub

    Private Sub chkSausage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSausage.CheckedChanged
        PickToppings()
        DisplayCheckBoxCode("Sausage")
    End Sub

    Private Sub chkCanadianBacon_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCanadianBacon.CheckedChanged
        PickToppings()
        ' Passed without the space because DisplayCheckBoxCode pastes it into a handler name,
        ' giving chkCanadianBacon_CheckedChanged. PickToppings itself shows "Canadian Bacon".
        DisplayCheckBoxCode("CanadianBacon")
    End Sub

    Private Sub chkBeef_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBeef.CheckedChanged
        PickToppings()
        DisplayCheckBoxCode("Beef")
    End Sub

    Private Sub chkGreenPeppers_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGreenPeppers.CheckedChanged
        PickToppings()
        DisplayCheckBoxCode("GreenPeppers")
    End Sub

    Private Sub chkOnions_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOnions.CheckedChanged
        PickToppings()
        DisplayCheckBoxCode("Onions")
    End Sub

    Private Sub chkOlives_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOlives.CheckedChanged
        PickToppings()
        DisplayCheckBoxCode("Olives")
    End Sub

    Private Sub chkMushrooms_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMushrooms.CheckedChanged
        PickToppings()
        DisplayCheckBoxCode("Mushrooms")
    End Sub

    Private Sub chkAnchovies_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAnchovies.CheckedChanged
        PickToppings()
        DisplayCheckBoxCode("Anchovies")
    End Sub

    ''' <summary>
    ''' Only the first line depends on strTopping; the rest is a fixed copy of PickToppings, so
    ''' changes to that method need matching edits here. Doubled quotes reproduce the quoted topping
    ''' names.
    ''' </summary>
    Private Sub DisplayCheckBoxCode(ByVal strTopping As String)
        rtbCodeCB.Clear()
        ' For "Beef", this line reads Private Sub chkBeef_CheckedChanged(... with the parameters
        ' elided.
        rtbCodeCB.AppendText(" Private Sub chk" & strTopping & "_CheckedChanged(..." & vbNewLine)
        rtbCodeCB.AppendText("     PickToppings()" & vbNewLine)
        rtbCodeCB.AppendText(" End Sub" & vbNewLine & vbNewLine)
        rtbCodeCB.AppendText(" Private Sub PickToppings()" & vbNewLine)
        rtbCodeCB.AppendText("     Dim strToppings As String" & vbNewLine & vbNewLine)
        rtbCodeCB.AppendText("     'Build toppings list" & vbNewLine)
        rtbCodeCB.AppendText("     If chkPepperoni.Checked Then" & vbNewLine)
        rtbCodeCB.AppendText("         strToppings += ""Pepperoni"" & vbNewLine" & vbNewLine)
        rtbCodeCB.AppendText("     End If" & vbNewLine)
        rtbCodeCB.AppendText("     If chkSausage.Checked Then" & vbNewLine)
        rtbCodeCB.AppendText("         strToppings += ""Sausage"" & vbNewLine" & vbNewLine)
        rtbCodeCB.AppendText("     End If" & vbNewLine)
        rtbCodeCB.AppendText("     If chkCanadianBacon.Checked Then" & vbNewLine)
        rtbCodeCB.AppendText("         strToppings += ""Canadian Bacon"" & vbNewLine" & vbNewLine)
        rtbCodeCB.AppendText("     End If" & vbNewLine)
        rtbCodeCB.AppendText("     If chkBeef.Checked Then" & vbNewLine)
        rtbCodeCB.AppendText("         strToppings += ""Beef"" & vbNewLine" & vbNewLine)
        rtbCodeCB.AppendText("     End If" & vbNewLine)
        rtbCodeCB.AppendText("     If chkGreenPeppers.Checked Then" & vbNewLine)
        rtbCodeCB.AppendText("         strToppings += ""Green Peppers"" & vbNewLine" & vbNewLine)
        rtbCodeCB.AppendText("     End If" & vbNewLine)
        rtbCodeCB.AppendText("     If chkOnions.Checked Then" & vbNewLine)
        rtbCodeCB.AppendText("         strToppings += ""Onions"" & vbNewLine" & vbNewLine)
        rtbCodeCB.AppendText("     End If" & vbNewLine)
        rtbCodeCB.AppendText("     If chkOlives.Checked Then" & vbNewLine)
        rtbCodeCB.AppendText("         strToppings += ""Olives"" & vbNewLine" & vbNewLine)
        rtbCodeCB.AppendText("     End If" & vbNewLine)
        rtbCodeCB.AppendText("     If chkMushrooms.Checked Then" & vbNewLine)
        rtbCodeCB.AppendText("         strToppings += ""Mushrooms"" & vbNewLine" & vbNewLine)
        rtbCodeCB.AppendText("     End If" & vbNewLine)
        rtbCodeCB.AppendText("     If chkAnchovies.Checked Then" & vbNewLine)
        rtbCodeCB.AppendText("         strToppings += ""Anchovies"" & vbNewLine" & vbNewLine)
        rtbCodeCB.AppendText("     End If" & vbNewLine & vbNewLine)
        rtbCodeCB.AppendText("     'Display output" & vbNewLine)
        rtbCodeCB.AppendText("     rtbToppings.Clear()" & vbNewLine)
        rtbCodeCB.AppendText("     rtbToppings.AppendText(strToppings & vbNewLine)" & vbNewLine)
        rtbCodeCB.AppendText(" End Sub()" & vbNewLine)

    End Sub

    ''' <summary>
    ''' Copies the selected reservation into lblReservations and then writes the listing for this
    ''' handler.
    ''' </summary>
    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        Dim strReservations As String

        ' SelectedIndex is -1 with no selection and 0 for the first item, and neither passes this
        ' test. In both cases strReservations stays Nothing and the label goes blank. With
        ' SelectedIndex 2, the third item is shown.
        If lstReservations.SelectedIndex > 0 Then
            ' Items returns Object, and it is converted to String on assignment.
            strReservations = _
            lstReservations.Items(lstReservations.SelectedIndex)
        End If

        lblReservations.Text = strReservations

        ' The listing text is fixed and does not vary with the selection.
        rtbCodeLB.Clear()
        rtbCodeLB.AppendText(" Private Sub btnSet_CheckedChanged(..." & vbNewLine)
        rtbCodeLB.AppendText("     Dim strReservations As String " & vbNewLine & vbNewLine)
        rtbCodeLB.AppendText("     If lstReservations.SelectedIndex > 0 Then" & vbNewLine)
        rtbCodeLB.AppendText("         strReservations = _" & vbNewLine)
        rtbCodeLB.AppendText("         lstReservations.Items(lstReservations.SelectedIndex)" & vbNewLine)
        rtbCodeLB.AppendText("     End If" & vbNewLine & vbNewLine)
        rtbCodeLB.AppendText("     lblReservations.Text = strReservations" & vbNewLine & vbNewLine)
        rtbCodeLB.AppendText(" End Sub" & vbNewLine)

    End Sub

    ''' <summary>
    ''' Another exit button with the same immediate End.
    ''' </summary>
    Private Sub btnExitLB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitLB.Click
        End
    End Sub


    ''' <summary>
    ''' Ends the application like the other exit buttons.
    ''' </summary>
    Private Sub btnExitDD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitDD.Click
        End
    End Sub

    ''' <summary>
    ''' Runs whenever the combo box selection changes, including changes made from code.
    ''' </summary>
    Private Sub cboService_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboService.SelectedIndexChanged
        Dim strService As String

        ' SelectedItem is Nothing when no item is selected, which leaves the label blank.
        strService = cboService.SelectedItem

        lblService.Text = strService

        ' As in the other handlers, the listing is a fixed text rewritten after every selection
        ' change.
        rtbCodeDD.Clear()
        rtbCodeDD.AppendText(" Private Sub cboService_SelectedIndexChanged(..." & vbNewLine)
        rtbCodeDD.AppendText("     Dim strService As String" & vbNewLine & vbNewLine)
        rtbCodeDD.AppendText("     strService = cboService.SelectedItem" & vbNewLine & vbNewLine)
        rtbCodeDD.AppendText("     lblService.Text = strService" & vbNewLine & vbNewLine)
        rtbCodeDD.AppendText(" End Sub" & vbNewLine)

    End Sub

End Class
