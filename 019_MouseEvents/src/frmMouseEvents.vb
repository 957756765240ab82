Public Class frmMouseEvents

    ''' <summary>
    ''' End stops the process at once, without closing the form normally.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        ' exits the program 
        End

    End Sub

    Private Sub btnEvents_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnEvents.MouseUp

        ' displays that the mouse button is up 
        lblUpDown.Text = "Up"

    End Sub

    Private Sub btnEvents_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnEvents.MouseDown

        ' displays that the mouse button is down
        lblUpDown.Text = "Down"

    End Sub

    Private Sub btnEvents_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEvents.MouseEnter

        ' displays that the mouse pointer has entered the button
        lblEnterLeave.Text = "Enter"

    End Sub

    ''' <summary>
    ''' Any MouseMove overwrites this, since both write lblHover.
    ''' </summary>
    Private Sub btnEvents_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEvents.MouseHover

        ' displays that the mouse pointer is hovering over the button
        lblHover.Text = "Hover"

    End Sub

    Private Sub btnEvents_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEvents.MouseLeave

        ' displays that the mouse pointer has left the button
        lblEnterLeave.Text = "Leave"

    End Sub

    Private Sub btnEvents_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnEvents.MouseMove

        ' X and Y coordinates where the mouse pointer is located
        Dim strPoint As String
        ' Coordinates are relative to the button's top-left corner. The button sits at (282, 44),
        ' so form point (300, 50) shows "18, 6".
        strPoint = e.X.ToString & ", " & e.Y.ToString

        ' sets label text equal to X and Y coordinates
        lblHover.Text = strPoint
  
    End Sub

    Private Sub frmMouseEvents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click

        ' displays a click action
        lblDouble.Text = "Click"

    End Sub

    ''' <summary>
    ''' A double-click raises Click first, so the label shows "Click" and then "Double".
    ''' </summary>
    Private Sub frmMouseEvents_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick

        ' displays a double click action
        lblDouble.Text = "Double"

    End Sub

    Private Sub frmMouseEvents_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove

        ' X and Y coordinates where the mouse pointer is located
        Dim strPoint As String
        ' Coordinates here are relative to the form. The form gets no MouseMove while the pointer
        ' is over the button, so this text and the button's never mix.
        strPoint = e.X.ToString & ", " & e.Y.ToString

        ' sets label text equal to X and Y coordinates
        lblHover.Text = strPoint

    End Sub

End Class
