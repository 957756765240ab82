''' <summary>
''' Calculates a group admission charge from the count in nudNum in three ways, one per button. All
''' three use the same per-person rates: 5 for up to 4 people, 4 for 5 to 9, 3.5 for 10 to 20 and 3
''' above 20. Each handler swaps in its flowchart image, writes the source text of its logic into
''' rtbCode, then runs that logic and shows the total in lblAdmission as currency. They differ only
''' in If structure: separate tests, nested Else blocks and an ElseIf chain.
''' </summary>
Public Class frmBelbeVel

    ''' <summary>
    ''' The End statement stops the process at once, so form closing events are not raised.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub

    ''' <summary>
    ''' The four If blocks are independent and all are evaluated. Their ranges cover 0 to 255
    ''' without overlap, so exactly one of them assigns decRate.
    ''' </summary>
    Private Sub btnStacked_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStacked.Click

        Dim bytNum As Byte
        Dim decRate, decAdmission As Decimal

        picFlowchart.Image = My.Resources.AdmissionOne

        ' Each handler appends, so without Clear the listings from earlier clicks would pile up.
        rtbCode.Clear()
        ' This listing is only displayed text. Changing a rate or threshold in the running code
        ' means changing it here too, or the shown code and the result will disagree.
        rtbCode.AppendText(" 'Declarations" & vbCrLf)
        rtbCode.AppendText(" Dim bytNum As Byte" & vbCrLf)
        rtbCode.AppendText(" Dim decRate As Decimal" & vbCrLf)
        rtbCode.AppendText(" Dim decAdmission As Decimal" & vbCrLf)
        rtbCode.AppendText(" 'Input" & vbCrLf)
        rtbCode.AppendText(" bytNum = nudNum.Value" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" 'Processing" & vbCrLf)
        rtbCode.AppendText(" If bytNum <= 4 Then" & vbCrLf)
        rtbCode.AppendText("     decRate = 5" & vbCrLf)
        rtbCode.AppendText(" End If" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" If bytNum >= 5 And bytNum <= 9 Then" & vbCrLf)
        rtbCode.AppendText("     decRate = 4" & vbCrLf)
        rtbCode.AppendText(" End If" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" If bytNum >= 10 And bytNum <= 20 Then" & vbCrLf)
        rtbCode.AppendText("     decRate = 3.5" & vbCrLf)
        rtbCode.AppendText(" End If" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" If bytNum > 20 Then" & vbCrLf)
        rtbCode.AppendText("     decRate = 3" & vbCrLf)
        rtbCode.AppendText(" End If" & vbCrLf)
        rtbCode.AppendText(" decAdmission = decRate * bytNum" & vbCrLf)
        rtbCode.AppendText(" 'Output" & vbCrLf)
        ' The doubled quotes become single quote characters in the displayed text.
        rtbCode.AppendText(" lblAdmission.Text = decAdmission.ToString(""c"")")

        ' nudNum.Value is a Decimal and converts implicitly to Byte, which rounds a fractional
        ' value and throws an overflow exception above 255.
        bytNum = nudNum.Value

        If bytNum <= 4 Then
            decRate = 5
        End If

        ' Lower bounds are needed because the blocks are independent. And evaluates both sides,
        ' which is harmless for these comparisons.
        If bytNum >= 5 And bytNum <= 9 Then
            decRate = 4
        End If

        If bytNum >= 10 And bytNum <= 20 Then
            decRate = 3.5
        End If

        If bytNum > 20 Then
            decRate = 3
        End If

        ' For example, 12 people fall in the 10 to 20 tier, so 3.5 × 12 = 42, and the "c" format
        ' shows that as currency in the current culture.
        decAdmission = decRate * bytNum
        lblAdmission.Text = decAdmission.ToString("c")

    End Sub

    ''' <summary>
    ''' Each Else is reached only when the test above it failed, so the inner conditions need just
    ''' an upper bound.
    ''' </summary>
    Private Sub btnNested_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNested.Click

        Dim bytNum As Byte
        Dim decRate, decAdmission As Decimal

        picFlowchart.Image = My.Resources.AdmissionTwo


        rtbCode.Clear()
        rtbCode.AppendText(" 'Declarations" & vbCrLf)
        rtbCode.AppendText(" Dim bytNum As Byte" & vbCrLf)
        rtbCode.AppendText(" Dim decRate As Decimal" & vbCrLf)
        rtbCode.AppendText(" Dim decAdmission As Decimal" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" 'Input" & vbCrLf)
        rtbCode.AppendText(" bytNum = nudNum.Value" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" 'Processing" & vbCrLf)

        rtbCode.AppendText(" If bytNum <= 4 Then" & vbCrLf)
        rtbCode.AppendText("     decRate = 5" & vbCrLf)
        rtbCode.AppendText(" Else" & vbCrLf)
        rtbCode.AppendText("     If bytNum  <= 9 Then" & vbCrLf)
        rtbCode.AppendText("         decRate = 4" & vbCrLf)
        rtbCode.AppendText("     Else" & vbCrLf)
        rtbCode.AppendText("         If bytNum <= 20 Then" & vbCrLf)
        rtbCode.AppendText("             decRate = 3.5" & vbCrLf)
        rtbCode.AppendText("         Else" & vbCrLf)
        rtbCode.AppendText("             decRate = 3" & vbCrLf)
        rtbCode.AppendText("         End If" & vbCrLf)
        rtbCode.AppendText("     End If" & vbCrLf)
        rtbCode.AppendText(" End If" & vbCrLf)
        rtbCode.AppendText(" decAdmission = decRate * bytNum" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" 'Output" & vbCrLf)
        rtbCode.AppendText(" lblAdmission.Text = decAdmission.ToString(""c"")")

        bytNum = nudNum.Value

        If bytNum <= 4 Then
            decRate = 5
        Else
            ' With 7 people, the test against 4 fails and this test passes, giving 4 × 7 = 28.
            If (bytNum <= 9) Then
                decRate = 4
            Else
                If (bytNum <= 20) Then
                    decRate = 3.5
                Else
                    decRate = 3
                End If
            End If
        End If

        decAdmission = decRate * bytNum
        lblAdmission.Text = decAdmission.ToString("c")

    End Sub

    Private Sub btnElseIf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnElseIf.Click

        Dim bytNum As Byte
        Dim decRate, decAdmission As Decimal

        picFlowchart.Image = My.Resources.AdmissionThree

        rtbCode.Clear()
        rtbCode.AppendText(" 'Declarations" & vbCrLf)
        rtbCode.AppendText(" Dim bytNum As Byte" & vbCrLf)
        rtbCode.AppendText(" Dim decRate As Decimal" & vbCrLf)
        rtbCode.AppendText(" Dim decAdmission As Decimal" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" 'Input" & vbCrLf)
        rtbCode.AppendText(" bytNum = nudNum.Value" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" 'Processing" & vbCrLf)
        rtbCode.AppendText(" If bytNum <= 4 Then" & vbCrLf)
        rtbCode.AppendText("      decRate = 5" & vbCrLf)
        rtbCode.AppendText(" ElseIf bytNum <= 9 Then" & vbCrLf)
        rtbCode.AppendText("      decRate = 4" & vbCrLf)
        rtbCode.AppendText(" ElseIf bytNum <= 20 Then" & vbCrLf)
        rtbCode.AppendText("      decRate = 3.5" & vbCrLf)
        rtbCode.AppendText(" Else" & vbCrLf)
        rtbCode.AppendText("      decRate = 3" & vbCrLf)
        rtbCode.AppendText(" End If" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" decAdmission = decRate * bytNum" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" 'Output" & vbCrLf)
        rtbCode.AppendText(" lblAdmission.Text = decAdmission.ToString(""c"")")

        bytNum = nudNum.Value

        ' The first true test wins, so the thresholds must stay in ascending order. Testing
        ' against 20 first would give 3 people the 3.5 rate instead of 5.
        If bytNum <= 4 Then
            decRate = 5
        ElseIf bytNum <= 9 Then
            decRate = 4
        ElseIf bytNum <= 20 Then
            decRate = 3.5
        Else
            ' Any count above 20, such as 25, lands here: 3 × 25 = 75.
            decRate = 3
        End If

        decAdmission = decRate * bytNum
        lblAdmission.Text = decAdmission.ToString("c")

    End Sub
End Class
