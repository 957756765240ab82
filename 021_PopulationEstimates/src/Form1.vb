Option Explicit On
Option Strict On
Imports System.IO

Public Class Form1
    'this is the class-level array
    Dim States(49) As sStates

    Private Sub btnEstimates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEstimates.Click
        ' purpose: this sub procedure populates the arrays from a file and completes the calculations
        'parameters: there are none, the file to be opened is located by the open file dialog
        ' returns: nothing 
        ' calls: the dotNet classes, to work with the file and array
        ' called by:button click, appears on the main form

        Dim intElement As Integer           ' loop counter variable 
        Dim inReading As StreamReader       ' caraige control line 
        Dim Line As String
        Dim strParts() As String            ' used to parse the line 
        Dim strOutput As String             ' used to display one line of data 


        rtbOut.Clear()
        rtbOut.AppendText("         2030 State Population Estimates")
        rtbOut.AppendText(ControlChars.NewLine & ControlChars.NewLine)                                    ' double space
        rtbOut.AppendText("State            2000 Pop.  %Change  2030 Est.")                                ' print states, column heads
        rtbOut.AppendText(ControlChars.NewLine)                                                           ' end line

        If ofdPop.ShowDialog() <> DialogResult.OK Then Exit Sub

        inReading = New StreamReader(ofdPop.FileName)   ' open, specify caraige control
        Line = inReading.ReadLine()                     ' read first line

        intElement = 0                                  ' set counter to first element of array 

        Do Until Line Is Nothing
            ' Each line needs at least three comma-separated fields: state, 2000 population and
            ' fractional change.
            strParts = Line.Split(","c)                     ' parse a line, set up all elements
            States(intElement).strState = strParts(0)
            ' The value must fit in Int32, even though the field is a Long.
            States(intElement).lngPop2000 = Convert.ToInt32(strParts(1))
            States(intElement).sngPercentChange = Convert.ToSingle(strParts(2))


            ' The change is still a fraction here; for example, 1,000,000 with 0.25 gives
            ' 1,250,000.
            States(intElement).lngPop2030 = _
                CLng(States(intElement).lngPop2000 + _
                (States(intElement).lngPop2000) * States(intElement).sngPercentChange)     ' calculate

            ' This must stay after the 2030 calculation, which needs the fraction; scaling first
            ' would make the estimate 100 times too large.
            States(intElement).sngPercentChange = States(intElement).sngPercentChange * 100  ' convert to % 

            ' The widths 14, 12, 8 and 12 line up under the heading only because rtbOut uses the
            ' fixed-width Courier New font.
            strOutput = States(intElement).strState.PadRight(14) & _
                States(intElement).lngPop2000.ToString("n0").PadLeft(12) & _
                States(intElement).sngPercentChange.ToString("n2").PadLeft(8) & _
                States(intElement).lngPop2030.ToString("n0").PadLeft(12)

            rtbOut.AppendText(strOutput & ControlChars.NewLine)

            Line = inReading.ReadLine()     ' read the next line 
            intElement += 1

        Loop

        inReading.Close()               ' close the file

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub

End Class

Public Structure sStates
    Public strState As String
    Public lngPop2000 As Long
    Public lngPop2030 As Long
    Public sngPercentChange As Single
End Structure
