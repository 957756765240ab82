' Reads comma-separated records from ZipCodes.dat into six parallel arrays and lists each record
' as a fixed-width row in rtbOut. The four sort handlers reorder those arrays with a bubble sort
' and then redraw the list. They sort by zip or by city, ascending or descending. Record i is
' element i of every array, so each swap moves all six arrays together to keep rows intact. The
' arrays stay Nothing until Load runs, so sorting depends on Load having filled them first.
Imports System.IO
Public Class frmSortZipCodes


	'Create array
    Private mstrZip() As String
    ''' <summary>
    ''' Parallel to mstrZip: each of these arrays holds one column, and the same index refers to the
    ''' same record in all of them.
    ''' </summary>
    Private mstrState() As String
    Private mstrCity() As String      'Name
    ''' <summary>
    ''' Numeric columns parsed from fields 3, 4 and 5 of each input line.
    ''' </summary>
    Private msngLong() As Single
    Private msngLat() As Single
    Private mintPop() As Integer



    ''' <summary>
    ''' Appends one record per input line, growing every array by one element with ReDim Preserve,
    ''' which keeps the earlier elements; i is both the next index and the running count.
    ''' </summary>
    Private Sub btnLoad_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnLoad.Click

        Dim i As Integer
        Dim strRaw() As String
        Dim strLine As String

        'open file
        Dim fsInput As New StreamReader("ZipCodes.dat")

        ' Peek returns -1 at end of stream; the file name is relative, so it resolves against the
        ' process's current directory.
        While fsInput.Peek <> -1
            ReDim Preserve mstrZip(i)
            ReDim Preserve mstrState(i)
            ReDim Preserve mstrCity(i)
            ReDim Preserve msngLong(i)
            ReDim Preserve msngLat(i)
            ReDim Preserve mintPop(i)

            strLine = fsInput.ReadLine
            ' Each line needs at least six comma-separated fields. Fewer fields raise
            ' IndexOutOfRangeException at strRaw, a non-numeric value in fields 3 to 5 makes
            ' Convert throw, and a comma inside a city name shifts every later field.
            strRaw = strLine.Split(","c)
            mstrZip(i) = strRaw(0)
            mstrState(i) = strRaw(1)
            mstrCity(i) = strRaw(2)
            msngLong(i) = Convert.ToSingle(strRaw(3))
            msngLat(i) = Convert.ToSingle(strRaw(4))
            mintPop(i) = Convert.ToInt32(strRaw(5))


            Dim strDisplay As String
            ' Fixed columns: zip 7, state 5 and city 35 are left-aligned, coordinates have three
            ' decimals right-aligned in 7, and population has group separators right-aligned in
            ' 12. PadLeft never truncates, so "-118.243" (8 chars) widens its column by one and
            ' shifts the rest of that row.
            strDisplay = mstrZip(i).PadRight(7) & mstrState(i).PadRight(5) & _
                mstrCity(i).PadRight(35) & msngLong(i).ToString("n3").PadLeft(7) & _
                msngLat(i).ToString("n3").PadLeft(7) & mintPop(i).ToString("n0").PadLeft(12) & vbCrLf

            rtbOut.AppendText(strDisplay)

            i += 1

            ' Refresh forces a repaint, because this loop runs on the UI thread and the label
            ' would otherwise not update until the handler returns.
            lblRecords.Text = i.ToString("N0")
            lblRecords.Refresh()

        End While

        fsInput.Close()

        ' The sort buttons start disabled in the designer and are enabled only here, once the
        ' arrays hold a record. Load is then disabled, so the file is read once.
        btnSortZipAlpha.Enabled = i > 0
        btnSortZipReverse.Enabled = i > 0
        btnSortCityAlpha.Enabled = i > 0
        btnSortCityReverse.Enabled = i > 0
        btnLoad.Enabled = False

    End Sub

    ''' <summary>
    ''' End stops the application at once without running further event code.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnExit.Click

        End

    End Sub

    ''' <summary>
    ''' Ascending bubble sort on zip using string comparison, so zips keep leading zeros and "02134"
    ''' sorts before "10001".
    ''' </summary>
    Private Sub btnSortZipAlpha_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnSortZipAlpha.Click

        Dim i As Integer
        Dim x As Integer
        Dim intTemp As Integer
        Dim intPopTemp As Integer
        Dim intPasses As Integer
        Dim sngTemp As Single
        Dim strTemp As String
        Dim strDisplay As String


        rtbOut.Clear()
        rtbOut.AppendText("Sorting")
        rtbOut.Refresh()

        ' For n records (upper bound n-1), the outer loop makes n-1 passes. After pass i, the i+1
        ' largest keys already sit at the end, so the inner loop stops at n-2-i. With 4 records
        ' the passes make 3, 2 and 1 comparisons. With one record the loop runs 0 To -1 and does
        ' nothing.
        For i = 0 To mstrZip.GetUpperBound(0) - 1
            For x = 0 To mstrZip.GetUpperBound(0) - 1 - i

                intTemp = x + 1
                ' The swap happens only on strictly greater keys, so records with equal zips keep
                ' their relative order.
                If mstrZip(x) > mstrZip(intTemp) Then
                    ' All six arrays are swapped at the same index pair so that each record stays
                    ' whole.
                    strTemp = mstrZip(x)
                    mstrZip(x) = mstrZip(intTemp)
                    mstrZip(intTemp) = strTemp
                    strTemp = mstrState(x)
                    mstrState(x) = mstrState(intTemp)
                    mstrState(intTemp) = strTemp
                    strTemp = mstrCity(x)
                    mstrCity(x) = mstrCity(intTemp)
                    mstrCity(intTemp) = strTemp
                    sngTemp = msngLong(x)
                    msngLong(x) = msngLong(intTemp)
                    msngLong(intTemp) = sngTemp
                    sngTemp = msngLat(x)
                    msngLat(x) = msngLat(intTemp)
                    msngLat(intTemp) = sngTemp
                    intPopTemp = mintPop(x)
                    mintPop(x) = mintPop(intTemp)
                    mintPop(intTemp) = intPopTemp
                End If

                ' This counts comparisons rather than passes, ending at n(n-1)/2; with 4 records
                ' that is 6.
                intPasses += 1

            Next

            lblRecords.Text = i.ToString("N0")
            lblRecords.Refresh()

            lblPasses.Text = intPasses.ToString("n0")
            lblPasses.Refresh()

        Next

        ' After the For loop exits, i is one past its final value, which equals the upper bound;
        ' with 4 records it is 3.
        lblRecords.Text = i.ToString("N0")

        rtbOut.Clear()
        ' Redraws every row in the sorted order, using the same layout as btnLoad_Click.
        For i = 0 To mstrZip.GetUpperBound(0)

            strDisplay = mstrZip(i).PadRight(7) & mstrState(i).PadRight(5) & _
                mstrCity(i).PadRight(35) & msngLong(i).ToString("n3").PadLeft(7) & _
                msngLat(i).ToString("n3").PadLeft(7) & mintPop(i).ToString("n0").PadLeft(12) & vbCrLf

            rtbOut.AppendText(strDisplay)

            lblRecords.Text = i.ToString("N0")
            lblRecords.Refresh()

        Next

        ' After this loop i equals the record count, for example 4 for 4 records.
        lblRecords.Text = i.ToString("N0")

    End Sub

    ''' <summary>
    ''' Same algorithm as btnSortZipAlpha_Click, but it orders zips from highest to lowest.
    ''' </summary>
    Private Sub btnSortZipReverse_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnSortZipReverse.Click

        Dim i As Integer
        Dim x As Integer
        Dim intTemp As Integer
        Dim intPopTemp As Integer
        Dim intPasses As Integer
        Dim sngTemp As Single
        Dim strTemp As String
        Dim strDisplay As String


        rtbOut.Clear()
        rtbOut.AppendText("Sorting")
        rtbOut.Refresh()

        For i = 0 To mstrZip.GetUpperBound(0) - 1
            For x = 0 To mstrZip.GetUpperBound(0) - 1 - i

                intTemp = x + 1
                ' The swap happens when the left zip is smaller, which moves larger zips toward
                ' the front. Equal zips are not swapped.
                If mstrZip(x) < mstrZip(intTemp) Then
                    strTemp = mstrZip(x)
                    mstrZip(x) = mstrZip(intTemp)
                    mstrZip(intTemp) = strTemp
                    strTemp = mstrState(x)
                    mstrState(x) = mstrState(intTemp)
                    mstrState(intTemp) = strTemp
                    strTemp = mstrCity(x)
                    mstrCity(x) = mstrCity(intTemp)
                    mstrCity(intTemp) = strTemp
                    sngTemp = msngLong(x)
                    msngLong(x) = msngLong(intTemp)
                    msngLong(intTemp) = sngTemp
                    sngTemp = msngLat(x)
                    msngLat(x) = msngLat(intTemp)
                    msngLat(intTemp) = sngTemp
                    intPopTemp = mintPop(x)
                    mintPop(x) = mintPop(intTemp)
                    mintPop(intTemp) = intPopTemp
                End If

                intPasses += 1

            Next

            lblRecords.Text = i.ToString("N0")
            lblRecords.Refresh()

            lblPasses.Text = intPasses.ToString("n0")
            lblPasses.Refresh()

        Next

        lblRecords.Text = i.ToString("N0")

        rtbOut.Clear()
        For i = 0 To mstrZip.GetUpperBound(0)

            strDisplay = mstrZip(i).PadRight(7) & mstrState(i).PadRight(5) & _
                mstrCity(i).PadRight(35) & msngLong(i).ToString("n3").PadLeft(7) & _
                msngLat(i).ToString("n3").PadLeft(7) & mintPop(i).ToString("n0").PadLeft(12) & vbCrLf

            rtbOut.AppendText(strDisplay)

            lblRecords.Text = i.ToString("N0")
            lblRecords.Refresh()

        Next

        lblRecords.Text = i.ToString("N0")
        lblRecords.Refresh()

    End Sub

    ''' <summary>
    ''' Bubble sort keyed on city name in ascending order. The zip, state, coordinate and population
    ''' arrays still move with each swap.
    ''' </summary>
    Private Sub btnSortCityAlpha_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnSortCityAlpha.Click

        Dim i As Integer
        Dim x As Integer
        Dim intTemp As Integer
        Dim intPopTemp As Integer
        Dim intPasses As Integer
        Dim sngTemp As Single
        Dim strTemp As String
        Dim strDisplay As String


        rtbOut.Clear()
        rtbOut.AppendText("Sorting")
        rtbOut.Refresh()

        For i = 0 To mstrZip.GetUpperBound(0) - 1
            For x = 0 To mstrZip.GetUpperBound(0) - 1 - i

                intTemp = x + 1
                ' The comparison is on city alone, so records with the same city keep the order
                ' left by the previous load or sort.
                If mstrCity(x) > mstrCity(intTemp) Then
                    strTemp = mstrZip(x)
                    mstrZip(x) = mstrZip(intTemp)
                    mstrZip(intTemp) = strTemp
                    strTemp = mstrState(x)
                    mstrState(x) = mstrState(intTemp)
                    mstrState(intTemp) = strTemp
                    strTemp = mstrCity(x)
                    mstrCity(x) = mstrCity(intTemp)
                    mstrCity(intTemp) = strTemp
                    sngTemp = msngLong(x)
                    msngLong(x) = msngLong(intTemp)
                    msngLong(intTemp) = sngTemp
                    sngTemp = msngLat(x)
                    msngLat(x) = msngLat(intTemp)
                    msngLat(intTemp) = sngTemp
                    intPopTemp = mintPop(x)
                    mintPop(x) = mintPop(intTemp)
                    mintPop(intTemp) = intPopTemp
                End If

                intPasses += 1

            Next

            lblRecords.Text = i.ToString("N0")
            lblRecords.Refresh()

            lblPasses.Text = intPasses.ToString("n0")
            lblPasses.Refresh()

        Next

        lblRecords.Text = i.ToString("N0")
        lblRecords.Refresh()

        rtbOut.Clear()
        For i = 0 To mstrZip.GetUpperBound(0)

            strDisplay = mstrZip(i).PadRight(7) & mstrState(i).PadRight(5) & _
                mstrCity(i).PadRight(35) & msngLong(i).ToString("n3").PadLeft(7) & _
                msngLat(i).ToString("n3").PadLeft(7) & mintPop(i).ToString("n0").PadLeft(12) & vbCrLf

            rtbOut.AppendText(strDisplay)

            lblRecords.Text = i.ToString("N0")
            lblRecords.Refresh()

        Next

        lblRecords.Text = i.ToString("N0")
        lblRecords.Refresh()

    End Sub

    ''' <summary>
    ''' Descending version of the city sort, with the same pass structure and the same progress
    ''' labels.
    ''' </summary>
    Private Sub btnSortCityReverse_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnSortCityReverse.Click

        Dim i As Integer
        Dim x As Integer
        Dim intTemp As Integer
        Dim intPopTemp As Integer
        Dim intPasses As Integer
        Dim sngTemp As Single
        Dim strTemp As String
        Dim strDisplay As String


        rtbOut.Clear()
        rtbOut.AppendText("Sorting")
        rtbOut.Refresh()

        For i = 0 To mstrZip.GetUpperBound(0) - 1
            For x = 0 To mstrZip.GetUpperBound(0) - 1 - i

                intTemp = x + 1
                ' The swap happens when the left city is smaller, which moves later names toward
                ' the front. Equal cities keep their order.
                If mstrCity(x) < mstrCity(intTemp) Then
                    strTemp = mstrZip(x)
                    mstrZip(x) = mstrZip(intTemp)
                    mstrZip(intTemp) = strTemp
                    strTemp = mstrState(x)
                    mstrState(x) = mstrState(intTemp)
                    mstrState(intTemp) = strTemp
                    strTemp = mstrCity(x)
                    mstrCity(x) = mstrCity(intTemp)
                    mstrCity(intTemp) = strTemp
                    sngTemp = msngLong(x)
                    msngLong(x) = msngLong(intTemp)
                    msngLong(intTemp) = sngTemp
                    sngTemp = msngLat(x)
                    msngLat(x) = msngLat(intTemp)
                    msngLat(intTemp) = sngTemp
                    intPopTemp = mintPop(x)
                    mintPop(x) = mintPop(intTemp)
                    mintPop(intTemp) = intPopTemp
                End If

                intPasses += 1

            Next

            lblRecords.Text = i.ToString("N0")
            lblRecords.Refresh()

            lblPasses.Text = intPasses.ToString("n0")
            lblPasses.Refresh()

        Next

        lblRecords.Text = i.ToString("N0")
        lblRecords.Refresh()

        rtbOut.Clear()
        For i = 0 To mstrZip.GetUpperBound(0)

            strDisplay = mstrZip(i).PadRight(7) & mstrState(i).PadRight(5) & _
                mstrCity(i).PadRight(35) & msngLong(i).ToString("n3").PadLeft(7) & _
                msngLat(i).ToString("n3").PadLeft(7) & mintPop(i).ToString("n0").PadLeft(12) & vbCrLf

            rtbOut.AppendText(strDisplay)

            lblRecords.Text = i.ToString("N0")
            lblRecords.Refresh()

        Next

        lblRecords.Text = i.ToString("N0")
        lblRecords.Refresh()

    End Sub

End Class
