''' <summary>
''' Reads sales lines from PlanetPlants.dat and draws them on the form as a pie chart with a colour
''' legend and a title. The Load handler creates the Graphics object, and the Plot handler draws on
''' it, so Load must run first. The Plot handler reads every line into parallel arrays while summing
''' a total. It then turns each amount into its share of 360 degrees, and each slice begins where
''' the previous one ended.
''' </summary>
Public Class frmPieChart
    Dim mgrfChart As Graphics 'stores graphics for the form

    Private Sub frmPieChart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mgrfChart = Me.CreateGraphics 'create a space for graphics
    End Sub
    
    ''' <summary>
    ''' End stops the whole process at once, without raising the form's closing events.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End 'exits the program
    End Sub
    
    Private Sub btnPlot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlot.Click
        Dim strSalesCategory() As String
        Dim decAmount() As Decimal
        Dim decTotalRevenue As Decimal

        Dim intNumRecords As Integer
        Dim intIndex As Integer

        Dim shtTopLeftY As Short = 20

        Dim fltSlice As Single
        Dim fltStartDegree As Single
        Dim strLine As String

        Dim objStreamReader As New System.IO.StreamReader("PlanetPlants.dat")

        ' Each line must read "category,amount". A line without a comma fails on strData(1), and
        ' a non-numeric amount fails in Convert.ToDecimal under the current culture.
        While objStreamReader.Peek <> -1
            ' Both arrays grow by one before each read, so intNumRecords is always the next free
            ' index and the two arrays stay the same length.
            ReDim Preserve strSalesCategory(intNumRecords)
            ReDim Preserve decAmount(intNumRecords)

            strLine = objStreamReader.ReadLine
            Dim strData() As String = strLine.Split(",")
            strSalesCategory(intNumRecords) = strData(0)
            decAmount(intNumRecords) = Convert.ToDecimal(strData(1))
            ' The total is the denominator for every slice, so together the slices cover the full
            ' circle.
            decTotalRevenue = decTotalRevenue + decAmount(intNumRecords)
            intNumRecords = intNumRecords + 1
        End While

        objStreamReader.Close()

        For intIndex = 0 To strSalesCategory.GetUpperBound(0)
            'determine degrees of the total circle
            fltSlice = decAmount(intIndex) / decTotalRevenue * 360

            ' Only indexes 0 to 4 have a colour, so a sixth record matches no Case and draws
            ' nothing, though its angle and legend row are still used up below.
            Select Case intIndex

                Case 0
                ' Every slice shares the 450 by 450 box at (75, 75), and legend text sits at x 25
                ' for the name and x 90 for the amount in local currency.
                mgrfChart.FillPie(Brushes.Red, 75, 75, 450, 450, fltStartDegree, fltSlice)
                mgrfChart.FillRectangle(Brushes.Red, 15, shtTopLeftY, 10, 15)
                mgrfChart.DrawString(strSalesCategory(intIndex), New Font("Arial", 12), Brushes.Black, 25, shtTopLeftY)
                mgrfChart.DrawString(decAmount(intIndex).ToString("c"), New Font("Arial", 12), Brushes.Black, 90, shtTopLeftY)
                Case 1
                mgrfChart.FillPie(Brushes.Green, 75, 75, 450, 450, fltStartDegree, fltSlice)
                mgrfChart.FillRectangle(Brushes.Green, 15, shtTopLeftY, 10, 15)
                mgrfChart.DrawString(strSalesCategory(intIndex), New Font("Arial", 12), Brushes.Black, 25, shtTopLeftY)
                mgrfChart.DrawString(decAmount(intIndex).ToString("c"), New Font("Arial", 12), Brushes.Black, 90, shtTopLeftY)
                Case 2
                mgrfChart.FillPie(Brushes.Blue, 75, 75, 450, 450, fltStartDegree, fltSlice)
                mgrfChart.FillRectangle(Brushes.Blue, 15, shtTopLeftY, 10, 15)
                mgrfChart.DrawString(strSalesCategory(intIndex), New Font("Arial", 12), Brushes.Black, 25, shtTopLeftY)
                mgrfChart.DrawString(decAmount(intIndex).ToString("c"), New Font("Arial", 12), Brushes.Black, 90, shtTopLeftY)
                Case 3
                mgrfChart.FillPie(Brushes.Yellow, 75, 75, 450, 450, fltStartDegree, fltSlice)
                mgrfChart.FillRectangle(Brushes.Yellow, 15, shtTopLeftY, 10, 15)
                mgrfChart.DrawString(strSalesCategory(intIndex), New Font("Arial", 12), Brushes.Black, 25, shtTopLeftY)
                mgrfChart.DrawString(decAmount(intIndex).ToString("c"), New Font("Arial", 12), Brushes.Black, 90, shtTopLeftY)
                Case 4
                mgrfChart.FillPie(Brushes.Purple, 75, 75, 450, 450, fltStartDegree, fltSlice)
                mgrfChart.FillRectangle(Brushes.Purple, 15, shtTopLeftY, 10, 15)
                mgrfChart.DrawString(strSalesCategory(intIndex), New Font("Arial", 12), Brushes.Black, 25, shtTopLeftY)
                mgrfChart.DrawString(decAmount(intIndex).ToString("c"), New Font("Arial", 12), Brushes.Black, 90, shtTopLeftY)

            End Select

            ' Legend rows start at y 20 and are 20 pixels apart, so the fifth row is at y 100.
            shtTopLeftY = shtTopLeftY + 20
            fltStartDegree = fltStartDegree + fltSlice
        Next
        ' The title sits at y 530, just below the pie's bottom edge at 75 + 450 = 525.
        mgrfChart.DrawString("Sales Breakdown by Category", New Font("Arial", 16), Brushes.Black, 150, 530)

    End Sub


End Class
