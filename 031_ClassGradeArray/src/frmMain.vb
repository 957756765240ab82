''' <summary>
''' Takes scores for a fixed set of students, one per button click, shows a row for each, and then
''' reports the class average. Load puts a StudentGrade in every array slot before any click uses
''' one. mshoNum points to the next slot to fill. Once it passes mintMax, student entry is disabled
''' and the average button is enabled.
''' </summary>
Public Class frmMain

    Private Const mintMax As Integer = 4
    ''' <summary>
    ''' The array runs from index 0 to mintMax, so it holds five students.
    ''' </summary>
    Private mGrades(mintMax) As StudentGrade 'array
    Private mshoNum As Short


    Private Sub btnStudent_Click(ByVal sender As System.Object,
ByVal e As System.EventArgs) Handles btnStudent.Click


        ' The Byte scores widen to Short when passed to CalcGrade, and a control value outside 0
        ' to 255 would fail the conversion to Byte.
        Dim bytMidterm As Byte
        Dim bytPaper As Byte
        Dim bytFinal As Byte
        Dim strMessage As String
        'calculate a grade


        bytMidterm = nudMidterm.Value
        bytPaper = nudPaper.Value
        bytFinal = nudFinal.Value
        mGrades(mshoNum).CalcGrade(bytMidterm, bytPaper, bytFinal)

        strMessage = (mshoNum + 1).ToString.PadLeft(4)
        strMessage &= bytMidterm.ToString("n0").PadLeft(10)
        strMessage &= bytPaper.ToString("n0").PadLeft(9)
        strMessage &= bytFinal.ToString("n0").PadLeft(8)
        strMessage &= mGrades(mshoNum).Percent.ToString.PadLeft(8) & "%"
        strMessage &= mGrades(mshoNum).Grade.PadLeft(6)

        rtbOut.AppendText(strMessage & vbNewLine)

        mshoNum += 1

        lblNum.Text = mshoNum.ToString & " Completed"

        nudMidterm.Value = 0
        nudPaper.Value = 0
        nudFinal.Value = 0


        ' After the fifth entry mshoNum is 5, one past the last index, so blocking further clicks
        ' here keeps the next click from indexing past the array.
        If mshoNum > mintMax Then 'does it re enter data

            btnStudent.Enabled = False
            btnAverage.Enabled = True

        End If

    End Sub

    Private Sub btnExit_Click(sender As System.Object,
                              e As System.EventArgs) Handles btnExit.Click

        End

    End Sub

    Private Sub frmMain_Load(sender As System.Object,
                             e As System.EventArgs) Handles MyBase.Load

        Dim intIndex As Integer

        For intIndex = 0 To mintMax
            mGrades(intIndex) = New StudentGrade
        Next intIndex

        rtbOut.AppendText("              Grades and Averages" & vbNewLine & vbNewLine)
        rtbOut.AppendText("Student  Midterm   Paper   Final  Percent  Grade" & vbNewLine)


    End Sub

    Private Sub btnAverage_Click(sender As System.Object,
                                 e As System.EventArgs) Handles btnAverage.Click
        Dim intIndex As Integer
        Dim sngSum As Single

        For intIndex = 0 To mintMax
            sngSum += mGrades(intIndex).Percent
        Next intIndex

        Dim sngAverage As Single
        ' After the loop intIndex is mintMax + 1, which is the number of students, so five
        ' percents summing to 400 give an average of 80.0.
        sngAverage = sngSum / intIndex
        rtbOut.AppendText(("Average").PadRight(35) & sngAverage.ToString("n1") & "%")
        btnAverage.Enabled = False


    End Sub

End Class
