''' <summary>
''' A form whose buttons print a 5-by-4 table of byte values into rtbOut in different ways. The
''' first three handlers each build the same table themselves and print it using fixed indexes, a
''' loop over rows, or nested loops sized from the array's bounds. The fourth handler reads its rows
''' from the comma-separated file BB.dat instead. Every handler clears rtbOut before writing, and no
''' state is shared between handlers.
''' </summary>
Public Class frm2DArray

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        'Exit the application
        End
    End Sub 'btnExit_Click

    Private Sub btnOne_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOne.Click
        ' displays the contents of a 2D array(parallel) using explicit
        Dim fee(,) As Byte =
        {{22,14,18,24},
         {8,4,12,7},
         {12,11,7,8},
         {8,5,6,4},
         {12,15,8,9}}

        rtbOut.Clear()
        ' Each value is padded to three characters so the columns line up, for example 8 becomes "
        ' 8" and 22 becomes " 22".
        rtbOut.AppendText(fee(0, 0).ToString().PadLeft(3) & fee(0, 1).ToString().PadLeft(3) &
                           fee(0, 2).ToString().PadLeft(3) & fee(0, 3).ToString().PadLeft(3) & vbCrLf)
        rtbOut.AppendText(fee(1, 0).ToString().PadLeft(3) & fee(1, 1).ToString().PadLeft(3) &
                           fee(1, 2).ToString().PadLeft(3) & fee(1, 3).ToString().PadLeft(3) & vbCrLf)
        rtbOut.AppendText(fee(2, 0).ToString().PadLeft(3) & fee(2, 1).ToString().PadLeft(3) &
                           fee(2, 2).ToString().PadLeft(3) & fee(2, 3).ToString().PadLeft(3) & vbCrLf)
        rtbOut.AppendText(fee(3, 0).ToString().PadLeft(3) & fee(3, 1).ToString().PadLeft(3) &
                           fee(3, 2).ToString().PadLeft(3) & fee(3, 3).ToString().PadLeft(3) & vbCrLf)
        rtbOut.AppendText(fee(4, 0).ToString().PadLeft(3) & fee(4, 1).ToString().PadLeft(3) &
                           fee(4, 2).ToString().PadLeft(3) & fee(4, 3).ToString().PadLeft(3) & vbCrLf)
    End Sub

    Private Sub btnTwo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTwo.Click
        'Pre: rtbOut : rich textbox
        'Post: Displays the contents of a 2D array (parallel) using a for count
        Dim fee(,) As Byte =
        {{22,14,18,24},
         {8,4,12,7},
         {12,11,7,8},
         {8,5,6,4},
         {12,15,8,9}}
        Dim iRow As Integer

        rtbOut.Clear()
        ' The range 0 To 4 and the four column indexes are fixed, so a table with a different
        ' shape needs both changed by hand.
        For iRow = 0 To 4
            rtbOut.AppendText(fee(iRow, 0).ToString().PadLeft(3) & fee(iRow, 1).ToString().PadLeft(3) &
                               fee(iRow, 2).ToString().PadLeft(3) & fee(iRow, 3).ToString().PadLeft(3) & vbCrLf)
        Next iRow
    End Sub

    Private Sub btnThree_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnThree.Click
        'Pre: rtbOut : rich textbox
        'Post: Displays the contents of a 2D array (parallel) using a nested for
        Dim fee(,) As Byte =
        {{22,14,18,24},
         {8,4,12,7},
         {12,11,7,8},
         {8,5,6,4},
         {12,15,8,9}}
        Dim iRow, iCol As Integer

        rtbOut.Clear()
        ' Both bounds give the last index, so the loops follow the array's shape: 5 rows give 0 to
        ' 4 and 4 columns give 0 to 3.
        For iRow = 0 To fee.GetLongLength(0) - 1
            For iCol = 0 To fee.GetUpperBound(1)
                rtbOut.AppendText(fee(iRow, iCol).ToString().PadLeft(3))
            Next iCol
            rtbOut.AppendText(vbCrLf)
        Next iRow
    End Sub

    Private Sub btnFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFile.Click
        'Pre: rtbOut : rich textbox
        'Post: Displays contents of two-dimensional array "fee" using a input file
        Dim fee(,) As Byte                            'declare array
        Dim index, iCount As Integer
        Dim sStringIn() As String
        Dim sArrayCourse() As String
        Dim sArrayTime() As String
        Dim chrDelimiter As Char = ","
        Dim objInputFile As IO.StreamReader
        objInputFile = IO.File.OpenText("BB.dat")
        rtbOut.Clear()

        ' Peek returns -1 at end of file, so an empty file leaves rtbOut blank.
        Do While objInputFile.Peek() <> -1                                                                              'input, process, display
            ReDim Preserve sArrayCourse(index)
            ReDim Preserve sArrayTime(index)
            ' ReDim Preserve can only resize the last dimension, so each file line becomes the
            ' second index: fee(column, line).
            ReDim Preserve fee(3, index)
            ' Field 0 is the course, field 1 the time and fields 2 to 5 the four values, so a line
            ' with fewer than six fields fails here.
            sStringIn = objInputFile.ReadLine().Split(chrDelimiter)
            sArrayCourse(index) = sStringIn(0)
            sArrayTime(index) = sStringIn(1)
            For iCount = 0 To 3
                ' The value must fit in a Byte (0 to 255) when stored.
                fee(iCount, index) = Convert.ToInt16(sStringIn(iCount + 2))
                rtbOut.AppendText(fee(iCount, index).ToString().PadLeft(3))
            Next

            rtbOut.AppendText(vbCrLf)
            index += 1
        Loop
        objInputFile.Close()

    End Sub

End Class
