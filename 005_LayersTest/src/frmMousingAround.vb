' Tracks the mouse over the form, clamps it into the square drawn from 25 to 425, and draws two
' red lines to it from fixed points A (100,125) and B (200,175). Each move erases the previous
' lines by redrawing them in the background colour up to the point saved in mxOld/myOld. It then
' draws the new lines and shows their lengths and box-relative coordinates.
Option Strict On
Option Explicit On
Option Infer Off
Public Class frmMousingAround

#Region "Member Variables"
    Private mgrfTop As Graphics
    Private mgrfBottom As Graphics
    ''' <summary>
    ''' Last clamped point in form coordinates; both start at 0, so the first erase goes to the
    ''' form's corner.
    ''' </summary>
    Private mxOld As Integer
    Private myOld As Integer

#End Region
#Region "Event Procedures"

    Private Sub frmMousingAround_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        mgrfTop = Me.CreateGraphics()
        mgrfBottom = Me.CreateGraphics()
        ' Must match penErase's colour, or erased lines would stay visible.
        Me.BackColor = Color.FromArgb(245, 245, 245)

    End Sub

    Private Sub btnExit_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles btnExit.Click
        End
    End Sub

    Private Sub frmMousingAround_MouseMove(ByVal Sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Dim penTop As New Pen(Color.Black, 3)
        Dim penBottom As New Pen(Color.Red, 2)
        ' Width 2 matches penBottom so the erase covers the old red line.
        Dim penErase As New Pen(Color.FromArgb(245, 245, 245), 2)
        Dim x As Integer = e.X
        Dim y As Integer = e.Y
        Dim lengthA As Single
        Dim lengthB As Single
        Dim differenceX As Integer
        Dim differenceY As Integer

        'Don't let X and Y go past 425
        If x > 425 Then
            x = 425
        End If
        If y > 425 Then
            y = 425
        End If
        'Don't let X and Y go past 25
        If x < 25 Then
            x = 25
        End If
        If y < 25 Then
            y = 25
        End If
        'Erase lines
        mgrfBottom.DrawLine(penErase, 100, 125, mxOld, myOld)
        mgrfBottom.DrawLine(penErase, 200, 175, mxOld, myOld)
        'Draw points
        mgrfTop.DrawRectangle(penTop, 25, 25, 400, 400)
        mgrfBottom.DrawString("A", New Font("Arial", 12), Brushes.Black, 100, 100)
        mgrfBottom.DrawString("B", New Font("Arial", 12), Brushes.Black, 200, 150)
        'Draw lines
        mgrfBottom.DrawLine(penBottom, 100, 125, x, y)
        mgrfBottom.DrawLine(penBottom, 200, 175, x, y)
        'Calculate length of line A
        differenceX = Math.Abs(x - 100)
        differenceY = Math.Abs(y - 125)
        ' Example: mouse at (400,125) gives differenceX 300 and differenceY 0, so lengthA is 300.
        lengthA = CSng(Math.Sqrt(differenceX ^ 2 + differenceY ^ 2))
        'Calculate length of line B
        differenceX = Math.Abs(x - 200)
        differenceY = Math.Abs(y - 175)
        lengthB = CSng(Math.Sqrt(differenceX ^ 2 + differenceY ^ 2))
        'Set previous X and Y coordinate
        mxOld = x
        myOld = y
        'Adjust for axes
        x -= 25
        y -= 25
        'Display X and Y coordinates
        lblX.Text = x.ToString
        lblY.Text = y.ToString
        ' "n0" rounds to a whole number with group separators.
        lblALength.Text = lengthA.ToString("n0")
        lblBLength.Text = lengthB.ToString("n0")


    End Sub


#End Region
End Class
