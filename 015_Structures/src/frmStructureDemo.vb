''' <summary>
''' Keeps five employee records in a form-level array. The Load button fills in their names, pay
''' rates and hours, and the Pay button computes each gross pay and writes an aligned table into the
''' rich text box. Load and Pay share only that array, so Pay gives meaningful figures only after
''' Load has run.
''' </summary>
Public Class frmStructureDemo

    ' *****************************************
    ' ****** Structure declaration *************
    ' *****************************************
    Structure sEmployee
        Dim strLast As String
        Dim strFirst As String
        Dim decPayRate As Decimal
        Dim sngHours As Single
        ''' <summary>
        ''' Load never sets this field; only the Pay handler assigns it.
        ''' </summary>
        Dim sngGross As Single
    End Structure

    ' *****************************************
    ' ****** Structure variable declaration ***
    ' *****************************************
    Dim Employee(4) As sEmployee

    ''' <summary>
    ''' Each click writes the same five slots again, so repeated clicks reset them to these values.
    ''' </summary>
    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click

        ' *****************************************
        ' ****** Fill sEmployee Structure *********
        ' *****************************************
        Employee(0).strFirst = "Anne"
        Employee(0).strLast = "Arkey"
        ' The D suffix makes the literal a Decimal, matching decPayRate.
        Employee(0).decPayRate = 7.5D
        Employee(0).sngHours = 40

        Employee(1).strFirst = "Kay"
        Employee(1).strLast = "Oas"
        Employee(1).decPayRate = 8
        Employee(1).sngHours = 32

        Employee(2).strFirst = "Sarah"
        Employee(2).strLast = "Nade"
        Employee(2).decPayRate = 7
        Employee(2).sngHours = 30

        Employee(3).strFirst = "Rane"
        Employee(3).strLast = "Gage"
        Employee(3).decPayRate = 7.25D
        Employee(3).sngHours = 40

        Employee(4).strFirst = "Bob"
        Employee(4).strLast = "Sledd"
        Employee(4).decPayRate = 8
        Employee(4).sngHours = 40
    End Sub

    ''' <summary>
    ''' End stops the process at once, skipping the normal form-closing events.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub

    ''' <summary>
    ''' Before Load the names are Nothing and are shown blank, with zero hours, rate and gross.
    ''' Gross is recomputed on every click.
    ''' </summary>
    Private Sub btnPay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPay.Click
        Dim strOutput As String
        ' The loop runs from 0 to 4, the bounds of Employee(4), which holds five elements.
        Dim intCounter As Integer
        ' Clearing first makes each click replace the earlier table instead of adding to it.
        rtbOut.Clear()

        ' *****************************************
        ' ****** Output Title *********************
        ' *****************************************
        rtbOut.AppendText("Name          Hours Rate   Gross" & vbNewLine)

        ' *****************************************
        ' ****** Structure Loop *******************
        ' *****************************************
        For intCounter = 0 To 4
            ' Single times Decimal yields a Single, which is what sngGross holds; for example 40
            ' hours * 7.5 = 300.
            Employee(intCounter).sngGross = Employee(intCounter).sngHours * Employee(intCounter).decPayRate
            ' The widths 6, 7, 5, 6 and 10 line the columns up under the title. PadRight and
            ' PadLeft never truncate, so a longer value pushes the later columns right. Currency
            ' uses the current culture's format.
            strOutput = If(Employee(intCounter).strFirst, "").PadRight(6) & If(Employee(intCounter).strLast, "").PadRight(7) & _
            Employee(intCounter).sngHours.ToString("n1").PadLeft(5) & Employee(intCounter).decPayRate.ToString("c").PadLeft(6) & _
            Employee(intCounter).sngGross.ToString("c").PadLeft(10)
            rtbOut.AppendText(strOutput & vbNewLine)
        Next intCounter
    End Sub
End Class
