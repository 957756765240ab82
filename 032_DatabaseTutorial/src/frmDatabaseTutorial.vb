''' <summary>
''' Fills the dataset's NEC table through its table adapter when the form loads.
''' </summary>
Public Class frmDatabaseTutorial

    Private Sub frmDatabaseTutorial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.NECTableAdapter.Fill(Me.NecDataSet.NEC)

    End Sub
End Class
