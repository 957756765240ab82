' Each button's click handler runs one operation that is expected to fail and shows a message box
' from its Catch instead of letting the exception stop the form. The two free-throw handlers read
' two text boxes, divide made by attempts, and always write the result to a label from Finally.
' The four file handlers each open a stream on a path chosen to trigger a specific IO exception.
' The handlers share no state and can be clicked in any order.
Option Explicit On
Option Infer Off
'-----------------------------------------------------
' Program Name: PR_TryCatch.vb
' Description : This program provides numerous examples
'               of proper error traps using Try-Catch-Finally.
'-----------------------------------------------------

Public Class frmTryCatchExamples

    Private Sub btnFTPercent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPercent.Click
        ' Locals start at zero, so if parsing fails the Finally still displays 0.0 %.
        Dim intFTAttempts As Int16
        Dim intFTMade As Int16
        Dim sngFTPercent As Single

        Try
            intFTAttempts = Convert.ToInt16(txtFTAttempts.Text)
            intFTMade = Convert.ToInt16(txtFTMade.Text)
            ' The / operator works in floating point, so zero attempts gives Infinity or NaN
            ' rather than an exception, and no Catch runs.
            sngFTPercent = intFTMade / intFTAttempts

        Catch AnyException As Exception
            MessageBox.Show("No data. Please enter attempts and made.", "Exception Handled", _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Finally
            ' Finally runs on success and failure. "p1" scales by 100 with one decimal, so 7 made
            ' of 10 gives 0.7, shown as 70.0 %.
            lblFTPercent.Text = sngFTPercent.ToString("p1")

        End Try

    End Sub


    Private Sub btnPercent2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPercent2.Click
        Dim intFTAttempts As Int16
        Dim intFTMade As Int16
        Dim sngFTPercent As Single

        Try
            ' OverflowException is raised for values above 32767; a blank box raises
            ' FormatException. Each has its own Catch below.
            intFTAttempts = Convert.ToInt16(txtFTAttempts2.Text)
            intFTMade = Convert.ToInt16(txtFtMade2.Text)
            sngFTPercent = intFTMade / intFTAttempts

        Catch Ex As OverflowException
            MessageBox.Show("Too Big! Please try smaller numbers.", "Exception Handled", _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Catch Ex As FormatException
            MessageBox.Show("No data. Please enter attempts and made.", "Exception Handled", _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Finally
            lblFTPercent2.Text = sngFTPercent.ToString("p1")

        End Try

    End Sub

    Private Sub btnNoFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNoFile.Click
        Try
            ' The relative name is resolved against the current working directory.
            Dim srInFile As New System.IO.StreamReader("NoFile.dat")

        Catch FNFE As System.IO.FileNotFoundException
            MessageBox.Show("Sorry, no file was found.", "Exception Handled", _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnNoDirectory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNoDirectory.Click
        Try
            Dim srInFile As New System.IO.StreamReader("NoSuchDir\NoFile.dat")

        Catch DNFE As System.IO.DirectoryNotFoundException
            MessageBox.Show("Sorry, I can't find that directory.", "Exception Handled", _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnNoDrive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNoDrive.Click
        Try
            ' A missing drive surfaces as DirectoryNotFoundException, which is why that type is
            ' caught here.
            Dim srInFile As New System.IO.StreamReader("U:\NoFile.dat")

        Catch DNFE As System.IO.DirectoryNotFoundException
            MessageBox.Show("Sorry, I can't find that drive.", "Exception Handled", _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnClosedFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClosedFile.Click
        Try
            Dim srInFile As New System.IO.StreamReader("Empty.dat")
            srInFile.Close()
            ' Reading after Close raises ObjectDisposedException. The general Catch also takes a
            ' missing Empty.dat and shows the same message.
            srInFile.ReadLine()
        Catch Ex As Exception
            MessageBox.Show("Oops, there was a problem.", "Exception Handled", _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub
End Class
