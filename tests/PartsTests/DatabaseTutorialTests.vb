Imports Xunit

Public Class DatabaseTutorialTests
    <Fact>
    Public Sub AtStartTheGridShowsEveryRowOfNec()
        Dim frm As New DatabaseTutorial.frmDatabaseTutorial
        frm.Show()
        ' nec.db holds five made-up nurses, Archer to Ellis.
        Assert.Equal(5, frm.dgvNEC.Rows.Count)
        ' There are 14 columns, one for each value in the expected first row below.
        Assert.Equal(14, frm.dgvNEC.Columns.Count)
        Dim first As DataGridViewRow = frm.dgvNEC.Rows(0)
        Assert.Equal({"1", "Archer", "Dana", "555", "10 Sample St", "Springfield", "IL", "62701", "555-0101", "5 years", "BS Nursing", "RN-10001", "000-00-0001", "Chris"},
                     first.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.FormattedValue.ToString()))
        Assert.Equal("Ellis", frm.dgvNEC.Rows(4).Cells(1).Value)
        frm.Close()
    End Sub
End Class
