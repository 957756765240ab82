''' <summary>
''' Demonstrates basic string operations on a Windows form, with each operation handled by a pair of
''' event handlers. The Click handler computes a string from constants or from the txtName text box
''' and writes it to that operation's own label. The matching MouseHover handler clears the shared
''' rtbCode box and fills it with a text copy of the Click handler's code. Because each hover
''' handler clears rtbCode before appending, only the last hovered button's listing is visible. The
''' listings are literal text, so any change to a Click handler must also be made by hand in its
''' hover handler.
''' </summary>
Public Class frmControllingStrings

    'all caps
    Private Sub btnAllCaps_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnAllCaps.Click

        'declare variables
        Const strShout As String = "Stop Shouting!"
        ' ToUpper changes only letters, so the label shows "STOP SHOUTING!" with the space and
        ' punctuation unchanged.
        Dim strAllCaps As String

        'convert to uppercase
        strAllCaps = strShout.ToUpper

        'displays all caps version
        lblAllCaps.Text = strAllCaps
    End Sub

    ''' <summary>
    ''' MouseHover fires once the pointer rests over the button, not as soon as it enters, so the
    ''' listing appears after a short pause.
    ''' </summary>
    Private Sub btnAllCaps_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles btnAllCaps.MouseHover
        'displays code
        rtbCode.Clear()
        ' Each line of the listing ends in vbCrLf so the next AppendText starts on a new line; a
        ' doubled vbCrLf leaves a blank line between the declarations, the work and the output.
        rtbCode.AppendText("'Converts text to ALL CAPS" & vbCrLf)
        ' Doubled quotes inside the literal produce one quote character, so rtbCode shows the
        ' constant exactly as it is declared in code.
        rtbCode.AppendText("Const strShout As String = ""Stop Shouting!""" & vbCrLf)
        rtbCode.AppendText("Dim strAllCaps As String" & vbCrLf & vbCrLf)
        rtbCode.AppendText("strAllCaps = strShout.ToUpper" & vbCrLf & vbCrLf)
        rtbCode.AppendText("lblAllCaps.Text = strAllCaps" & vbCrLf)
    End Sub


    'no caps
    Private Sub btnNoCaps_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles btnNoCaps.Click

        'declare variables
        Const strAuthor As String = "E. E. Cummings"
        ' ToLower turns "E. E. Cummings" into "e. e. cummings", leaving periods and spaces as they
        ' are.
        Dim strNoCaps As String

        'convert text to lowercase
        strNoCaps = strAuthor.ToLower

        'display lower case text
        lblNoCaps.Text = strNoCaps
    End Sub

    Private Sub btnNoCaps_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles btnNoCaps.MouseHover
        'display code
        rtbCode.Clear()
        rtbCode.AppendText("'Converts text to no caps" & vbCrLf)
        rtbCode.AppendText("Const strAuthor As String = ""E. E. Cummings""" & vbCrLf)
        rtbCode.AppendText("Dim strNoCaps As String" & vbCrLf & vbCrLf)
        rtbCode.AppendText("strNoCaps = strAuthor.ToLower" & vbCrLf & vbCrLf)
        rtbCode.AppendText("lblNoCaps.Text = strNoCaps" & vbCrLf)
    End Sub


    'concatenation without spaces
    Private Sub btnConcat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConcat.Click
        'declare variables
        Const strPeas As String = "Peas"
        ' With no spaces in any of the three parts, the & join below yields "PeasandCarrots".
        Const strAnd As String = "and"
        Const strCarrots As String = "Carrots"
        Dim strConcat As String

        'concatenate strings
        strConcat = strPeas & strAnd & strCarrots

        'displays strings
        lblConcat.Text = strConcat
    End Sub

    Private Sub btnConcat_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConcat.MouseHover
        'displays code
        rtbCode.Clear()
        rtbCode.AppendText("'Concatenates strings using &" & vbCrLf)
        rtbCode.AppendText("Const strPeas As String = ""Peas""" & vbCrLf)
        rtbCode.AppendText("Const strAnd As String = ""and""" & vbCrLf)
        rtbCode.AppendText("Const strCarrots As String = ""Carrots""" & vbCrLf)
        rtbCode.AppendText("Dim strConcat As String" & vbCrLf & vbCrLf)
        rtbCode.AppendText("strConcat = strPeas & strAnd & strCarrots" & vbCrLf & vbCrLf)
        ' This last line has no trailing vbCrLf, so the rtbCode text ends right after it.
        rtbCode.AppendText("lblConcat.Text = strConcat")
    End Sub


    'concatenation with spaces
    Private Sub btnWithSpaces_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles btnWithSpaces.Click

        'declare variables
        Const strPeas As String = "Peas"
        ' The spaces on both sides of "and" are what separate the words, giving "Peas and
        ' Carrots".
        Const strAnd As String = " and "
        Const strCarrots As String = "Carrots"
        Dim strConcat As String

        'concatenate strings
        strConcat = strPeas & strAnd & strCarrots

        'displays strings
        lblWithSpaces.Text = strConcat
    End Sub

    Private Sub btnWithSpaces_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles btnWithSpaces.MouseHover
        'displays code
        rtbCode.Clear()
        rtbCode.AppendText("'Concatenates strings using &" & vbCrLf)
        rtbCode.AppendText("'Spaces added before and after the and" & vbCrLf)
        rtbCode.AppendText("Const strPeas As String = ""Peas""" & vbCrLf)
        ' The inner doubled quotes show the leading and trailing spaces of the constant inside
        ' visible quotes in the listing.
        rtbCode.AppendText("Const strAnd As String = "" and """ & vbCrLf)
        rtbCode.AppendText("Const strCarrots As String = ""Carrots""" & vbCrLf)
        rtbCode.AppendText("Dim strConcat As String" & vbCrLf & vbCrLf)
        rtbCode.AppendText("strConcat = strPeas & strAnd & strCarrots" & vbCrLf & vbCrLf)
        rtbCode.AppendText("lblWithSpaces.Text = strConcat")
    End Sub


    'length
    Private Sub btnLength_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles btnLength.Click

        'declare variables
        Dim strName As String
        ' A Byte holds only 0 to 255, and the Integer from Length is converted into it, so an
        ' empty text box gives 0 and text longer than 255 characters fails with an overflow.
        ' Length counts every character, including spaces.
        Dim bytLength As Byte

        'get the name
        strName = txtName.Text

        'finds length of name
        bytLength = strName.Length

        'displays length of name
        lblLength.Text = bytLength.ToString
    End Sub

    Private Sub btnLength_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles btnLength.MouseHover
        'displays code
        rtbCode.Clear()
        rtbCode.AppendText("'Finds the length of your name" & vbCrLf)
        rtbCode.AppendText("Dim strName As String" & vbCrLf)
        rtbCode.AppendText("Dim bytLength As Byte" & vbCrLf & vbCrLf)
        rtbCode.AppendText("strName = txtName.Text" & vbCrLf)
        rtbCode.AppendText("bytLength = strName.Length" & vbCrLf & vbCrLf)
        rtbCode.AppendText("lblLength.Text = bytLength.ToString" & vbCrLf)
    End Sub


    'proper case
    Private Sub btnProper_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles btnProper.Click

        'declare variables
        Const strGeorge As String = "mr. george boole"
        ' StrConv with ProperCase capitalises the first letter of each word, so "mr. george boole"
        ' becomes "Mr. George Boole".
        Dim strProper As String

        'convert to proper case
        strProper = StrConv(strGeorge, VbStrConv.ProperCase)

        'display proper cased string
        lblProper.Text = strProper
    End Sub

    Private Sub btnProper_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles btnProper.MouseHover
        'displays code
        rtbCode.Clear()
        rtbCode.AppendText("'Converts the string to proper case" & vbCrLf)
        rtbCode.AppendText("Const strGeorge As String = ""mr. george boole""" & vbCrLf)
        rtbCode.AppendText("Dim strProper As String" & vbCrLf)
        rtbCode.AppendText("strProper = StrConv(strGeorge, VbStrConv.ProperCase)" & vbCrLf & vbCrLf)
        rtbCode.AppendText("lblProper.Text = strProper" & vbCrLf)
    End Sub

    'end
    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles btnExit.Click
        End
    End Sub

    ''' <summary>
    ''' The listing shows the single End statement the Click handler runs; End stops the whole
    ''' program at once rather than closing just this form.
    ''' </summary>
    Private Sub btnExit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles btnExit.MouseHover
        'displays code
        rtbCode.Clear()
        rtbCode.AppendText("'Ends the program" & vbCrLf & vbCrLf)
        rtbCode.AppendText("End" & vbCrLf)
    End Sub

End Class
