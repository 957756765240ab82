Imports System.IO

Public Class frmMergeExample

    Private Sub btnFirst_Click(sender As System.Object, e As System.EventArgs) Handles btnFirst.Click

        'instantiate variables and open file
        Dim file As StreamReader = New StreamReader("Alpha.dat")
        rtbFirst.Clear()
        ' The header widths 12, 12, 10 and 12 match the PadRight calls below. They only line up in
        ' the fixed-width font. A longer value is not cut, so it shifts the later columns, e.g. a
        ' 14-letter last name pushes the first name two places right.
        rtbFirst.AppendText("Last name   First name  Phone     Prospect    Vehicle" + vbNewLine + vbNewLine)
        Dim record As String
        Dim alpha() As String
        Dim lname As String
        Dim fname As String
        Dim phone As String
        Dim prospect As String
        Dim vehicle As String
        Dim line As String

        'loop while not at end of file, read record, split data and store data variable, add new line to rtbFirst
        While file.Peek <> -1
            record = file.ReadLine
            ' Fewer than five comma-separated fields makes the indexing below throw.
            alpha = record.Split(","c)
            lname = alpha(0)
            fname = alpha(1)
            phone = alpha(2)
            prospect = alpha(3)
            vehicle = alpha(4)

            'remove commas
            line = lname.PadRight(12) + fname.PadRight(12) + phone.PadRight(10) + prospect.PadRight(12) + vehicle.PadRight(10)
            rtbFirst.AppendText(line + vbNewLine)
        End While

        file.Close()

    End Sub

    Private Sub btnSecond_Click(sender As System.Object, e As System.EventArgs) Handles btnSecond.Click


        'instantiate variables and open file
        Dim file As StreamReader = New StreamReader("Beta.dat")
        rtbSecond.Clear()
        rtbSecond.AppendText("Last name   First name  Phone     Prospect    Vehicle" + vbNewLine + vbNewLine)
        Dim record As String
        Dim beta() As String
        Dim lname As String
        Dim fname As String
        Dim phone As String
        Dim prospect As String
        Dim vehicle As String
        Dim line As String

        'loop while not at end of file, read record, split data and store data variable, add new line to rtbSecond
        While file.Peek <> -1
            record = file.ReadLine
            beta = record.Split(","c)
            lname = beta(0)
            fname = beta(1)
            phone = beta(2)
            prospect = beta(3)
            vehicle = beta(4)

            'remove commas
            line = lname.PadRight(12) + fname.PadRight(12) + phone.PadRight(10) + prospect.PadRight(12) + vehicle.PadRight(10)
            rtbSecond.AppendText(line + vbNewLine)
        End While

        file.Close()

    End Sub

    Private Sub btnMerge_Click(sender As System.Object, e As System.EventArgs) Handles btnMerge.Click
        ' Relative file names resolve against the current working directory.
        Dim file1 As StreamReader = New StreamReader("Alpha.dat")
        Dim file2 As StreamReader = New StreamReader("Beta.dat")
        Dim lname As String
        Dim fname As String
        Dim phone As String
        Dim prospect As String
        Dim vehicle As String
        Dim record As String
        Dim data() As String
        Dim line As String
        ' This overwrites any existing Merge.dat. It gets every Alpha.dat record, then every
        ' Beta.dat record, unsorted and with duplicates kept.
        Dim outfile As StreamWriter = New StreamWriter("Merge.dat")

        'clear rich text box and set header into rich text box
        rtbMerge.Clear()
        rtbMerge.AppendText("Last name   First name  Phone     Prospect    Vehicle" + vbNewLine + vbNewLine)

        'loop while not at end of file, read record, split data and store data variable, add new line to rtbMerge, and write to Merge.dat
        While file1.Peek <> -1
            record = file1.ReadLine

            ' Each line needs at least five comma-separated fields, or indexing data throws. A
            ' blank line fails the same way.
            data = record.Split(","c)
            lname = data(0)
            fname = data(1)
            phone = data(2)
            prospect = data(3)
            vehicle = data(4)

            'remove commas
            line = lname.PadRight(12) + fname.PadRight(12) + phone.PadRight(10) + prospect.PadRight(12) + vehicle.PadRight(10)
            rtbMerge.AppendText(line + vbNewLine)
            ' Rebuilt without padding so Merge.dat keeps the same five-field comma layout as the
            ' input files. Any fields after the fifth are dropped.
            line = lname + "," + fname + "," + phone + "," + prospect + "," + vehicle
            outfile.WriteLine(line)

        End While

        'loop while not at end of file, read record, split data and store data variable, add new line to rtbMerge, and write to Merge.dat
        While file2.Peek <> -1
            record = file2.ReadLine

            data = record.Split(","c)
            lname = data(0)
            fname = data(1)
            phone = data(2)
            prospect = data(3)
            vehicle = data(4)

            'remove commas
            line = lname.PadRight(12) + fname.PadRight(12) + phone.PadRight(10) + prospect.PadRight(12) + vehicle.PadRight(10)
            rtbMerge.AppendText(line + vbNewLine)
            line = lname + "," + fname + "," + phone + "," + prospect + "," + vehicle
            outfile.WriteLine(line)

        End While

        file1.Close()
        file2.Close()
        ' Closing flushes the writer; without it Merge.dat can be left short or empty.
        outfile.Close()
    End Sub

    ''' <summary>
    ''' End stops the program at once, without raising form closing events.
    ''' </summary>
    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click

        End

    End Sub

End Class
