''' <summary>
''' Order form whose check boxes and up-down counts mirror each other. Totals are worked out only
''' when Order is clicked, so changing a count afterwards leaves the shown totals as they were until
''' the next click.
''' </summary>
Public Class frmFirstEats


    ''' <summary>
    ''' Each item has a check box paired with an up-down count. Every other CheckedChanged handler
    ''' below follows this same pattern.
    ''' </summary>
    Private Sub chkPlain_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPlain.CheckedChanged

        ' Displays one plain bagel when user selects the plain-bagel check box.
        If chkPlain.Checked = True Then
            ' This also runs when nudPlain_ValueChanged ticks the box, so a count already above
            ' zero is kept; only a tick on a zero count sets it to 1.
            If nudPlain.Value = 0 Then nudPlain.Value = 1
        Else
            ' Unticking clears the count, whatever it was.
            nudPlain.Value = 0
        End If

    End Sub

    Private Sub chkWheat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkWheat.CheckedChanged

        ' Displays one wheat bagel when user selects the wheat-bagel check box.
        If chkWheat.Checked = True Then
            If nudWheat.Value = 0 Then nudWheat.Value = 1
        Else
            nudWheat.Value = 0
        End If

    End Sub

    Private Sub chkCinnamon_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCinnamon.CheckedChanged

        ' Displays one cinnamon bagel when user selects the cinnamon-bagel check box.
        If chkCinnamon.Checked = True Then
            If nudCinnamon.Value = 0 Then nudCinnamon.Value = 1
        Else
            nudCinnamon.Value = 0
        End If

    End Sub

    Private Sub chkBlueberry_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBlueberry.CheckedChanged

        ' Displays one blueberry bagel when user selects the blueberry-bagel check box.
        If chkBlueberry.Checked = True Then
            If nudBlueberry.Value = 0 Then nudBlueberry.Value = 1
        Else
            nudBlueberry.Value = 0
        End If

    End Sub

    Private Sub chkRegular_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRegular.CheckedChanged

        ' Displays one regular coffee when user selects the regular-coffee check box.
        If chkRegular.Checked = True Then
            If nudRegular.Value = 0 Then nudRegular.Value = 1
        Else
            nudRegular.Value = 0
        End If

    End Sub

    Private Sub chkLatte_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLatte.CheckedChanged

        ' Displays one latte when user selects the latte check box.
        If chkLatte.Checked = True Then
            If nudLatte.Value = 0 Then nudLatte.Value = 1
        Else
            nudLatte.Value = 0
        End If

    End Sub

    Private Sub chkEspresso_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEspresso.CheckedChanged

        ' Displays one espresso when user selects the espresso check box.
        If chkEspresso.Checked = True Then
            If nudEspresso.Value = 0 Then nudEspresso.Value = 1
        Else
            nudEspresso.Value = 0
        End If

    End Sub

    Private Sub chkCappuccino_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCappuccino.CheckedChanged

        ' Displays one cappuccino when user selects the capuccino check box.
        If chkCappuccino.Checked = True Then
            If nudCappuccino.Value = 0 Then nudCappuccino.Value = 1
        Else
            nudCappuccino.Value = 0
        End If

    End Sub

    Private Sub chkOrange_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOrange.CheckedChanged

        ' Displays one orange juice when user selects the orange-juice check box.
        If chkOrange.Checked = True Then
            If nudOrange.Value = 0 Then nudOrange.Value = 1
        Else
            nudOrange.Value = 0
        End If

    End Sub

    Private Sub chkTomato_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTomato.CheckedChanged

        ' Displays one tomato juice when user selects the tomato-juice check box.
        If chkTomato.Checked = True Then
            If nudTomato.Value = 0 Then nudTomato.Value = 1
        Else
            nudTomato.Value = 0
        End If

    End Sub

    Private Sub chkCranberry_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCranberry.CheckedChanged

        ' Displays one cranberry juice when user selects the cranberry-juice check box.
        If chkCranberry.Checked = True Then
            If nudCranberry.Value = 0 Then nudCranberry.Value = 1
        Else
            nudCranberry.Value = 0
        End If

    End Sub

    Private Sub chk2Percent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk2Percent.CheckedChanged

        ' Displays one two-percent milk when user selects the two-percent milk check box.
        If chk2Percent.Checked = True Then
            If nud2Percent.Value = 0 Then nud2Percent.Value = 1
        Else
            nud2Percent.Value = 0
        End If

    End Sub

    Private Sub chkSkim_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSkim.CheckedChanged

        ' Displays one skim milk when user selects the skim check box.
        If chkSkim.Checked = True Then
            If nudSkim.Value = 0 Then nudSkim.Value = 1
        Else
            nudSkim.Value = 0
        End If

    End Sub

    Private Sub chkChocolate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkChocolate.CheckedChanged

        ' Adds one chocolate milk to the bill if user selects the chocolate-milk check box.
        If chkChocolate.Checked = True Then
            If nudChocolate.Value = 0 Then nudChocolate.Value = 1
        Else
            nudChocolate.Value = 0
        End If

    End Sub

    ''' <summary>
    ''' This is the reverse half of the pairing, so the box is ticked exactly when the count is
    ''' above zero. The two handlers do not loop forever because setting Checked or Value to the
    ''' value it already has raises no further event.
    ''' </summary>
    Private Sub nudPlain_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudPlain.ValueChanged

        ' Changes check value, based on whether the value of the numeric up-down control reaches zero.
        If nudPlain.Value = 0 Then
            chkPlain.Checked = False
        Else
            chkPlain.Checked = True
        End If

    End Sub

    Private Sub nudWheat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudWheat.ValueChanged

        ' Changes check value, based on whether the value of the numeric up-down control reaches zero.
        If nudWheat.Value = 0 Then
            chkWheat.Checked = False
        Else
            chkWheat.Checked = True
        End If

    End Sub

    Private Sub nudCinnamon_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudCinnamon.ValueChanged

        ' Changes check value, based on whether the value of the numeric up-down control reaches zero.
        If nudCinnamon.Value = 0 Then
            chkCinnamon.Checked = False
        Else
            chkCinnamon.Checked = True
        End If

    End Sub

    Private Sub nudBlueberry_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudBlueberry.ValueChanged

        ' Changes check value, based on whether the value of the numeric up-down control reaches zero.
        If nudBlueberry.Value = 0 Then
            chkBlueberry.Checked = False
        Else
            chkBlueberry.Checked = True
        End If

    End Sub

    Private Sub nudRegular_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudRegular.ValueChanged

        ' Changes check value, based on whether the value of the numeric up-down control reaches zero.
        If nudRegular.Value = 0 Then
            chkRegular.Checked = False
        Else
            chkRegular.Checked = True
        End If

    End Sub

    Private Sub nudLatte_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudLatte.ValueChanged

        ' Changes check value, based on whether the value of the numeric up-down control reaches zero.
        If nudLatte.Value = 0 Then
            chkLatte.Checked = False
        Else
            chkLatte.Checked = True
        End If

    End Sub

    Private Sub nudEspresso_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudEspresso.ValueChanged

        ' Changes check value, based on whether the value of the numeric up-down control reaches zero.
        If nudEspresso.Value = 0 Then
            chkEspresso.Checked = False
        Else
            chkEspresso.Checked = True
        End If

    End Sub

    Private Sub nudCappuccino_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudCappuccino.ValueChanged

        ' Changes check value, based on whether the value of the numeric up-down control reaches zero.
        If nudCappuccino.Value = 0 Then
            chkCappuccino.Checked = False
        Else
            chkCappuccino.Checked = True
        End If

    End Sub

    Private Sub nudOrange_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudOrange.ValueChanged

        ' Changes check value, based on whether the value of the numeric up-down control reaches zero.
        If nudOrange.Value = 0 Then
            chkOrange.Checked = False
        Else
            chkOrange.Checked = True
        End If

    End Sub

    Private Sub nudTomato_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudTomato.ValueChanged

        ' Changes check value, based on whether the value of the numeric up-down control reaches zero.
        If nudTomato.Value = 0 Then
            chkTomato.Checked = False
        Else
            chkTomato.Checked = True
        End If

    End Sub

    Private Sub nudCranberry_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudCranberry.ValueChanged

        ' Changes check value, based on whether the value of the numeric up-down control reaches zero.
        If nudCranberry.Value = 0 Then
            chkCranberry.Checked = False
        Else
            chkCranberry.Checked = True
        End If

    End Sub

    Private Sub nud2Percent_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud2Percent.ValueChanged

        ' Changes check value, based on whether the value of the numeric up-down control reaches zero.
        If nud2Percent.Value = 0 Then
            chk2Percent.Checked = False
        Else
            chk2Percent.Checked = True
        End If

    End Sub

    Private Sub nudSkim_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudSkim.ValueChanged

        ' Changes check value, based on whether the value of the numeric up-down control reaches zero.
        If nudSkim.Value = 0 Then
            chkSkim.Checked = False
        Else
            chkSkim.Checked = True
        End If

    End Sub

    Private Sub nudChocolate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudChocolate.ValueChanged

        ' Changes check value, based on whether the value of the numeric up-down control reaches zero.
        If nudChocolate.Value = 0 Then
            chkChocolate.Checked = False
        Else
            chkChocolate.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' This reads every count, groups them by category, and shows the item count, subtotal, tax and
    ''' total.
    ''' </summary>
    Private Sub btnOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrder.Click

        'Both methods are computing same values (equally viable)

        'Method # 1 -- Declare and then Assign  
        'Declare and assign operations are separated
        Dim intPlain As Int16
        Dim intWheat As Int16
        Dim intCinnamon As Int16
        Dim intBlueberry As Int16
        Dim intRegular As Int16
        Dim intLatte As Int16
        Dim intEspresso As Int16
        Dim intCappuccino As Int16
        Dim intOrange As Int16
        Dim intTomato As Int16
        Dim intCranberry As Int16
        Dim int2Percent As Int16
        Dim intSkim As Int16
        Dim intChocolate As Int16

        ' The designer sets each count to a whole number from 0 (the default minimum) to 12, so
        ' the conversion to Int16 cannot overflow.
        intPlain = Convert.ToInt16(nudPlain.Value)
        intWheat = Convert.ToInt16(nudWheat.Value)
        intCinnamon = Convert.ToInt16(nudCinnamon.Value)
        intBlueberry = Convert.ToInt16(nudBlueberry.Value)
        intRegular = Convert.ToInt16(nudRegular.Value)
        intLatte = Convert.ToInt16(nudLatte.Value)
        intEspresso = Convert.ToInt16(nudEspresso.Value)
        intCappuccino = Convert.ToInt16(nudCappuccino.Value)
        intOrange = Convert.ToInt16(nudOrange.Value)
        intTomato = Convert.ToInt16(nudTomato.Value)
        intCranberry = Convert.ToInt16(nudCranberry.Value)
        int2Percent = Convert.ToInt16(nud2Percent.Value)
        intSkim = Convert.ToInt16(nudSkim.Value)
        intChocolate = Convert.ToInt16(nudChocolate.Value)

        Dim intBagels As Int16
        Dim intCoffees As Int16
        Dim intMilks As Int16
        Dim intJuices As Int16

        Dim intNumberOfItems As Int16

        ' Each group sum stays small, at most 4 × 12 = 48 bagels, so the Int16 additions are well
        ' within range.
        intBagels = intPlain + intWheat + intCinnamon + intBlueberry
        intCoffees = intRegular + intLatte + intEspresso + intCappuccino
        intJuices = intOrange + intTomato + intCranberry
        intMilks = int2Percent + intSkim + intChocolate

        ' With 14 items at 12 each, the largest possible total is 168.
        intNumberOfItems = intBagels + intCoffees + intMilks + intJuices

        'Method # 2 -- Declare and Assign in the same statement
        Dim curBagelTotal As Decimal = intBagels * 1.25D
        Dim curCoffeeTotal As Decimal = intCoffees * 2.95D
        Dim curJuiceTotal As Decimal = intJuices * 1.5D
        Dim curMilkTotal As Decimal = intMilks * 1.25D

        ' Each group total is the group count times one fixed price. For example, 2 bagels and 1
        ' coffee give 2 × 1.25 + 1 × 2.95 = 5.45.
        Dim curSubTotal As Decimal = curBagelTotal + curCoffeeTotal + curJuiceTotal + curMilkTotal
        ' The rate literal is a Decimal, so the tax is exact. For example, 5.45 × 0.075 gives
        ' 0.40875.
        Dim curSalesTax As Decimal = curSubTotal * .075D
        Dim curTotal As Decimal = curSubTotal + curSalesTax

        ' The "c" format rounds to the current culture's currency digits. For example, 0.40875 is
        ' shown as $0.41 and 5.85875 as $5.86. Because each label is rounded separately, the shown
        ' subtotal plus the shown tax can differ by a cent from the shown total.
        lblSubtotal.Text = curSubTotal.ToString("c")
        lblSalesTax.Text = curSalesTax.ToString("c")
        lblTotal.Text = curTotal.ToString("c")
        ' The item count is a plain number, not currency.
        lblTotalItems.Text = intNumberOfItems.ToString()

    End Sub

    ''' <summary>
    ''' End stops the whole process at once. FormClosing, FormClosed and Dispose do not run, so any
    ''' cleanup added to those will be skipped.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        ' Closes application.
        End

    End Sub

End Class
