Imports System.IO
Imports Xunit

Public Class ConvertCityNamesTests
    <Fact>
    Public Sub ConvertListsEachRecordWithoutItsSuffixAndCountsThem()
        Dim frm As New ConvertCityNames.frmCityNamesConvert
        frm.Show()
        frm.btnConvert.PerformClick()
        ' CityNames.dat holds seven records, Chicago city first and Anchorage, with no suffix, last.
        Dim lines() As String = frm.rtbOut.Lines
        ' The record is laid out in fixed-width columns. The state comes first, then the name
        ' padded to 30 characters from index 4, which the Substring(4, 30) below depends on.
        ' Numbers show thousands separators and three decimals.
        Assert.Equal("IL  Chicago                        2,896,016   1,152,871     227.135       6.860      41.837 N       87.685 W", lines(0).TrimEnd())
        Assert.Equal({"Chicago", "Boston", "Columbia", "Hempstead", "Skokie", "San Juan", "Anchorage"},
                     lines.Take(7).Select(Function(l) l.Substring(4, 30).Trim()))
        ' Anchorage is the seventh record, at index 6, and it still shows its figures in the same
        ' columns.
        Assert.Contains("1,697.157     263.905      61.178 N      149.189 W", lines(6))
        Assert.Equal("7", frm.lblRead.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub SaveWritesEveryConvertedRecordAndDoesNothingBeforeConvert()
        Dim frm As New ConvertCityNames.frmCityNamesConvert
        frm.Show()
        ' The file is deleted first so that Exists proves Save wrote nothing before Convert. The
        ' path is relative to the working directory.
        File.Delete("Cities.dat")
        frm.btnSave.PerformClick()
        Assert.False(File.Exists("Cities.dat"))
        frm.btnConvert.PerformClick()
        frm.btnSave.PerformClick()
        Dim lines() As String = File.ReadAllLines("Cities.dat")
        Assert.Equal(7, lines.Length)
        ' The saved line is comma separated, with no thousands separators, and the trailing zero
        ' is dropped (6.86 rather than the shown 6.860).
        Assert.Equal("IL,Chicago,2896016,1152871,227.135,6.86,41.837 N,87.685 W", lines(0))
        Assert.Equal("PR,San Juan,434374,172932,47.883,28.107,18.407 N,66.064 W", lines(5))
        Assert.Equal("7", frm.lblSaved.Text)
        frm.Close()
    End Sub
End Class
