''' <summary>
''' Keeps one row per student in parallel arrays. Index i of mstrID and of each score array belongs
''' to the same student. Load is disabled after one load so that rows are not appended twice.
''' </summary>
Public Class frmStudTestScores
    '------------------------------------------------------------------
    ' Module:      frmStudTestScores
    ' Purpose:     Front end for Student Test application
    '
    ' Date:        January 26, 2011
    '-------------------------------------------------------------------

    '-------------------------------------------------------------------
    ' Declarations
    '-------------------------------------------------------------------
    Private mstrID() As String
    Private mbytScores1() As Byte
    Private mbytScores2() As Byte
    Private mbytScores3() As Byte
    Private mbytScores4() As Byte
    Private mintCount As Integer

    '-------------------------------------------------------------------
    ' mnuFileLoadScores_Click
    ' Load the score data from a file
    ' Input:  Nothing
    ' Returns:  Nothing
    '-------------------------------------------------------------------

    Private Sub mnuFileLoadScores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileLoadScores.Click

        Dim istrTests() As String
        Dim istrLine As String
        Dim istrRead As IO.StreamReader

        ' Get the file name
        If ofdScores.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' Reopen the file
        istrRead = New IO.StreamReader(ofdScores.FileName)

        istrLine = istrRead.ReadLine

        ' Read a line - Stop at a blank line
        While istrLine <> Nothing
            ' Data structure with one item for every line read
            ' Preserve whats already in the data structures
            ' Make the data structures bigger - Index = count
            ReDim Preserve mstrID(mintCount)
            ReDim Preserve mbytScores1(mintCount)
            ReDim Preserve mbytScores2(mintCount)
            ReDim Preserve mbytScores3(mintCount)
            ReDim Preserve mbytScores4(mintCount)
            ' Fill the arrays as you go
            ' Split the comma delimited line into tokens
            istrTests = istrLine.Split(",")
            ' Save the current line's data in the arrays
            ' Convert str to bytes
            mstrID(mintCount) = istrTests(0)
            ' Each line needs at least five comma-separated fields. Each score must be a whole
            ' number from 0 to 255 to fit in a Byte, or the conversion throws.
            mbytScores1(mintCount) = Convert.ToInt16(istrTests(1))
            mbytScores2(mintCount) = Convert.ToInt16(istrTests(2))
            mbytScores3(mintCount) = Convert.ToInt16(istrTests(3))
            mbytScores4(mintCount) = Convert.ToInt16(istrTests(4))
            ' Read next line
            istrLine = istrRead.ReadLine
            ' Incremented after storing, so mintCount is both the number of students read and the
            ' next free index.
            mintCount += 1
        End While
        ' Close the stream (File)
        istrRead.Close()
        ' "Turn off" Process until interrupted (Both Load and Save)
        mnuFileLoadScores.Enabled = False
        ' Process is active until it finished (only "turn on" back after finished)
        mnuFileSaveGrades.Enabled = True
    End Sub

    '-------------------------------------------------------------------
    ' Sub TestScores
    ' Calls on the private functions in order to calculate and output
    ' the desired data for each test
    ' Input:  Byte intTest - The test number
    '         Array bytScores - Array of test scores for that test
    ' Returns:  Nothing
    '-------------------------------------------------------------------

    Private Sub TestScores(ByVal bytTest As Byte, ByVal TestScores As Array)
        ' Store data in array(variable for more than 1 value)
        ' Find high score
        Dim bytHigh As Byte
        ' Find # of high score students
        Dim bytTotHigh As Byte
        ' Find mode
        Dim bytMode As Byte
        ' Scores.Sort - Needs to be int so not corrupted
        Dim bytSortScore(mintCount - 1) As Byte
        Dim intIndex As Integer
        Dim intMedian As Integer
        Dim sngMean As Single
        Dim sngStDev As Single
        Dim strHighStu(0) As String

        ' A higher score restarts the list. Equal scores are appended, so the list ends with only
        ' the top scorers in file order.
        For intIndex = 0 To TestScores.GetUpperBound(0)
            ' Find the highest score
            If TestScores(intIndex) > bytHigh Then
                ' Start a new list of high scorers
                ReDim strHighStu(0)
                bytTotHigh = 0
                bytHigh = TestScores(intIndex)
            End If
            ' Determine if student has high score
            If TestScores(intIndex) = bytHigh Then
                ' Increase array's size and store
                ReDim Preserve strHighStu(bytTotHigh)
                strHighStu(bytTotHigh) = mstrID(intIndex)
                bytTotHigh += 1
            End If
        Next
        ' Find the mean
        sngMean = FindMean(TestScores)
        ' Find the median
        intMedian = mintCount \ 2
        ' Find the mode 
        '' Copy from one array to another
        Array.Copy(TestScores, bytSortScore, TestScores.Length)
        bytSortScore = SortScores(bytSortScore)
        bytMode = FindMode(bytSortScore)
        '' Sort to find median
        '' Mode
        ' Find Standard Deviation
        sngStDev = FindStDev(bytSortScore)
        ' Output the computation
        rtbOut.AppendText("             Test " + bytTest.ToString + " Results" + vbNewLine + vbNewLine)
        ' Use formatting to improve
        rtbOut.AppendText("Total Students: " + mintCount.ToString + vbNewLine)
        rtbOut.AppendText("Mean Score: " + sngMean.ToString("N2") + vbNewLine)
        rtbOut.AppendText("Median Score: " + bytSortScore(intMedian).ToString("N0") + vbNewLine)
        rtbOut.AppendText("Mode Score: " + bytMode.ToString("N0") + vbNewLine)
        rtbOut.AppendText("Standard Deviation: " + sngStDev.ToString("N2") + vbNewLine)
        rtbOut.AppendText("High Score: " + bytHigh.ToString + vbNewLine)
        rtbOut.AppendText("High Scorers:" + vbNewLine)
        ' Only the first bytTotHigh entries are filled.
        For intIndex = 0 To bytTotHigh - 1
            rtbOut.AppendText(strHighStu(intIndex) + vbNewLine)
        Next
        rtbOut.AppendText(vbNewLine)
    End Sub

    '-------------------------------------------------------------------
    ' Function SortScores
    ' Sort the test scores in order from low to high  
    ' Input: Array bytScores - The data to be sorted
    ' Returns: Array - The sorted scores - low to high
    '-------------------------------------------------------------------

    Private Function SortScores(ByVal bytScores As Array) As Array
        Dim intX As Integer
        Dim intY As Integer
        Dim intMinIndex As Integer
        Dim bytStore As Byte

        ' Selection sort, in place. The array passed in is sorted and the same array is returned.
        For intX = 0 To bytScores.GetUpperBound(0) - 1
            ' IndexOfMin :The index of the low score
            intMinIndex = intX
            For intY = intX + 1 To bytScores.GetUpperBound(0)
                ' Compare score with current lowest score
                If bytScores(intMinIndex) > bytScores(intY) Then
                    intMinIndex = intY
                End If
            Next
            ' Does a swap 
            bytStore = bytScores(intX)
            bytScores(intX) = bytScores(intMinIndex)
            bytScores(intMinIndex) = bytStore
        Next
        Return bytScores
    End Function

    '-------------------------------------------------------------------
    ' Function FindMean
    ' Find and return the mean test score  
    ' Input: Array bytScores - The data used to calculate the average
    ' Returns: Single - The mean
    '-------------------------------------------------------------------

    Private Function FindMean(ByVal bytScores As Array) As Single
        Dim intX As Integer
        Dim lngSum As Long

        ' Sum's the numbers
        For intX = 0 To bytScores.GetUpperBound(0)
            lngSum += bytScores(intX)
        Next
        ' Divides
        Return lngSum / bytScores.GetLength(0)
    End Function

    '-------------------------------------------------------------------
    ' Function FindMode
    ' Determine and returns the mode test score  
    ' Input: Array bytScores - The data used to determine the mode
    ' Returns : Byte - The mode score
    '-------------------------------------------------------------------

    Private Function FindMode(ByVal bytScores As Array) As Byte
        Dim intX As Integer
        Dim intCount As Integer
        Dim intHighCount As Integer
        Dim intValue As Integer

        ' Counts runs of equal neighbours, so the input must already be sorted. For 70,80,80,90,90
        ' the result is 80. On a tied count the first, lowest value is kept because the test is
        ' strictly greater. If no value repeats, 0 is returned.
        For intX = 0 To bytScores.GetUpperBound(0) - 1
            If bytScores(intX) = bytScores(intX + 1) Then
                intCount += 1
                ' This means it's a new higher count
                If intCount > intHighCount Then
                    intValue = bytScores(intX)
                    intHighCount = intCount
                End If
            Else
                intCount = 0
            End If
        Next
        Return intValue
    End Function

    '-------------------------------------------------------------------
    ' Function FindStDev
    ' Find and returns the standard deviation for an array of test scores
    ' Input: Array bytScores - The data used for the standard deviation
    ' Returns: Single - The standard deviation
    '-------------------------------------------------------------------

    Private Function FindStDev(ByVal bytScores As Array) As Single
        Dim lngIndex As Long
        Dim intSum As Integer
        Dim intSumSquare As Integer
        Dim dblStDev As Double

        For lngIndex = 0 To bytScores.GetUpperBound(0)
            intSum += bytScores(lngIndex)
            intSumSquare += bytScores(lngIndex) * bytScores(lngIndex)
        Next
        ' Population standard deviation, sqrt((sum of squares - sum^2 / n) / n). For
        ' 2,4,4,4,5,5,7,9 the sum is 40 and the sum of squares is 232. So (232 - 1600 / 8) / 8 =
        ' 4, giving 2. The result does not depend on input order.
        dblStDev = Math.Sqrt((intSumSquare - (intSum * intSum) / _
                       bytScores.Length) / bytScores.Length)
        Return dblStDev
    End Function

    '-------------------------------------------------------------------
    ' mnuFileSaveGrades_Click
    ' Event procedure that generates and saves the grades
    ' Input:  Nothing
    ' Returns:  Nothing
    '-------------------------------------------------------------------

    Private Sub mnuFileSaveGrades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileSaveGrades.Click
        ' Create the aray to the average grade
        Dim sngAvgGrade(mintCount) As Single
        Dim intTestNum As Integer
        Dim intID As Integer
        Dim intSum As Integer
        Dim intIndex As Integer
        Dim sngSwap As Single
        Dim strGrade As String
        Dim strLetter As String
        Dim strLine As String
        Dim strSwap As String
        Dim ostrSave As IO.StreamWriter

        ' Get the file name
        If sfdGrades.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Setup the output file
        ostrSave = New IO.StreamWriter(sfdGrades.FileName)
        ' Clear the RTB
        rtbOut.Clear()
        ' Output the computations for each test
        ' Call the analysis algorithum (for each test)
        TestScores(1, mbytScores1)
        ' Each call appends one test block to rtbOut, which was cleared just above.
        TestScores(2, mbytScores2)
        TestScores(3, mbytScores3)
        TestScores(4, mbytScores4)
        ' Add the final output title
        rtbOut.AppendText("             Final Grades" + vbNewLine + vbNewLine)
        rtbOut.AppendText("ID   " + "Average Grade" + vbNewLine)
        ' Cycle through the data
        For intID = 0 To mstrID.GetUpperBound(0)
            ' Sum the test scores, find the average
            intSum = Convert.ToInt32(mbytScores1(intID)) + Convert.ToInt32(mbytScores2(intID)) + _
                    Convert.ToInt32(mbytScores3(intID)) + Convert.ToInt32(mbytScores4(intID))
            ' Each score is widened to Int32 before adding, since four Byte scores can total 1020.
            ' For 85, 90, 78 and 92 the sum is 345 and the average is 86.25.
            sngAvgGrade(intID) = intSum / 4
            ' Store the result in an array for that Stud ID#
        Next
        ' Sort the data arrays on stud ID#
        For intID = 0 To mstrID.GetUpperBound(0) - 1
            intTestNum = intID
            For intIndex = intID + 1 To mstrID.GetUpperBound(0)
                ' IDs compare as text, so "10" sorts before "9".
                If mstrID(intTestNum) > mstrID(intIndex) Then
                    intTestNum = intIndex
                End If
            Next
            ' Does a swap 
            strSwap = mstrID(intID)
            mstrID(intID) = mstrID(intTestNum)
            mstrID(intTestNum) = strSwap

            ' The average moves with its ID to keep the pair together. The four score arrays are
            ' not reordered, so after this loop they no longer line up with mstrID by index.
            sngSwap = sngAvgGrade(intID)
            sngAvgGrade(intID) = sngAvgGrade(intTestNum)
            sngAvgGrade(intTestNum) = sngSwap
        Next
        ' Creates final text
        For intID = 0 To mstrID.GetUpperBound(0)
            ' Select case for the grade
            ' Use on one variable
            ' Strings that can compare ranges
            Select Case sngAvgGrade(intID)
                ' The first matching case wins, so the thresholds must stay in descending order.
                ' Grading uses the unrounded average: 89.75 shows as "89.8" but gets a B.
                Case Is >= 90
                    strGrade = "A"
                Case Is >= 80
                    strGrade = "B"
                Case Is >= 70
                    strGrade = "C"
                Case Is >= 60
                    strGrade = "D"
                Case Else
                    strGrade = "F"
            End Select

            ' Output the final result to the RTB
            strLine = mstrID(intID) & "  " + sngAvgGrade(intID).ToString("N1") & "     " & strGrade
            ' Also output to the file
            ' Write syntax = Overidded
            ostrSave.WriteLine(strLine)
            ' Show text in RTB
            rtbOut.AppendText(strLine + vbNewLine)
        Next

        ' Close the file
        ostrSave.Close()
        ' Disable save Grades
        mnuFileSaveGrades.Enabled = False
    End Sub

    '-------------------------------------------------------------------
    ' mnuFileExit_Click
    ' Event procedure that ends the program
    ' Input:  Nothing
    ' Returns:  Nothing
    '-------------------------------------------------------------------

    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        End
    End Sub

End Class
