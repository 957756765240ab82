''' <summary>
''' A Windows Forms window that shows how arguments pass to procedures: by value, by reference, and
''' a mix of the two. The demos use String, Integer, Short, Long and Byte values. Each Click handler
''' sets up local variables, calls a helper procedure and writes lines to rtbOut, so the text shows
''' whether the helper's assignments reached the caller's variables. Each MouseHover handler fills
''' rtbCode with a text listing of that button's code, and each MouseLeave handler clears it, so a
''' listing appears only while the pointer rests on its button. The two text boxes are the only
''' shared state, and each handler clears the box it writes before writing.
''' </summary>
Public Class frmPassingArgumentsToProcedures

#Region "ByVal String Variable"

    ''' <summary>
    ''' Shows a string passed by value. The literal is held in a local and handed to
    ''' PassStringByVal, which does all the output, so this handler writes nothing to rtbOut itself.
    ''' </summary>
    Private Sub btnByValString_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnByValString.Click
        'Send value to procedure
        Dim strPass As String = "Pass the sweet corn, please."

        'Calls PassStringByVal and passes a string to it
        PassStringByVal(strPass)
    End Sub

    ''' <summary>
    ''' Clears rtbOut itself because the caller does not. The text shown is only the passed string
    ''' followed by a line break.
    ''' </summary>
    Private Sub PassStringByVal(ByVal strReceive As String)
        'Accepts the string that was passed and displays it
        'String is passed by value
        rtbOut.Clear()
        ' strReceive is only read here, so in this case ByVal or ByRef would make no visible
        ' difference to the caller.
        rtbOut.AppendText(strReceive & vbNewLine)
    End Sub

    ''' <summary>
    ''' Fires once the pointer rests on the button. It builds a text listing of the click handler
    ''' and its helper so the user can read the code behind the output.
    ''' </summary>
    Private Sub btnByValString_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnByValString.MouseHover
        ' Clearing first keeps a repeated hover from stacking a second copy of the listing under
        ' the first.
        rtbCode.Clear()
        ' The leading space on each listing line gives a small margin. Doubled quotes inside these
        ' literals print as single quote marks, so string literals appear in the listing as they
        ' would in code.
        rtbCode.AppendText(" Private Sub btnByValString_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnByValString.Click" & vbNewLine)
        rtbCode.AppendText("     Dim strPass As String = ""Pass the sweet corn, please.""" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     'Calls PassStringByVal and passes a string to it" & vbNewLine)
        rtbCode.AppendText("     PassStringByVal(strPass)" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" End Sub" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" Private Sub PassStringByVal(ByVal strReceive As String)" & vbNewLine)
        rtbCode.AppendText("     'Accepts the string that was passed and displays it" & vbNewLine)
        rtbCode.AppendText("     'String is passed by value" & vbNewLine)
        rtbCode.AppendText("     rtbOut.Clear()" & vbNewLine)
        rtbCode.AppendText("     rtbOut.AppendText(strReceive & vbNewLine)" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" End Sub" & vbNewLine)
    End Sub

#End Region

#Region "ByVal Number Variable"

    ''' <summary>
    ''' 32768 is one more than the largest Short value (32767), so it needs the Integer type it is
    ''' declared with.
    ''' </summary>
    Private Sub btnByValNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnByValNumber.Click
        'Send value to procedure
        Dim intWidgets As Integer = 32768

        'Calls PassNumberByVal and passes a number to it
        PassNumberByVal(intWidgets)
    End Sub

    ''' <summary>
    ''' Clears rtbOut and writes a single sentence built from the received Integer.
    ''' </summary>
    Private Sub PassNumberByVal(ByVal intReceive As Integer)
        'Accepts the number that was passed and displays it
        'Number is passed by value
        rtbOut.Clear()
        ' The "n0" format adds group separators and no decimals, using the current culture. So
        ' 32768 shows as 32,768 where the comma is the group separator.
        rtbOut.AppendText("We shipped " & intReceive.ToString("n0") & " widgets yesterday." & vbNewLine)
    End Sub

    ''' <summary>
    ''' Builds the listing for the number button the same way as the string button's hover handler.
    ''' It clears rtbCode first so listings never accumulate.
    ''' </summary>
    Private Sub btnByValNumber_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnByValNumber.MouseHover
        rtbCode.Clear()
        rtbCode.AppendText(" Private Sub btnByValNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnByValNumber.Click" & vbNewLine)
        rtbCode.AppendText("     Dim intWidgets As Integer = 32768" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     'Calls PassStringByVal and passes a string to it" & vbNewLine)
        rtbCode.AppendText("     PassNumberByVal(intWidgets)" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" End Sub" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" Private Sub PassNumberByVal(ByVal intReceive As Integer)" & vbNewLine)
        rtbCode.AppendText("     'Accepts the string that was passed and displays it" & vbNewLine)
        rtbCode.AppendText("     'String is passed by value" & vbNewLine)
        rtbCode.AppendText("     rtbOut.Clear()" & vbNewLine)
        ' Doubled quotes inside the literal print as single quotes, so the listing shows the "n0"
        ' format string and the sentence pieces as they look in code.
        rtbCode.AppendText("     rtbOut.AppendText(""We shipped "" & intReceive.ToString(""n0"") & "" widgets yesterday."" & vbNewLine)" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" End Sub" & vbNewLine)
    End Sub

    ''' <summary>
    ''' Paired with the hover handler: removing the listing when the pointer leaves keeps rtbCode
    ''' blank unless a button is being hovered.
    ''' </summary>
    Private Sub btnByValString_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnByValString.MouseLeave
        rtbCode.Clear()
    End Sub

    ''' <summary>
    ''' Without this, the number listing would stay on screen until another button is hovered.
    ''' </summary>
    Private Sub btnByValNumber_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnByValNumber.MouseLeave
        rtbCode.Clear()
    End Sub

#End Region

#Region "ByVal String and Number Variables"

    ''' <summary>
    ''' Passes a String and a Short together by value. The helper's second parameter is an Integer,
    ''' so the Short widens to Integer on the call.
    ''' </summary>
    Private Sub btnByValBoth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnByValBoth.Click
        'Send values to procedure
        Dim strColor As String = "black"
        Dim shoNumOrdered As Short = 3

        'Calls Procedure and passes a string and a number to it
        PassNumberAndStringByVal(strColor, shoNumOrdered)
    End Sub

    ''' <summary>
    ''' Receives copies of the color and quantity. With "black" and 3, the output reads "3 pairs of
    ''' black socks were ordered."
    ''' </summary>
    Private Sub PassNumberAndStringByVal(ByVal strColor As String, ByVal shoQuantity As Integer)
        'Accepts the string and number that were passed and displays them
        'Both were passed by value
        rtbOut.Clear()
        ' Plain ToString with no format gives the bare digits, so no group separator appears here,
        ' unlike the "n0" outputs elsewhere.
        rtbOut.AppendText(shoQuantity.ToString & " pairs of " & strColor & " socks were ordered." & vbNewLine)
    End Sub

    ''' <summary>
    ''' Fills rtbCode with the listing for the combined by-value button, replacing any earlier
    ''' listing.
    ''' </summary>
    Private Sub btnByValBoth_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnByValBoth.MouseHover
        rtbCode.Clear()
        rtbCode.AppendText(" Private Sub btnByValBoth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnByValBoth.Click" & vbNewLine)
        rtbCode.AppendText("     Dim strColor As String = ""black""" & vbNewLine)
        rtbCode.AppendText("     Dim shoNumOrdered As Short = 3" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     'Calls Procedure and passes a string and a number to it" & vbNewLine)
        rtbCode.AppendText("     PassNumberAndStringByVal(strColor, shoNumOrdered)" & vbNewLine)
        rtbCode.AppendText(" End Sub" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" Private Sub PassNumberAndStringByVal(ByVal strColor As String, ByVal shoQuantity As Short)" & vbNewLine)
        rtbCode.AppendText("     'Accepts the string and number that were passed and displays them" & vbNewLine)
        rtbCode.AppendText("     'Both were passed by value" & vbNewLine)
        rtbCode.AppendText("     rtbOut.Clear()" & vbNewLine)
        rtbCode.AppendText("     rtbOut.AppendText(shoQuantity.ToString & "" pairs of "" & strColor & "" socks were ordered."" & vbNewLine)" & vbNewLine)
        rtbCode.AppendText(" End Sub" & vbNewLine)
    End Sub

    ''' <summary>
    ''' Clears the combined by-value listing when the pointer leaves.
    ''' </summary>
    Private Sub btnByValBoth_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnByValBoth.MouseLeave
        rtbCode.Clear()
    End Sub

#End Region

#Region "By Reference String Variable"

    ''' <summary>
    ''' Shows ByRef with a string. Unlike the ByVal handlers, this one clears rtbOut itself, so the
    ''' lines written before, inside and after the call all stay visible.
    ''' </summary>
    Private Sub btnByRefString_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnByRefString.Click
        'Send a value to a procedure and rvceive a value back
        Dim strPassed As String = "This"
        ' Must run before the call. PassByRefString only appends, so clearing here rather than in
        ' the helper keeps the "was passed" line on screen.
        rtbOut.Clear()
        rtbOut.AppendText(strPassed & " was passed." & vbNewLine)
        ' strPassed is passed ByRef, so the helper's assignment replaces this local's value.
        ' "This" goes in and "That" comes back.
        PassByRefString(strPassed)
        ' Reads the local after the call to show the change. The full output is "This was
        ' passed.", "This was received.", "That was returned."
        rtbOut.AppendText(strPassed & " was returned." & vbNewLine)
    End Sub

    ''' <summary>
    ''' Appends rather than clearing, relying on the caller having already cleared rtbOut. The
    ''' assignment at the end changes the caller's variable because the parameter is ByRef.
    ''' </summary>
    Private Sub PassByRefString(ByRef strReceived As String)
        'Display value passed
        rtbOut.AppendText(strReceived & " was received." & vbNewLine)

        'Change the value. When the procedure ends, this value willbe passed back
        strReceived = "That"
    End Sub

    ''' <summary>
    ''' Builds the listing for the ByRef string button. Comment lines are included as plain text in
    ''' the listing.
    ''' </summary>
    Private Sub btnByRefString_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnByRefString.MouseHover
        rtbCode.Clear()
        rtbCode.AppendText(" Private Sub btnByRefString_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnByRefString.Click" & vbNewLine)
        rtbCode.AppendText("     Dim strPassed As String = ""This""" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     'Display the value passed" & vbNewLine)
        rtbCode.AppendText("     rtbOut.AppendText(strPassed & "" was passed."" & vbNewLine)" & vbNewLine)
        rtbCode.AppendText("     'Pass the value" & vbNewLine)
        rtbCode.AppendText("     PassByRefString(strPassed)" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     'Display the value returned" & vbNewLine)
        rtbCode.AppendText("     rtbOut.AppendText(strPassed & "" was returned."" & vbNewLine)" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" End Sub" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" Private Sub PassByRefString(ByRef strReceived As String)" & vbNewLine)
        rtbCode.AppendText("     'Display the value received" & vbNewLine)
        rtbCode.AppendText("     rtbOut.Clear(" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     rtbOut.AppendText(strReceived & "" was received."" & vbNewLine)" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     'Change the value" & vbNewLine)
        rtbCode.AppendText("     strReceived = ""That""" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" End Sub" & vbNewLine)
    End Sub

    ''' <summary>
    ''' Clears the ByRef string listing when the pointer leaves.
    ''' </summary>
    Private Sub btnByRefString_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnByRefString.MouseLeave
        rtbCode.Clear()
    End Sub

#End Region

#Region "By Reference Number Variable"

    ''' <summary>
    ''' Shows ByRef with an Integer. It prints the starting value, lets the helper print and change
    ''' it, then prints the changed value from the same local.
    ''' </summary>
    Private Sub btnByRefNumber_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnByRefNumber.Click
        'Send a value to a procedure and receive a value back
        Dim intPop As Integer = 16384

        ' Cleared here because PassNumberByRef only appends its line.
        rtbOut.Clear()
        rtbOut.AppendText("The population is " & intPop.ToString("n0") & "." & vbNewLine)
        ' After this call intPop holds 16402. With "n0" grouping, the three lines read 16,384,
        ' 16,384 and 16,402.
        PassNumberByRef(intPop)
        ' Same sentence as before the call, so the only difference on screen is the number.
        rtbOut.AppendText("The population is " & intPop.ToString("n0") & "." & vbNewLine)
    End Sub

    ''' <summary>
    ''' Prints the value it received, then assigns a new one. The caller sees the new value because
    ''' the parameter is ByRef.
    ''' </summary>
    Private Sub PassNumberByRef(ByRef intReceive As Integer)
        'Display the value passed
        rtbOut.AppendText("The population is " & intReceive.ToString("n0") & "." & vbNewLine)

        'Change the value
        intReceive = 16402
    End Sub

    ''' <summary>
    ''' Builds the listing for the ByRef number button, rebuilt from scratch on each hover.
    ''' </summary>
    Private Sub btnByRefNumber_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnByRefNumber.MouseHover
        rtbCode.Clear()
        rtbCode.AppendText(" Private Sub btnByRefNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnByRefNumber.Click" & vbNewLine)
        rtbCode.AppendText("     Dim intPop As Integer = 16384" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     rtbOut.Clear()" & vbNewLine)
        rtbCode.AppendText("     rtbOut.AppendText(""The population is "" & intPop.ToString(""n0"") & ""."" & vbNewLine)" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     'Calls PassNumberByRef and passes a number to it" & vbNewLine)
        rtbCode.AppendText("     PassNumberByRef(intPop)" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     'Display the value returned" & vbNewLine)
        rtbCode.AppendText("     rtbOut.AppendText(""The population is "" & intPop.ToString(""n0"") & ""."" & vbNewLine)" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" End Sub" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" Private Sub PassNumberByRef(ByRef intReceive As Integer)" & vbNewLine)
        rtbCode.AppendText("     'Accepts the number that was passed and displays it" & vbNewLine)
        rtbCode.AppendText("     'Number is passed by reference" & vbNewLine)
        rtbCode.AppendText("     rtbOut.AppendText(""The population is "" & intReceive.ToString(""n0"") & ""."" & vbNewLine)" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     'Change the value" & vbNewLine)
        rtbCode.AppendText("     intReceive = 16402" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" End Sub" & vbNewLine)
    End Sub

    ''' <summary>
    ''' Clears the ByRef number listing when the pointer leaves.
    ''' </summary>
    Private Sub btnByRefNumber_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnByRefNumber.MouseLeave
        rtbCode.Clear()
    End Sub

#End Region

#Region "By Reference String and Number Variable"

    ''' <summary>
    ''' Shows ByRef with a String and a Long. The values are printed, changed by the helper, and
    ''' printed again from the same locals.
    ''' </summary>
    Private Sub btnByRefBoth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnByRefBoth.Click
        'Send values to a procedure and receive values back
        Dim strLocation As String = "USA"
        ' 60000000 fits in Integer as well as Long. This matters because the helper's number
        ' parameter is Integer.
        Dim lngComputers As Long = 60000000
        rtbOut.Clear()
        rtbOut.AppendText("There are " & lngComputers.ToString("n0") & " computers in the " & strLocation & "." & vbNewLine)
        ' The Long argument goes to a ByRef Integer parameter. VB converts it into a temporary
        ' Integer, passes that, and copies the result back into lngComputers after the call;
        ' strLocation is passed directly.
        PassNumberAndStringByRef(strLocation, lngComputers)
        ' After the call this line reads "There are 100,000,000 computers in the world."
        rtbOut.AppendText("There are " & lngComputers.ToString("n0") & " computers in the " & strLocation & "." & vbNewLine)
    End Sub

    ''' <summary>
    ''' Prints the incoming values, then overwrites both. The caller sees both new values because
    ''' both parameters are ByRef.
    ''' </summary>
    Private Sub PassNumberAndStringByRef(ByRef strLocale As String, ByRef lngNum As Integer)
        'Accepts the string and number that were passed and displays them
        'Both were passed by reference
        rtbOut.AppendText("There are " & lngNum.ToString("n0") & " computers in the " & strLocale & "." & vbNewLine)

        'Update values
        lngNum = 100000000
        strLocale = "world"
    End Sub

    ''' <summary>
    ''' Builds the listing for the combined ByRef button, replacing any earlier listing.
    ''' </summary>
    Private Sub btnByRefBoth_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnByRefBoth.MouseHover
        rtbCode.Clear()
        rtbCode.AppendText(" Private Sub btnByRefBoth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnByRefBoth.Click" & vbNewLine)
        rtbCode.AppendText("     Dim strLocation As String = ""USA""" & vbNewLine)
        rtbCode.AppendText("     Dim lngComputers As Long = 60000000" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     rtbOut.Clear()" & vbNewLine)
        rtbCode.AppendText("     rtbOut.AppendText(""There are "" & lngComputers.ToString(""n0"") & "" computers in the "" & strLocation & "".""& vbNewLine)" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     PassNumberAndStringByRef(strLocation, lngComputers)" & vbNewLine)
        rtbCode.AppendText("     rtbOut.AppendText(""There are "" & lngComputers.ToString(""n0"") & "" computers in the "" & strLocation & "".""& vbNewLine)" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" End Sub" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" Private Sub PassNumberAndStringByRef(ByRef strLocale As String, ByRef lngNum As Long)" & vbNewLine)
        rtbCode.AppendText("     'Accepts the string and number that were passed and displays them" & vbNewLine)
        rtbCode.AppendText("     'Both were passed by reference" & vbNewLine)
        rtbCode.AppendText("     rtbOut.AppendText(""There are "" & lngNum.ToString(""n0"") & "" computers in the "" & strLocale & "".""& vbNewLine)" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     'Update values" & vbNewLine)
        rtbCode.AppendText("     lngNum = 100000000" & vbNewLine)
        rtbCode.AppendText("     strLocale = ""world""" & vbNewLine)
        rtbCode.AppendText(" End Sub" & vbNewLine)
    End Sub


    ''' <summary>
    ''' Clears the combined ByRef listing when the pointer leaves.
    ''' </summary>
    Private Sub btnByRefBoth_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnByRefBoth.MouseLeave
        rtbCode.Clear()
    End Sub

#End Region

#Region "Mixed Type String Variable"

    ''' <summary>
    ''' Shows mixed passing with two strings, one ByVal and one ByRef, so the output shows only the
    ''' second variable changing.
    ''' </summary>
    Private Sub btnMixedString_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMixedString.Click
        'Send a value to a procedure and receive a value back
        Dim strSame As String = "black"
        Dim strChanges As String = "white"
        rtbOut.Clear()
        ' The first line reads "We started with black and white."
        rtbOut.AppendText("We started with " & strSame & " and " & strChanges & "." & vbNewLine)
        ' strSame goes to the ByVal parameter and strChanges to the ByRef one. After the call
        ' strSame is still "black" and strChanges is "blue", giving "We end up with black and
        ' blue."
        PassedMixedStrings(strSame, strChanges)
        rtbOut.AppendText("We end up with " & strSame & " and " & strChanges & "." & vbNewLine)
    End Sub

    ''' <summary>
    ''' Both assignments run, but only strNewColor is tied to the caller's variable. "gray" lives
    ''' only inside this procedure and is discarded when it ends.
    ''' </summary>
    Private Sub PassedMixedStrings(ByVal strSameColor As String, ByRef strNewColor As String)
        'Display values passed
        rtbOut.AppendText("It's as clear as " & strSameColor & " and " & strNewColor & "." & vbNewLine)

        'Change values
        'strSameColor doesn't qet passed back, but strNewColor does
        strSameColor = "gray"
        strNewColor = "blue"
    End Sub

    ''' <summary>
    ''' Builds the listing for the mixed string button. Its final line has no trailing line break,
    ''' unlike most other listings.
    ''' </summary>
    Private Sub btnMixedString_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMixedString.MouseHover
        rtbCode.Clear()
        rtbCode.AppendText(" Private Sub btnMixedString_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMixedString.Click" & vbNewLine)
        rtbCode.AppendText("     Dim strSame As String = ""black""" & vbNewLine)
        rtbCode.AppendText("     Dim strChanges As String = ""white""" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     'Display the values passed" & vbNewLine)
        rtbCode.AppendText("     rtbOut.Clear()" & vbNewLine)
        rtbCode.AppendText("     rtbOut.AppendText(""We started with "" & strSame & "" and ""& strChanges & "".""& vbNewLine)" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     'Call procedure with mixed arguments" & vbNewLine)
        rtbCode.AppendText("     PassedMixedStrings(strSame, strChanges)" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     'Display the end results" & vbNewLine)
        rtbCode.AppendText("     rtbOut.AppendText(""We end up with "" & strSame & "" and ""& strChanges & "".""& vbNewLine)" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" End Sub" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" Private Sub PassedMixedStrings(ByVal strSameColor As String, ByRef strNewColor As String)" & vbNewLine)
        rtbCode.AppendText("     'Display the values passed" & vbNewLine)
        rtbCode.AppendText("     rtbOut.AppendText(""It's as clear as "" & strSameColor & "" and "" & strNewColor & ""."" & vbNewLine)" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     'Change values" & vbNewLine)
        rtbCode.AppendText("     'strSameColor doesn't get passed back, but strNewColor does" & vbNewLine)
        rtbCode.AppendText("     strSameColor = ""gray""" & vbNewLine)
        rtbCode.AppendText("     strNewColor = ""blue""" & vbNewLine)
        rtbCode.AppendText(" End Sub")
    End Sub

    ''' <summary>
    ''' Clears the mixed string listing when the pointer leaves.
    ''' </summary>
    Private Sub btnMixedString_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMixedString.MouseLeave
        rtbCode.Clear()
    End Sub

#End Region

#Region "Mixed Number Type Variable"

    ''' <summary>
    ''' Shows mixed passing with Byte values, the same pattern as the mixed string demo but with
    ''' numbers.
    ''' </summary>
    Private Sub btnMixedNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMixedNumber.Click
        'Send a value to a procedure and receive a value back
        Dim bytFirst As Byte = 3
        Dim bytSecond As Byte = 5
        rtbOut.Clear()
        rtbOut.AppendText(bytFirst.ToString & " and " & bytSecond.ToString & " were passed." & vbNewLine)
        ' bytFirst goes ByVal and bytSecond ByRef. With 3 and 5 in, the lines read "3 and 5 were
        ' passed.", "3 and 5 were received." and "3 and 8 when returned."
        PassedMixedNumbers(bytFirst, bytSecond)
        rtbOut.AppendText(bytFirst.ToString & " and " & bytSecond.ToString & " when returned." & vbNewLine)
    End Sub

    ''' <summary>
    ''' Assigns 6 and 8, both inside Byte's 0 to 255 range. Only the 8 reaches the caller, since
    ''' bytCantReturn is a local copy.
    ''' </summary>
    Private Sub PassedMixedNumbers(ByVal bytCantReturn As Byte, ByRef bytCanReturn As Byte)
        'Display the values received
        rtbOut.AppendText(bytCantReturn.ToString & " and " & bytCanReturn.ToString & " were received." & vbNewLine)

        'Change values
        bytCantReturn = 6
        bytCanReturn = 8
    End Sub

    ''' <summary>
    ''' Builds the listing for the mixed number button, clearing rtbCode first.
    ''' </summary>
    Private Sub btnMixedNumber_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMixedNumber.MouseHover
        rtbCode.Clear()
        rtbCode.AppendText(" Private Sub btnMixedNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMixedNumber.Click" & vbNewLine)
        rtbCode.AppendText("     Dim bytFirst As Byte = 3" & vbNewLine)
        rtbCode.AppendText("     Dim bytSecond As Byte = 5" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     'Display the values passed" & vbNewLine)
        rtbCode.AppendText("     rtbOut.Clear()" & vbNewLine)
        rtbCode.AppendText("     rtbOut.AppendText(bytFirst.ToString & "" and "" & bytSecond.ToString & "" were passed."" & vbNewLine)" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     'Pass the values" & vbNewLine)
        rtbCode.AppendText("     PassedMixedNumbers(bytFirst, bytSecond)" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     'Display the value returned" & vbNewLine)
        rtbCode.AppendText("     rtbOut.AppendText(bytFirst.ToString & "" and "" & bytSecond.ToString & "" when returned."" & vbNewLine)" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" End Sub" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" Private Sub PassedMixedNumbers(ByVal bytCantReturn As Byte, ByRef bytCanReturn As Byte)" & vbNewLine)
        rtbCode.AppendText("     'Display the values received" & vbNewLine)
        rtbCode.AppendText("     rtbOut.AppendText(bytCantReturn.ToString & "" and "" & bytCanReturn.ToString & "" were received."" & vbNewLine)" & vbNewLine & vbNewLine)
        rtbCode.AppendText("     'Change the values" & vbNewLine)
        rtbCode.AppendText("     bytCantReturn = 6" & vbNewLine)
        rtbCode.AppendText("     bytCanReturn = 8" & vbNewLine & vbNewLine)
        rtbCode.AppendText(" End Sub")
    End Sub

    ''' <summary>
    ''' Clears the mixed number listing when the pointer leaves.
    ''' </summary>
    Private Sub btnMixedNumber_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMixedNumber.MouseLeave
        rtbCode.Clear()
    End Sub

#End Region

    ''' <summary>
    ''' End stops the whole program at once, instead of only closing this form.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub

    ''' <summary>
    ''' Shows the short listing for the Exit button while the pointer rests on it.
    ''' </summary>
    Private Sub btnExit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.MouseHover
        rtbCode.Clear()
        rtbCode.AppendText(" Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click" & vbNewLine)
        rtbCode.AppendText("     End" & vbNewLine)
        rtbCode.AppendText(" End Sub" & vbNewLine)
    End Sub

    ''' <summary>
    ''' Clears the Exit listing when the pointer leaves.
    ''' </summary>
    Private Sub btnExit_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.MouseLeave
        rtbCode.Clear()
    End Sub
End Class
