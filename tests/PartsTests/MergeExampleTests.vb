Imports System.IO
Imports Xunit

Public Class MergeExampleTests
    ''' <summary>
    ''' Each column is 12 characters wide, which is why the merge check reads the last name with
    ''' Substring(0, 12).
    ''' </summary>
    Private Const Header As String = "Last name   First name  Phone     Prospect    Vehicle"

    <Fact>
    Public Sub ViewFirstAndViewSecondListTheirFilesInColumns()
        Dim frm As New MergeExample.frmMergeExample
        frm.Show()
        frm.btnFirst.PerformClick()
        ' Alpha.dat: Adams, Baker, Carter; Beta.dat: Davis, Evans.
        Assert.Equal({Header, "", "Adams       Mary        555-1234  Hot         Sedan",
                      "Baker       Tom         555-2345  Warm        Truck", "Carter      Ann         555-3456  Cold        Coupe"},
                     frm.rtbFirst.Lines.Take(5).Select(Function(l) l.TrimEnd()))
        ' As with the first file, each line is compared after TrimEnd so padding in the last
        ' column is ignored, and the second line must be blank.
        frm.btnSecond.PerformClick()
        Assert.Equal({Header, "", "Davis       Luke        555-4567  Warm        Van", "Evans       Rita        555-5678  Hot         Wagon"},
                     frm.rtbSecond.Lines.Take(4).Select(Function(l) l.TrimEnd()))
        frm.Close()
    End Sub

    <Fact>
    Public Sub MergeListsAlphaThenBetaAndWritesMergeDat()
        Dim frm As New MergeExample.frmMergeExample
        frm.Show()
        frm.btnMerge.PerformClick()
        ' Skip(2) passes the header and the blank line; the next five rows must run through
        ' Alpha's names and then Beta's.
        Assert.Equal({"Adams", "Baker", "Carter", "Davis", "Evans"}, frm.rtbMerge.Lines.Skip(2).Take(5).Select(Function(l) l.Substring(0, 12).Trim()))
        ' Merge.dat must equal Alpha.dat's lines followed by Beta.dat's, unchanged, all read from
        ' the working directory.
        Assert.Equal(File.ReadAllLines("Alpha.dat").Concat(File.ReadAllLines("Beta.dat")), File.ReadAllLines("Merge.dat"))
        frm.Close()
    End Sub
End Class
