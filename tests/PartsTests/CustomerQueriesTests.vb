Imports System.IO
Imports Xunit

Public Class CustomerQueriesTests
    ''' <summary>
    ''' Reads cell 1 of each grid row, the last-name column, in grid order.
    ''' </summary>
    Private Shared Function GridLastNames(frm As CustomerQueries.frmBookWorms) As String()
        Return frm.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
    End Function

    <Fact>
    Public Sub LoadShowsEveryCustomerAndTheNavigatorMovesThroughThem()
        Dim frm As New CustomerQueries.frmBookWorms
        frm.Show()
        ' Customers.db holds eight made-up customers, Adams to Hill.
        Assert.Equal({"Adams", "Baker", "Clark", "Davis", "Evans", "Foster", "Garcia", "Hill"}, GridLastNames(frm))
        ' The navigator counts positions from 1, while CurrentRow.Index counts from 0, so position
        ' "2" matches index 1.
        Assert.Equal("of 8", frm.BindingNavigatorCountItem.Text)
        Assert.Equal("1", frm.BindingNavigatorPositionItem.Text)
        frm.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("2", frm.BindingNavigatorPositionItem.Text)
        Assert.Equal(1, frm.DataGridView1.CurrentRow.Index)
        frm.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal("8", frm.BindingNavigatorPositionItem.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub EachToolbarButtonShowsJustItsCustomers()
        Dim frm As New CustomerQueries.frmBookWorms
        frm.Show()
        ' Each toolbar button is paired with the last names its query must leave in the grid, in
        ' grid order. ToolStripButton1 brings back all eight.
        Dim queries As New List(Of Tuple(Of ToolStripButton, String())) From {
            Tuple.Create(frm.OutdoorsToolStripButton, {"Adams", "Davis", "Garcia"}),
            Tuple.Create(frm.Self_HelpToolStripButton, {"Baker", "Davis"}),
            Tuple.Create(frm.PreferredToolStripButton, {"Adams", "Davis", "Foster"}),
            Tuple.Create(frm.PayableToolStripButton, {"Baker", "Clark", "Foster", "Hill"}),
            Tuple.Create(frm.CurrentToolStripButton, {"Adams", "Davis", "Evans", "Garcia"}),
            Tuple.Create(frm.TexasToolStripButton, {"Adams", "Clark", "Garcia"}),
            Tuple.Create(frm.ToolStripButton1, {"Adams", "Baker", "Clark", "Davis", "Evans", "Foster", "Garcia", "Hill"})}
        For Each query As Tuple(Of ToolStripButton, String()) In queries
            query.Item1.PerformClick()
            Assert.Equal(query.Item2, GridLastNames(frm))
            ' The count label follows the filtered rows. For example, Payable leaves 4 rows and
            ' shows "of 4".
            Assert.Equal("of " & query.Item2.Length, frm.BindingNavigatorCountItem.Text)
        Next
        frm.Close()
    End Sub

    <Fact>
    Public Sub AnErrorInAToolbarQueryIsShownAndTheFormStays()
        Dim frm As New CustomerQueries.frmBookWorms
        frm.Show()
        ' With the database file moved away, the Texas query cannot reach its table. Answering
        ' clicks OK on the one message it shows, and that message must name tblCustomers.
        File.Move("Customers.db", "Customers.db.kept")
        Try
            Dim shown As List(Of String) = Answering(Sub() frm.TexasToolStripButton.PerformClick(), "OK")
            Assert.Single(shown)
            Assert.Contains("tblCustomers", shown(0))
            Assert.True(frm.Visible)
        Finally
            ' This runs even when an assert fails, so later tests find the file. Whatever is at
            ' the path is deleted first, because File.Move will not overwrite an existing file.
            File.Delete("Customers.db")
            File.Move("Customers.db.kept", "Customers.db")
        End Try
        ' With the file back, the all-customers button loads all 8 rows again, so the form still
        ' works after the error.
        frm.ToolStripButton1.PerformClick()
        Assert.Equal(8, frm.DataGridView1.Rows.Count)
        frm.Close()
    End Sub
End Class
