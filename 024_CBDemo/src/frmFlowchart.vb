''' <summary>
''' A back button closes this form, and any close reshows the frmCBDemo form.
''' </summary>
Public Class frmFlowchart

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub frmFlowchart_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This runs on every close path, including the title-bar close box, not only btnBack.
        frmCBDemo.Show()
    End Sub
End Class
