Imports Xunit

Public Class StructuresTests
    <Fact>
    Public Sub PayListsEachEmployeesGrossAfterLoad()
        Dim frm As New Structures.frmStructureDemo
        frm.Show()
        ' Before Load the rows are blank.
        frm.btnPay.PerformClick()
        ' Pay before Load prints an empty record: 13 spaces for the name and zeros for hours, rate
        ' and gross.
        Assert.Equal(New String(" "c, 13) & "  0.0 $0.00     $0.00", frm.rtbOut.Lines(1))
        frm.btnLoad.PerformClick()
        frm.btnPay.PerformClick()
        Dim lines() As String = frm.rtbOut.Lines
        Assert.Equal("Name          Hours Rate   Gross", lines(0))
        ' The gross is hours times rate: 40 * $7.50 = $300.00 and 32 * $8.00 = $256.00.
        Assert.Equal("Anne  Arkey   40.0 $7.50   $300.00", lines(1))
        Assert.Equal("Kay   Oas     32.0 $8.00   $256.00", lines(2))
        frm.Close()
    End Sub
End Class
