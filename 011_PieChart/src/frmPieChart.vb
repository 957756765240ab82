Public Class frmPieChart
    Dim mgrfChart As Graphics 'stores graphics for the form

    Private Sub frmPieChart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mgrfChart = Me.CreateGraphics 'create a space for graphics
    End Sub
    
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End 'exits the program
    End Sub
    
    Private Sub btnPlot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlot.Click
        Dim mstrSalesCategory() As String
        Dim mdecAmount() As Decimal
        Dim mdecTotalRevenue As Decimal

        Dim mintNumRecords As Integer
        Dim mintIndex As Integer

        Dim mshtTopLeftY As Short = 20

        Dim mfltSlice As Single
        Dim mfltStartDegree As Single
        Dim mstrLine As String

        Dim mobjStreamReader As New System.IO.StreamReader("PlanetPlants.dat")

        ' Each line must read "category,amount". A line without a comma fails on mstrData(1), and
        ' a non-numeric amount fails in Convert.ToDecimal under the current culture.
        While mobjStreamReader.Peek <> -1
            ' Both arrays grow by one per record so a category and its amount share an index.
            ReDim Preserve mstrSalesCategory(mintNumRecords)
            ReDim Preserve mdecAmount(mintNumRecords)

            mstrLine = mobjStreamReader.ReadLine
            Dim mstrData() As String = mstrLine.Split(",")
            mstrSalesCategory(mintNumRecords) = mstrData(0)
            mdecAmount(mintNumRecords) = Convert.ToDecimal(mstrData(1))
            mdecTotalRevenue = mdecTotalRevenue + mdecAmount(mintNumRecords)
            mintNumRecords = mintNumRecords + 1
        End While

        mobjStreamReader.Close()

        ' An empty file leaves the arrays unset, so GetUpperBound fails here. A zero total makes
        ' the Decimal slice division throw. Each slice is amount / total * 360, so 250 out of 1000
        ' gives 90 degrees.
        For mintIndex = 0 To mstrSalesCategory.GetUpperBound(0)
            'determine degrees of the total circle
            mfltSlice = mdecAmount(mintIndex) / mdecTotalRevenue * 360

            ' Only the first five records get a colour. Later records draw nothing but still
            ' advance the legend row and the start angle.
            Select Case mintIndex

                Case 0
                ' The 450 square box at (75, 75) keeps the pie above the title at y = 530.
                mgrfChart.FillPie(Brushes.Red, 75, 75, 450, 450, mfltStartDegree, mfltSlice)
                mgrfChart.FillRectangle(Brushes.Red, 15, mshtTopLeftY, 10, 15)
                mgrfChart.DrawString(mstrSalesCategory(mintIndex), New Font("Arial", 12), Brushes.Black, 25, mshtTopLeftY)
                mgrfChart.DrawString(mdecAmount(mintIndex).ToString("c"), New Font("Arial", 12), Brushes.Black, 90, mshtTopLeftY)
                Case 1
                mgrfChart.FillPie(Brushes.Green, 75, 75, 450, 450, mfltStartDegree, mfltSlice)
                mgrfChart.FillRectangle(Brushes.Green, 15, mshtTopLeftY, 10, 15)
                mgrfChart.DrawString(mstrSalesCategory(mintIndex), New Font("Arial", 12), Brushes.Black, 25, mshtTopLeftY)
                mgrfChart.DrawString(mdecAmount(mintIndex).ToString("c"), New Font("Arial", 12), Brushes.Black, 90, mshtTopLeftY)
                Case 2
                mgrfChart.FillPie(Brushes.Blue, 75, 75, 450, 450, mfltStartDegree, mfltSlice)
                mgrfChart.FillRectangle(Brushes.Blue, 15, mshtTopLeftY, 10, 15)
                mgrfChart.DrawString(mstrSalesCategory(mintIndex), New Font("Arial", 12), Brushes.Black, 25, mshtTopLeftY)
                mgrfChart.DrawString(mdecAmount(mintIndex).ToString("c"), New Font("Arial", 12), Brushes.Black, 90, mshtTopLeftY)
                Case 3
                mgrfChart.FillPie(Brushes.Yellow, 75, 75, 450, 450, mfltStartDegree, mfltSlice)
                mgrfChart.FillRectangle(Brushes.Yellow, 15, mshtTopLeftY, 10, 15)
                mgrfChart.DrawString(mstrSalesCategory(mintIndex), New Font("Arial", 12), Brushes.Black, 25, mshtTopLeftY)
                mgrfChart.DrawString(mdecAmount(mintIndex).ToString("c"), New Font("Arial", 12), Brushes.Black, 90, mshtTopLeftY)
                Case 4
                mgrfChart.FillPie(Brushes.Purple, 75, 75, 450, 450, mfltStartDegree, mfltSlice)
                mgrfChart.FillRectangle(Brushes.Purple, 15, mshtTopLeftY, 10, 15)
                mgrfChart.DrawString(mstrSalesCategory(mintIndex), New Font("Arial", 12), Brushes.Black, 25, mshtTopLeftY)
                mgrfChart.DrawString(mdecAmount(mintIndex).ToString("c"), New Font("Arial", 12), Brushes.Black, 90, mshtTopLeftY)

            End Select

            ' Legend rows are 20 pixels apart from y = 20, so the fifth row sits at y = 100.
            mshtTopLeftY = mshtTopLeftY + 20
            ' Slices are placed end to end, so the start angles add up to 360 after the last
            ' record.
            mfltStartDegree = mfltStartDegree + mfltSlice
        Next
        mgrfChart.DrawString("Sales Breakdown by Category", New Font("Arial", 16), Brushes.Black, 150, 530)

    End Sub


End Class
