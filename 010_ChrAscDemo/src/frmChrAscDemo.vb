''' <summary>
''' Form pairing Chr and Asc. The designer limits nudChr to 32 through 126, so the Byte conversion
''' in btnChr_Click cannot overflow.
''' </summary>
Public Class frmChrAscDemo

    ' display the character from the number
    Private Sub btnChr_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnChr.Click

        ' get the number from the nudChr control
        Dim bytNum As Byte = Convert.ToByte(nudChr.Value)

        ' display the corresponding char
        lblChr.Text = Chr(bytNum)

        ' message
        rtbOut.Clear()
        rtbOut.AppendText("Chr(val)" & vbCrLf)
        rtbOut.AppendText("Takes a number and converts it" & vbCrLf)
        rtbOut.AppendText("to its ASCII value. The numbers" & vbCrLf)
        rtbOut.AppendText("32 to 126 are the typical" & vbCrLf)
        rtbOut.AppendText("keyboard characters.")

    End Sub

    ' display the ascii value for the character
    Private Sub btnAsc_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnAsc.Click

        ' error trapping
        Try

            ' get the character from the textbox
            Dim strChr As String = txtAsc.Text

            ' display the asc value
            Dim bytNum As Byte = Asc(strChr)
            ' Asc reads only the first character, so "AB" shows 65. Empty text throws before the
            ' label is set.
            lblAsc.Text = bytNum.ToString

            ' message
            rtbOut.Clear()
            rtbOut.AppendText("Asc(string)" & vbCrLf)
            rtbOut.AppendText("Takes a character and converts it" & vbCrLf)
            rtbOut.AppendText("to its numeric value. Common" & vbCrLf)
            rtbOut.AppendText("keyboard characters can all be" & vbCrLf)
            rtbOut.AppendText("converted to their ASCII value.")
        Catch
            ' message
            rtbOut.Clear()
            ' On failure the same explanation is shown, and lblAsc is cleared so that no earlier
            ' result stays beside it.
            lblAsc.Text = ""
            rtbOut.AppendText("Asc(string)" & vbCrLf)
            rtbOut.AppendText("Takes a character and converts it" & vbCrLf)
            rtbOut.AppendText("to its numeric value. Common" & vbCrLf)
            rtbOut.AppendText("keyboard characters can all be" & vbCrLf)
            rtbOut.AppendText("converted to their ASCII value.")
        End Try

    End Sub

    ' exit the application
    Private Sub btnExit_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnExit.Click

        End

    End Sub

End Class
