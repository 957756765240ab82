''' <summary>
''' Each handler is bound through its Handles clause to a WithEvents field declared in the designer
''' file, so renaming a control means updating that clause too.
''' </summary>
Public Class Form1

    'Change the exit button to close the application
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub

    'Change the Your Name Goes here label to your name
    Private Sub btnChangeName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeName.Click
        ' The text is fixed, so clicking again changes nothing.
        lblYourName.Text = "Your Name"
    End Sub

    'Hide Your Name Goes Here Label
    Private Sub btnHideName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHideName.Click
        ' Hiding keeps the text and colours, so showing the label again brings it back as it was
        ' left.
        lblYourName.Visible = False
    End Sub

    'Show Your Name Goes Here Label
    Private Sub btnShowName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowName.Click
        lblYourName.Visible = True
    End Sub

    'Disable the Change Your Name Button
    Private Sub btnDisable_Click(sender As Object, e As EventArgs) Handles btnDisable.Click
        ' While disabled, btnChangeName raises no Click, so the caption text cannot change until
        ' btnEnable is pressed.
        btnChangeName.Enabled = False
    End Sub

    'Enable the Change Your Name Button
    Private Sub btnEnable_Click(sender As Object, e As EventArgs) Handles btnEnable.Click
        btnChangeName.Enabled = True
    End Sub

    'Change the labels background color
    Private Sub btnLabelColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLabelColor.Click
        lblYourName.BackColor = System.Drawing.Color.Blue

    End Sub

    'Change label background back to original color
    Private Sub btnResetLabelColor_Click(sender As Object, e As EventArgs) Handles btnResetLabelColor.Click
        lblYourName.BackColor = System.Drawing.Color.LightGray

    End Sub

    'Change the text color of the label
    Private Sub btnTextColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTextColor.Click
        lblYourName.ForeColor = System.Drawing.Color.Yellow
    End Sub

    'Change the text color back to original
    Private Sub btnResetTextColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetTextColor.Click
        lblYourName.ForeColor = System.Drawing.Color.Black
    End Sub

    'change the background color of the button
    Private Sub btnBackgroundColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackgroundColor.Click
        btnBackgroundColor.BackColor = System.Drawing.Color.Red
    End Sub

    'Change the background color back to original
    Private Sub btnResetBackgroundColor_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetBackgroundColor.Click
        ' LightGray matches the designer's starting colour for this button. The colour shows only
        ' because UseVisualStyleBackColor is False there.
        btnBackgroundColor.BackColor = System.Drawing.Color.LightGray
    End Sub
End Class
