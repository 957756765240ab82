''' <summary>
''' The main screen. Flowchart hides it and shows frmFlowchart, whose closing shows it again.
''' </summary>
Public Class frmCBDemo

    Private Sub btnFlowchart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFlowchart.Click
        Me.Hide()
        frmFlowchart.Show()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub
End Class
