''' <summary>
''' Keeps one student's three scores and derives a weighted percent and a letter grade from them.
''' CalcGrade is the only code that changes the percent, and it always ends by calling
''' CalcLetterGrade; Grade is NA until then.
''' </summary>
Class StudentGrade

  'student grade
    Dim mMidterm As Short
    Dim mFinal As Short
    Dim mPaper As Short
    Dim mPercent As Single
    Dim mGrade As String = "NA"

    Public WriteOnly Property Midterm() As Short
        Set(ByVal Value As Short)
            mMidterm = Value
        End Set
    End Property
    Public WriteOnly Property Final As Short
        Set(ByVal Value As Short)
            mFinal = Value
        End Set
    End Property
    Public WriteOnly Property Paper As Short
        Set(value As Short)
            mPaper = value
        End Set
    End Property

    Public ReadOnly Property Percent() As Single
        Get
            Return mPercent
        End Get
    End Property

    Public ReadOnly Property Grade() As String
        Get
            Return mGrade
        End Get
    End Property

    Public Sub CalcGrade(ByVal midterm As Short,
                         ByVal paper As Short, ByVal final As Short)


        ' A negative score leaves the stored scores and percent unchanged, but the letter is still
        ' recomputed from the old percent.
        If midterm >= 0 And paper >= 0 And final >= 0 Then

            mMidterm = midterm
            mPaper = paper
            mFinal = final
            ' The weights are 20/30/50, so scores 80, 90 and 70 give 16 + 27 + 35 = 78.
            mPercent = midterm * 0.2 + paper * 0.3 + final * 0.5
        End If

        CalcLetterGrade()

    End Sub

    Private Sub CalcLetterGrade()             'determine grade from score

        ' The first matching case wins, so exactly 90 gets A and exactly 80 gets B, and a percent
        ' above 100 falls to NA.
        Select Case Percent
            Case 90 To 100
                mGrade = "A"
            Case 80 To 90
                mGrade = "B"
            Case 70 To 80
                mGrade = "C"
            Case 60 To 70
                mGrade = "D"
            Case 0 To 60
                mGrade = "F"
            Case Else
                mGrade = "NA"


        End Select

    End Sub

End Class
