Imports Xunit

Public Class SortZipCodesTests
    ''' <summary>
    ''' Cuts a fixed-width column out of each non-blank line and trims it. The zip code is in
    ''' columns 0 to 6 and the city in columns 12 to 46.
    ''' </summary>
    Private Shared Function Column(frm As SortZipCodes.frmSortZipCodes, start As Integer, length As Integer) As String()
        Return frm.rtbOut.Lines.Where(Function(l) l <> "").Select(Function(l) l.Substring(start, length).Trim()).ToArray()
    End Function

    <Fact>
    Public Sub LoadListsTheRecordsAndEnablesTheSorts()
        Dim frm As New SortZipCodes.frmSortZipCodes
        frm.Show()
        Assert.False(frm.btnSortZipAlpha.Enabled)
        frm.btnLoad.PerformClick()
        ' ZipCodes.dat holds eight records, "60601,IL,Chicago,-87.622,41.886,2896016" first.
        Assert.Equal("60601  IL   Chicago                            -87.622 41.886   2,896,016", frm.rtbOut.Lines(0))
        ' All eight records of the file are counted.
        Assert.Equal("8", frm.lblRecords.Text)
        Assert.True(frm.btnSortZipAlpha.Enabled AndAlso frm.btnSortZipReverse.Enabled AndAlso frm.btnSortCityAlpha.Enabled AndAlso frm.btnSortCityReverse.Enabled)
        Assert.False(frm.btnLoad.Enabled)
        frm.Close()
        ' An empty file loads no record, so the sorts stay off.
        Dim data() As Byte = IO.File.ReadAllBytes("ZipCodes.dat")
        IO.File.WriteAllBytes("ZipCodes.dat", {})
        frm = New SortZipCodes.frmSortZipCodes
        frm.Show()
        Try
            frm.btnLoad.PerformClick()
        Finally
            IO.File.WriteAllBytes("ZipCodes.dat", data)
        End Try
        ' Checked after the restore, since the buttons' state was already set by the click.
        Assert.False(frm.btnSortZipAlpha.Enabled OrElse frm.btnSortZipReverse.Enabled OrElse frm.btnSortCityAlpha.Enabled OrElse frm.btnSortCityReverse.Enabled)
        frm.Close()
    End Sub

    <Fact>
    Public Sub EachSortOrdersTheRecordsByTheTextOfItsKey()
        Dim frm As New SortZipCodes.frmSortZipCodes
        frm.Show()
        frm.btnLoad.PerformClick()
        ' The order is by text, not number: "501" follows "33101" because '5' sorts after '3', and
        ' "9999" comes last.
        Dim zips() As String = {"02108", "10001", "33101", "501", "60601", "73301", "94105", "9999"}
        Dim cities() As String = {"Austin", "Boston", "Chicago", "Holtsville", "Miami", "New York", "San Francisco", "Testville"}
        frm.btnSortZipAlpha.PerformClick()
        Assert.Equal(zips, Column(frm, 0, 7))
        ' 28 passes is 8 * 7 / 2, the number of record pairs among eight. The city sort reports
        ' the same count.
        Assert.Equal("28", frm.lblPasses.Text)
        Assert.Equal("8", frm.lblRecords.Text)
        frm.btnSortZipReverse.PerformClick()
        Assert.Equal(zips.Reverse(), Column(frm, 0, 7))
        frm.btnSortCityAlpha.PerformClick()
        Assert.Equal(cities, Column(frm, 12, 35))
        ' Every field moves with its record.
        Assert.Equal("94105  CA   San Francisco                      -122.396 37.790       5,846", frm.rtbOut.Lines(6))
        frm.btnSortCityReverse.PerformClick()
        Assert.Equal(cities.Reverse(), Column(frm, 12, 35))
        Assert.Equal("28", frm.lblPasses.Text)
        frm.Close()
    End Sub
End Class
