Imports Xunit

Public Class _2DArrayTests
    ''' <summary>
    ''' Five rows of four fees, each right-aligned in three characters.
    ''' </summary>
    Private Shared ReadOnly Table() As String = {" 22 14 18 24", "  8  4 12  7", " 12 11  7  8", "  8  5  6  4", " 12 15  8  9"}

    <Fact>
    Public Sub OneTwoAndThreePrintTheFixedFeeTable()
        Dim frm As New _2DArray.frm2DArray
        frm.Show()
        For Each method As Button In {frm.btnOne, frm.btnTwo, frm.btnThree}
            frm.rtbOut.Clear()
            method.PerformClick()
            Assert.Equal(Table, frm.rtbOut.Lines.Take(5))
            ' A blank line follows the table.
            Assert.Equal("", frm.rtbOut.Lines(5))
        Next
        frm.Close()
    End Sub

    <Fact>
    Public Sub FilePrintsTheFourFeesOfEachLineOfBBdat()
        Dim frm As New _2DArray.frm2DArray
        frm.Show()
        frm.btnFile.PerformClick()
        ' BB.dat: "CIS101,8:00,22,14,18,24", "CIS115,9:30,10,6,9,15", "CIS130,11:00,255,0,30,5".
        Assert.Equal({" 22 14 18 24", " 10  6  9 15", "255  0 30  5", ""}, frm.rtbOut.Lines)
        frm.Close()
    End Sub
End Class
