' Loads customer rows into the typed dataset's tblCustomers table when the form opens, then lets
' toolbar buttons rerun that table through different named queries on the same table adapter.
' Every handler writes into the one shared table instance, so whatever is bound to it shows the
' result of the last query run. Load must run first so the table holds rows before any button is
' used. Query errors are caught per click and shown as a message.
Imports System.Data.OleDb
Public Class frmBookWorms

    Private Sub frmBookWorms_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Initial fill at startup; each button handler below reruns a different adapter query into
        ' this same table.
        Me.TblCustomersTableAdapter.Fill(Me.CustomersDataSet.tblCustomers)

    End Sub

    Private Sub OutdoorsToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutdoorsToolStripButton.Click
        ' Any exception, such as a failed OleDb connection or query, is shown by its message and
        ' swallowed, so the form stays open.
        Try
            Me.TblCustomersTableAdapter.Outdoors(Me.CustomersDataSet.tblCustomers)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub AllToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.TblCustomersTableAdapter.All(Me.CustomersDataSet.tblCustomers)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ' Runs the adapter's All query into the shared table.
            Me.TblCustomersTableAdapter.All(Me.CustomersDataSet.tblCustomers)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Self_HelpToolStripButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Self_HelpToolStripButton.Click
        Try
            Me.TblCustomersTableAdapter.Self_Help(Me.CustomersDataSet.tblCustomers)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PreferredToolStripButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreferredToolStripButton.Click
        Try
            Me.TblCustomersTableAdapter.Preferred(Me.CustomersDataSet.tblCustomers)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PayableToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This overload is the one wired to the button by its Handles clause.
    ''' </summary>
    Private Sub PayableToolStripButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayableToolStripButton.Click
        Try
            Me.TblCustomersTableAdapter.Payable(Me.CustomersDataSet.tblCustomers)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub CurrentToolStripButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentToolStripButton.Click
        Try
            Me.TblCustomersTableAdapter.Current(Me.CustomersDataSet.tblCustomers)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TexasToolStripButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TexasToolStripButton.Click
        Try
            ' Same pattern as the other handlers: one adapter query into the shared table, with
            ' errors shown as a message.
            Me.TblCustomersTableAdapter.Texas(Me.CustomersDataSet.tblCustomers)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
