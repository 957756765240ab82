' Reads fixed-width city records from CityNames.dat, shortens each place name and turns the
' coordinates into text such as "87.500 W", then shows the records as a padded table in rtbOut.
' Save writes the same records as comma-separated lines to Cities.dat. The eight module arrays are
' parallel: one index refers to one record in all of them. Convert fills them, and Save does
' nothing until Convert has run at least once.
Option Strict On
Option Explicit On
Imports System.IO

Public Class frmCityNamesConvert
    ''' <summary>
    ''' Parallel record arrays. All eight are resized together in Convert, so they always have the
    ''' same upper bound.
    ''' </summary>
    Private mstrState() As String
    Private mstrCity() As String
    Private mintPop() As Integer
    Private mintHousingUnits() As Integer
    Private msngLandArea() As Single
    Private msngWaterArea() As Single
    Private mstrLatitude() As String
    Private mstrLongitude() As String

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        End

    End Sub
    Private Sub btnConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvert.Click

        Dim r As StreamReader                       ' input stream
        Dim strInput As String                      ' input BEA record
        Dim i As Integer                            ' array index
        Dim sngLatitude As Single                   ' latitude for converting
        Dim sngLongitude As Single                  ' longitude for converting
        '
        ' open input
        '
        r = New StreamReader("CityNames.dat")
        ' Peek returns -1 at end of stream, so each pass reads exactly one line as one record.
        Do While r.Peek <> -1
            '
            ' size arrays
            '
            ReDim Preserve mstrState(i)
            ReDim Preserve mstrCity(i)
            ReDim Preserve mintPop(i)
            ReDim Preserve mintHousingUnits(i)
            ReDim Preserve msngLandArea(i)
            ReDim Preserve msngWaterArea(i)
            ReDim Preserve mstrLatitude(i)
            ReDim Preserve mstrLongitude(i)
            '
            ' get a record
            '
            strInput = r.ReadLine
            ' Fixed column offsets: the state is in columns 0-1 and the name in 9-71, with the
            ' numeric fields further right. A line shorter than 164 characters makes Substring
            ' throw. A non-numeric field makes Convert throw.
            mstrState(i) = strInput.Substring(0, 2)
            mstrCity(i) = strInput.Substring(9, 63)
            mintPop(i) = Convert.ToInt32(strInput.Substring(74, 9))
            mintHousingUnits(i) = Convert.ToInt32(strInput.Substring(83, 9))
            msngLandArea(i) = Convert.ToSingle(strInput.Substring(120, 12))
            msngWaterArea(i) = Convert.ToSingle(strInput.Substring(132, 11))
            sngLatitude = Convert.ToSingle(strInput.Substring(143, 10))
            sngLongitude = Convert.ToSingle(strInput.Substring(153, 11))
            '
            ' process city so we can retain older format
            '
            mstrCity(i) = mstrCity(i).Trim()
            ' Each cut keeps the space before the suffix. For example, "Alpha city" (10
            ' characters) becomes "Alpha " with Substring(0, 6). That trailing space stops every
            ' later EndsWith test from matching, so at most one suffix is removed. The Trim below
            ' removes the space.
            If (mstrCity(i).EndsWith(" CDP")) Then
                mstrCity(i) = mstrCity(i).Substring(0, mstrCity(i).Length - 3)
            End If
            If (mstrCity(i).EndsWith(" town")) Then
                mstrCity(i) = mstrCity(i).Substring(0, mstrCity(i).Length - 4)
            End If
            If (mstrCity(i).EndsWith(" city")) Then
                mstrCity(i) = mstrCity(i).Substring(0, mstrCity(i).Length - 4)
            End If
            If (mstrCity(i).EndsWith(" village")) Then
                mstrCity(i) = mstrCity(i).Substring(0, mstrCity(i).Length - 7)
            End If
            If (mstrCity(i).EndsWith(" municipality")) Then
                mstrCity(i) = mstrCity(i).Substring(0, mstrCity(i).Length - 12)
            End If
            mstrCity(i) = mstrCity(i).Trim()
            '
            ' process latitude and longitude so we can retain older format
            '
            mstrLatitude(i) = sngLatitude.ToString("N3") & " N"
            ' A negative longitude is shown as its absolute value marked W; for example, -87.5
            ' becomes "87.500 W".
            If (sngLongitude < 0) Then
                mstrLongitude(i) = Math.Abs(sngLongitude).ToString("N3") & " W"
            Else
                mstrLongitude(i) = sngLongitude.ToString("N3") & " E"
            End If
            '
            ' add to output
            '
            rtbOut.AppendText(mstrState(i).PadRight(4) & _
                              mstrCity(i).PadRight(30) & _
                              mintPop(i).ToString("n0").PadLeft(10).PadRight(12) & _
                              mintHousingUnits(i).ToString("n0").PadLeft(10).PadRight(12) & _
                              msngLandArea(i).ToString("n3").PadLeft(10).PadRight(12) & _
                              msngWaterArea(i).ToString("n3").PadLeft(10).PadRight(12) & _
                              mstrLatitude(i).PadLeft(12).PadRight(14) & _
                              mstrLongitude(i).PadLeft(13).PadRight(15) & vbCrLf)
            '
            ' display progress
            '
            lblRead.Text = (i + 1).ToString("N0")
            ' Refresh repaints the counter during the loop, because this handler keeps the UI
            ' thread busy until the whole file is read.
            lblRead.Refresh()
            '
            ' increment array index
            '
            i += 1
        Loop
        '
        ' close input
        '
        r.Close()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Dim w As StreamWriter               ' output stream
        Dim i As Integer                    ' array index
        Dim strOutput As String             ' output record
        '
        ' nothing converted yet
        '
        If mstrCity Is Nothing Then
            Exit Sub
        End If
        '
        ' open output
        '
        w = New StreamWriter("Cities.dat")
        '
        ' loop through array
        '
        For i = 0 To mstrCity.GetUpperBound(0)
            '
            ' write entry
            '
            strOutput = ""
            ' Numbers are written with plain ToString and no grouping, so a population of 12345 is
            ' saved as "12345" but shown on screen as "12,345". Latitude and longitude are saved
            ' as the formatted text built in Convert.
            strOutput = mstrState(i) & "," & _
                        mstrCity(i) & "," & _
                        mintPop(i).ToString & "," & _
                        mintHousingUnits(i).ToString & "," & _
                        msngLandArea(i).ToString & "," & _
                        msngWaterArea(i).ToString & "," & _
                        mstrLatitude(i) & "," & _
                        mstrLongitude(i)
            w.WriteLine(strOutput)
            '
            ' display progress
            '
            lblSaved.Text = (i + 1).ToString("N0")
            lblSaved.Refresh()
        Next
        '
        ' close output
        '
        w.Close()

    End Sub

End Class
