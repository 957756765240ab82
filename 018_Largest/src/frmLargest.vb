''' <summary>
''' Finds the largest of three numbers entered in nudNum1, nudNum2 and nudNum3 in four different
''' ways, one per button, and shows the answer in lblLargest. Each handler first sets picFlowchart
''' to the matching resource image and clears rtbCode. It then writes a listing of the comparison it
''' is about to run, reads the inputs, compares them and outputs the result. The handlers share only
''' the form's controls, keep their numbers in local variables, and can be clicked in any order
''' because each rebuilds the listing and the label from scratch.
''' </summary>
Public Class frmLargest

    ''' <summary>
    ''' Two-step approach: keep the larger of the first pair, then let the third replace it only if
    ''' it is strictly greater. For example, 4, 9, 2 gives 9 after the first If, and 9 stays because
    ''' 2 is not greater.
    ''' </summary>
    Private Sub btnFirst_Click(sender As System.Object, e As System.EventArgs) Handles btnFirst.Click
        'Creating variables
        Dim shoNum1 As Short    'First number
        Dim shoNum2 As Short    'Second number
        Dim shoNum3 As Short    'Third number
        Dim shoLargest As Short 'Developer to user

        'Settign image of box to one
        picFlowchart.Image = My.Resources.One

        'Showing code
        rtbCode.Clear()

        ' The listing is built one line at a time with vbCrLf after each, and doubled breaks
        ' separate the sections, so the text mirrors the steps that run below.
        rtbCode.AppendText(" 'Declarations" & vbCrLf)
        rtbCode.AppendText(" Dim shoNum1 As Short" & vbCrLf)
        rtbCode.AppendText(" Dim shoNum2 As Short" & vbCrLf)
        rtbCode.AppendText(" Dim shoNum3 As Short" & vbCrLf)
        rtbCode.AppendText(" Dim shoLargest As Short" & vbCrLf & vbCrLf)

        rtbCode.AppendText(" 'Input" & vbCrLf)
        ' The listing shows a plain assignment from Value, while the running code converts each
        ' value with Convert.ToInt16.
        rtbCode.AppendText(" shoNum1 = nudNum1.Value" & vbCrLf)
        rtbCode.AppendText(" shoNum2 = nudNum2.Value" & vbCrLf)
        rtbCode.AppendText(" shoNum3 = nudNum3.Value" & vbCrLf & vbCrLf)

        rtbCode.AppendText(" 'Processing" & vbCrLf)
        rtbCode.AppendText(" If shoNum1 > shoNum2 Then" & vbCrLf)
        rtbCode.AppendText("     shoLargest = shoNum1" & vbCrLf)
        rtbCode.AppendText(" Else" & vbCrLf)
        rtbCode.AppendText("     shoLargest = shoNum2" & vbCrLf)
        rtbCode.AppendText(" End If" & vbCrLf & vbCrLf)

        rtbCode.AppendText(" If shoNum3 > shoLargest Then" & vbCrLf)
        rtbCode.AppendText("     shoLargest = shoNum3" & vbCrLf)
        rtbCode.AppendText(" End If" & vbCrLf & vbCrLf)

        rtbCode.AppendText(" 'Output" & vbCrLf)
        rtbCode.AppendText(" lblLargest.Text = shoLargest.ToString" & vbCrLf)

        'Input
        shoNum1 = Convert.ToInt16(nudNum1.Value)
        ' Value is a Decimal, and Convert.ToInt16 rounds any fraction to the nearest even whole
        ' number. It throws OverflowException for values outside -32768 to 32767, so the controls'
        ' limits must stay within Short range.
        shoNum2 = Convert.ToInt16(nudNum2.Value)
        shoNum3 = Convert.ToInt16(nudNum3.Value)

        'Processing
        If shoNum1 > shoNum2 Then
            shoLargest = shoNum1
        Else
            ' A tie makes the test above false and takes shoNum2, which is the same value, so the
            ' result is still correct.
            shoLargest = shoNum2
        End If

        ' Only a strictly greater third value replaces the kept maximum, so on a tie the earlier
        ' value is kept.
        If shoNum3 > shoLargest Then
            shoLargest = shoNum3
        End If

        'Output
        lblLargest.Text = shoLargest.ToString
    End Sub

    ''' <summary>
    ''' Seeds shoLargest with the first value instead of a separate variable, then runs two
    ''' independent checks that each raise it when a later value is strictly greater. For example,
    ''' 3, 8, 5 raises it to 8, and the second check leaves it there.
    ''' </summary>
    Private Sub btnSecond_Click(sender As System.Object, e As System.EventArgs) Handles btnSecond.Click
        'Creating variables
        Dim shoLargest As Short 'Developer to user
        Dim shoNum2 As Short    'Second number
        Dim shoNum3 As Short    'Third number

        'Setting image
        picFlowchart.Image = My.Resources.Two

        'Showing code
        rtbCode.Clear()

        rtbCode.AppendText(" 'Declarations" & vbCrLf)
        rtbCode.AppendText(" Dim shoLargest As Short" & vbCrLf)
        rtbCode.AppendText(" Dim shoNum2 As Short" & vbCrLf)
        rtbCode.AppendText(" Dim shoNum3 As Short" & vbCrLf & vbCrLf)

        rtbCode.AppendText(" 'Input" & vbCrLf)
        rtbCode.AppendText(" shoLargest = nudNum1.Value" & vbCrLf)
        rtbCode.AppendText(" shoNum2 = nudNum2.Value" & vbCrLf)
        rtbCode.AppendText(" shoNum3 = nudNum3.Value" & vbCrLf & vbCrLf)

        rtbCode.AppendText(" 'Processing" & vbCrLf)
        rtbCode.AppendText(" If shoNum2 > shoLargest Then" & vbCrLf)
        rtbCode.AppendText("     shoLargest = shoNum2" & vbCrLf)
        rtbCode.AppendText(" End If" & vbCrLf & vbCrLf)

        rtbCode.AppendText(" If shoNum3 > shoLargest Then" & vbCrLf)
        rtbCode.AppendText("     shoLargest = shoNum3" & vbCrLf)
        rtbCode.AppendText(" End If" & vbCrLf & vbCrLf)

        rtbCode.AppendText(" 'Output" & vbCrLf)
        rtbCode.AppendText(" lblLargest.Text = shoLargest.ToString" & vbCrLf)

        'Input
        shoLargest = Convert.ToInt16(nudNum1.Value)
        shoNum2 = Convert.ToInt16(nudNum2.Value)
        shoNum3 = Convert.ToInt16(nudNum3.Value)

        'Processing
        If shoNum2 > shoLargest Then
            shoLargest = shoNum2
        End If

        ' By this point shoLargest holds the larger of the first two values, so one more check
        ' against shoNum3 completes the maximum.
        If shoNum3 > shoLargest Then
            shoLargest = shoNum3
        End If

        'Output
        lblLargest.Text = shoLargest.ToString
    End Sub

    ''' <summary>
    ''' Nested decisions: the outer test picks the larger of the first two, and the inner test
    ''' compares that winner with the third, so exactly one of four assignments runs. For example,
    ''' 7, 3, 7 takes the outer True branch; 7 &gt; 7 is false, so shoNum3 supplies 7.
    ''' </summary>
    Private Sub btnThird_Click(sender As System.Object, e As System.EventArgs) Handles btnThird.Click
        'Creating variables
        Dim shoNum1 As Short    'First number
        Dim shoNum2 As Short    'Second number
        Dim shoNum3 As Short    'Third number
        Dim shoLargest As Short 'Developer to user

        'Setting image
        picFlowchart.Image = My.Resources.Three

        'Showing code
        rtbCode.Clear()

        rtbCode.AppendText(" 'Declarations" & vbCrLf)
        rtbCode.AppendText(" Dim shoNum1 As Short" & vbCrLf)
        rtbCode.AppendText(" Dim shoNum2 As Short" & vbCrLf)
        rtbCode.AppendText(" Dim shoNum3 As Short" & vbCrLf)
        rtbCode.AppendText(" Dim shoLargest As Short" & vbCrLf & vbCrLf)

        rtbCode.AppendText(" 'Input" & vbCrLf)
        rtbCode.AppendText(" shoNum1 = nudNum1.Value" & vbCrLf)
        rtbCode.AppendText(" shoNum2 = nudNum2.Value" & vbCrLf)
        rtbCode.AppendText(" shoNum3 = nudNum3.Value" & vbCrLf & vbCrLf)

        rtbCode.AppendText(" 'Processing" & vbCrLf)
        ' The indentation inside these strings is typed by hand so that rtbCode shows the nesting.
        rtbCode.AppendText(" If shoNum1 > shoNum2 Then" & vbCrLf)
        rtbCode.AppendText("     If shoNum1 > shoNum3 Then" & vbCrLf)
        rtbCode.AppendText("         shoLargest = shoNum1" & vbCrLf)
        rtbCode.AppendText("     Else" & vbCrLf)
        rtbCode.AppendText("         shoLargest = shoNum3" & vbCrLf)
        rtbCode.AppendText("     End If" & vbCrLf)
        rtbCode.AppendText(" Else" & vbCrLf)
        rtbCode.AppendText("     If shoNum2 > shoNum3 Then" & vbCrLf)
        rtbCode.AppendText("         shoLargest = shoNum2" & vbCrLf)
        rtbCode.AppendText("     Else" & vbCrLf)
        rtbCode.AppendText("         shoLargest = shoNum3" & vbCrLf)
        rtbCode.AppendText("     End If" & vbCrLf)
        rtbCode.AppendText(" End If" & vbCrLf & vbCrLf)

        rtbCode.AppendText(" 'Output" & vbCrLf)
        rtbCode.AppendText(" lblLargest.Text = shoLargest.ToString" & vbCrLf)

        'Input
        shoNum1 = Convert.ToInt16(nudNum1.Value)
        shoNum2 = Convert.ToInt16(nudNum2.Value)
        shoNum3 = Convert.ToInt16(nudNum3.Value)

        'Processing
        If shoNum1 > shoNum2 Then
            ' This is reached only when shoNum1 beats shoNum2, so the third value is its only
            ' remaining rival.
            If shoNum1 > shoNum3 Then
                shoLargest = shoNum1
            Else
                shoLargest = shoNum3
            End If
        Else
            If shoNum2 > shoNum3 Then
                shoLargest = shoNum2
            Else
                shoLargest = shoNum3
            End If
        End If

        'Output
        lblLargest.Text = shoLargest.ToString
    End Sub

    ''' <summary>
    ''' Combines both ideas: shoLargest starts as the first value. If the second beats it, the inner
    ''' test chooses between the second and third; otherwise the third is checked against the first.
    ''' For example, 5, 2, 9 goes to the Else branch, where 9 &gt; 5 replaces the first value.
    ''' </summary>
    Private Sub btnFourth_Click(sender As System.Object, e As System.EventArgs) Handles btnFourth.Click
        'Creating variables
        Dim shoLargest As Short 'Developer to user
        Dim shoNum2 As Short    'Second number
        Dim shoNum3 As Short    'Third number

        'Setting image
        picFlowchart.Image = My.Resources.Four

        'Showing code
        rtbCode.Clear()

        rtbCode.AppendText(" 'Declarations" & vbCrLf)
        rtbCode.AppendText(" Dim shoLargest As Short" & vbCrLf)
        rtbCode.AppendText(" Dim shoNum2 As Short" & vbCrLf)
        rtbCode.AppendText(" Dim shoNum3 As Short" & vbCrLf & vbCrLf)

        rtbCode.AppendText(" 'Input" & vbCrLf)
        rtbCode.AppendText(" shoLargest = nudNum1.Value" & vbCrLf)
        rtbCode.AppendText(" shoNum2 = nudNum2.Value" & vbCrLf)
        rtbCode.AppendText(" shoNum3 = nudNum3.Value" & vbCrLf & vbCrLf)

        rtbCode.AppendText(" 'Processing" & vbCrLf)
        rtbCode.AppendText(" If shoNum2 > shoLargest Then" & vbCrLf)
        rtbCode.AppendText("     If shoNum3 > shoNum2 Then" & vbCrLf)
        rtbCode.AppendText("         shoLargest = shoNum3" & vbCrLf)
        rtbCode.AppendText("     Else" & vbCrLf)
        rtbCode.AppendText("         shoLargest = shoNum2" & vbCrLf)
        rtbCode.AppendText("     End If" & vbCrLf)
        rtbCode.AppendText(" Else" & vbCrLf)
        rtbCode.AppendText("     If shoNum3 > shoLargest Then" & vbCrLf)
        rtbCode.AppendText("         shoLargest = shoNum3" & vbCrLf)
        rtbCode.AppendText("     End If" & vbCrLf)
        rtbCode.AppendText(" End If" & vbCrLf & vbCrLf)

        rtbCode.AppendText(" 'Output" & vbCrLf)
        rtbCode.AppendText(" lblLargest.Text = shoLargest.ToString" & vbCrLf)

        'Input
        shoLargest = Convert.ToInt16(nudNum1.Value)
        shoNum2 = Convert.ToInt16(nudNum2.Value)
        shoNum3 = Convert.ToInt16(nudNum3.Value)

        'Processing
        If shoNum2 > shoLargest Then
            ' Here shoNum2 is already known to exceed the first value, so comparing the third
            ' value with shoNum2 alone is enough.
            If shoNum3 > shoNum2 Then
                shoLargest = shoNum3
            Else
                shoLargest = shoNum2
            End If
        Else
            ' When neither later value is greater, this branch leaves shoLargest unchanged, so the
            ' first value becomes the output.
            If shoNum3 > shoLargest Then
                shoLargest = shoNum3
            End If
        End If

        'Output
        lblLargest.Text = shoLargest.ToString
    End Sub

    ''' <summary>
    ''' End stops the whole program at once instead of closing the form through its normal Close
    ''' path.
    ''' </summary>
    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        'Leaving app
        End
    End Sub

End Class
