''' <summary>
''' Each of the three classifying buttons reads the GPA from nudGPA and sorts it into one of four
''' standings: 3.5 and up is Dean's List, 3.0 up to 3.5 is Scholarship, 2.0 up to 3.0 is Good
''' Standing, and below 2.0 is Probation. Each one uses a different If layout, but they give the
''' same standing for any value. Each handler also shows a matching flowchart image and writes a
''' listing of its own logic into rtbCode before setting lblStanding. The handlers share no fields,
''' so the only state lives in the controls, and they can be clicked in any order.
''' </summary>
Public Class frmGPA

    ''' <summary>
    ''' Four separate If blocks are all tested on every click. Each range includes its lower bound
    ''' and excludes its upper bound, so exactly one block assigns strStanding. For example, with
    ''' 3.0 the first test fails, the second passes, the third fails because 3.0 is not below 3.0,
    ''' and the fourth fails, giving Scholarship.
    ''' </summary>
    Private Sub btnStacked_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStacked.Click
        Dim sngGPA As Single
        Dim strStanding As String

        picFlowchart.Image = My.Resources.Resources.GPAOne

        ' Clearing first makes each click replace the listing, so the text from an earlier button
        ' does not pile up.
        rtbCode.Clear()
        rtbCode.AppendText(" 'Declarations" & vbCrLf)
        rtbCode.AppendText(" Dim sngGPA As Single" & vbCrLf)
        rtbCode.AppendText(" Dim strStanding As String" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" 'Input" & vbCrLf)
        rtbCode.AppendText(" sngGPA = nudGPA.Value" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" 'Processing" & vbCrLf)
        rtbCode.AppendText(" If sngGPA >= 3.5 Then" & vbCrLf)
        rtbCode.AppendText("     strStanding = ""Dean's List""" & vbCrLf)
        rtbCode.AppendText(" End If" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" If sngGPA >= 3.0 And sngGPA < 3.5 Then" & vbCrLf)
        rtbCode.AppendText("     strStanding = ""Scholarship""" & vbCrLf)
        rtbCode.AppendText(" End If" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" If sngGPA >= 2.0 And sngGPA < 3.0 Then" & vbCrLf)
        rtbCode.AppendText("     strStanding = ""Good Standing""" & vbCrLf)
        rtbCode.AppendText(" End If" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" If sngGPA < 2.0 Then" & vbCrLf)
        rtbCode.AppendText("     strStanding = ""Probation""" & vbCrLf)
        rtbCode.AppendText(" End If" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" 'Output" & vbCrLf)
        rtbCode.AppendText(" lblStanding.Text = strStanding")

        ' The control's Decimal value becomes a Single here. The thresholds 3.5, 3.0 and 2.0 are
        ' exact in binary, so a value sitting right on a boundary compares as written.
        sngGPA = CSng(nudGPA.Value)

        If sngGPA >= 3.5 Then
            strStanding = "Dean's List"
        End If

        ' The upper bound is what keeps the ranges apart. Without "< 3.5", a GPA of 3.7 would
        ' first get Dean's List and then be overwritten with Scholarship here.
        If sngGPA >= 3.0 And sngGPA < 3.5 Then
            strStanding = "Scholarship"
        End If

        If sngGPA >= 2.0 And sngGPA < 3.0 Then
            strStanding = "Good Standing"
        End If

        If sngGPA < 2.0 Then
            strStanding = "Probation"
        End If

        lblStanding.Text = strStanding

    End Sub

    ''' <summary>
    ''' Each Else is reached only when the test above it failed, so a plain lower bound is enough at
    ''' each level. For example, 2.5 fails the 3.5 and 3.0 tests and passes the 2.0 test, giving
    ''' Good Standing.
    ''' </summary>
    Private Sub btnNested_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNested.Click
        Dim sngGPA As Single
        Dim strStanding As String

        picFlowchart.Image = My.Resources.Resources.GPATwo

        rtbCode.Clear()
        rtbCode.AppendText(" 'Declarations" & vbCrLf)
        rtbCode.AppendText(" Dim sngGPA As Single" & vbCrLf)
        rtbCode.AppendText(" Dim strStanding As String" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" 'Input" & vbCrLf)
        rtbCode.AppendText(" sngGPA = nudGPA.Value" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" 'Processing" & vbCrLf)
        rtbCode.AppendText(" If sngGPA >= 3.5 Then" & vbCrLf)
        rtbCode.AppendText("     strStanding = ""Dean's List""" & vbCrLf)
        rtbCode.AppendText(" Else" & vbCrLf)
        rtbCode.AppendText("     If sngGPA >= 3.0 Then" & vbCrLf)
        rtbCode.AppendText("         strStanding = ""Scholarship""" & vbCrLf)
        rtbCode.AppendText("     Else" & vbCrLf)
        rtbCode.AppendText("         If sngGPA >= 2.0 Then" & vbCrLf)
        rtbCode.AppendText("             strStanding = ""Good Standing""" & vbCrLf)
        rtbCode.AppendText("         Else" & vbCrLf)
        rtbCode.AppendText("             strStanding = ""Probation""" & vbCrLf)
        rtbCode.AppendText("         End If" & vbCrLf)
        rtbCode.AppendText("     End If" & vbCrLf)
        rtbCode.AppendText(" End If" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" 'Output" & vbCrLf)
        rtbCode.AppendText(" lblStanding.Text = strStanding" & vbCrLf)

        sngGPA = CSng(nudGPA.Value)

        If sngGPA >= 3.5 Then
            strStanding = "Dean's List"
        Else
            If sngGPA >= 3.0 Then
                strStanding = "Scholarship"
            Else
                If sngGPA >= 2.0 Then
                    strStanding = "Good Standing"
                Else
                    ' The innermost Else takes everything below 2.0, so every path assigns
                    ' strStanding before it is shown.
                    strStanding = "Probation"
                End If
            End If
        End If

        lblStanding.Text = strStanding
    End Sub

    ''' <summary>
    ''' The first true condition wins, so the thresholds must be tested from highest to lowest.
    ''' Testing 2.0 first would label a 3.8 as Good Standing.
    ''' </summary>
    Private Sub btnElseIf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnElseIf.Click
        Dim sngGPA As Single
        Dim strStanding As String

        picFlowchart.Image = My.Resources.Resources.GPAThree

        rtbCode.Clear()
        rtbCode.AppendText(" 'Declarations" & vbCrLf)
        rtbCode.AppendText(" Dim sngGPA As Single" & vbCrLf)
        rtbCode.AppendText(" Dim strStanding As String" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" 'Input" & vbCrLf)
        rtbCode.AppendText(" sngGPA = nudGPA.Value" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" 'Processing" & vbCrLf)
        rtbCode.AppendText(" If sngGPA >= 3.5 Then" & vbCrLf)
        rtbCode.AppendText("     strStanding = ""Dean's List""" & vbCrLf)
        rtbCode.AppendText(" ElseIf sngGPA >= 3.0 Then" & vbCrLf)
        rtbCode.AppendText("     strStanding = ""Scholarship""" & vbCrLf)
        rtbCode.AppendText(" ElseIf sngGPA >= 2.0 Then" & vbCrLf)
        rtbCode.AppendText("     strStanding = ""Good Standing""" & vbCrLf)
        rtbCode.AppendText(" Else" & vbCrLf)
        rtbCode.AppendText("     strStanding = ""Probation""" & vbCrLf)
        rtbCode.AppendText(" End If" & vbCrLf & vbCrLf)
        rtbCode.AppendText(" 'Output" & vbCrLf)
        rtbCode.AppendText(" lblStanding.Text = strStanding" & vbCrLf)

        sngGPA = CSng(nudGPA.Value)

        If sngGPA >= 3.5 Then
            strStanding = "Dean's List"
        ElseIf sngGPA >= 3.0 Then
            strStanding = "Scholarship"
        ElseIf sngGPA >= 2.0 Then
            strStanding = "Good Standing"
        Else
            strStanding = "Probation"
        End If

        lblStanding.Text = strStanding
    End Sub

    ''' <summary>
    ''' End stops the whole application at once rather than just closing this form.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub
End Class
