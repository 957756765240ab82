Imports System.Reflection
Imports Xunit

' The forms share one screen and one message queue.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the parts' real forms: raises a control's events as Windows Forms does, answers the
''' dialogs that a click opens, and reads what a form shows on the screen.
''' </summary>
Module FormDriver

    ''' <summary>Raises the named event of the control or timer through its protected On... method.</summary>
    Sub Raise(target As Object, eventName As String, e As EventArgs)
        target.GetType().GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public,
                                   Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' Runs the action while a timer answers each dialog that it opens, one answer a dialog: the
    ''' dialog's button whose text is the answer is clicked; otherwise the answer's parts between
    ''' "|" go to its fields from the top left, an empty part leaving its field (its list boxes where
    ''' it has them, as a font dialog's name, style and size; else its text boxes and editable combo
    ''' boxes, as an input box's answer or a file dialog's file name),
    ''' and its OK, Open or Save button is clicked; "" clicks its first button. Returns what each
    ''' dialog showed, as "title|text".
    ''' </summary>
    Function Answering(action As Action, ParamArray answers() As String) As List(Of String)
        Dim shown As New List(Of String)
        Dim known As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim seen As New HashSet(Of Form)
        Dim answered As New Dictionary(Of Form, Date)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ' A dialog that its answer left open is closed after a while, so the test fails instead of hanging.
                For Each stuck As Form In answered.Keys.Where(Function(d) d.Visible AndAlso Date.Now > answered(d).AddSeconds(5)).ToList()
                    answered.Remove(stuck)
                    stuck.Close()
                Next
                For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If known.Contains(dialog) OrElse Not dialog.Visible Then Continue For
                    ' A dialog is answered on the tick after it shows, once it has filled in its fields.
                    If seen.Add(dialog) Then Continue For
                    known.Add(dialog)
                    Dim answer As String = If(shown.Count < answers.Length, answers(shown.Count), Nothing)
                    Dim controls As List(Of Control) = AllControls(dialog)
                    Dim field As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                    Dim text As String = If(field IsNot Nothing, CStr(field.GetValue(dialog)),
                                            String.Join("|", controls.OfType(Of Label).Select(Function(l) l.Text)))
                    shown.Add(dialog.Text & "|" & text)
                    If answer Is Nothing Then dialog.Close() : Continue For
                    Dim buttons As List(Of Button) = controls.OfType(Of Button).ToList()
                    Dim target As Button = If(answer = "", buttons.First(), buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = answer))
                    If target Is Nothing Then
                        Dim values() As String = answer.Split("|"c)
                        Dim fields As List(Of Control) = controls.Where(Function(c) TypeOf c Is ListBox).ToList()
                        If fields.Count = 0 Then fields = controls.Where(Function(c) TypeOf c Is TextBox OrElse
                                                                           (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle <> ComboBoxStyle.DropDownList)).ToList()
                        fields = fields.OrderBy(Function(c) c.PointToScreen(Point.Empty).Y).ThenBy(Function(c) c.PointToScreen(Point.Empty).X).ToList()
                        For i As Integer = 0 To values.Length - 1
                            Dim value As String = values(i)
                            If value = "" Then Continue For
                            Dim list As ListBox = TryCast(fields(i), ListBox)
                            If list Is Nothing Then
                                fields(i).Text = value
                            Else
                                list.SelectedItem = list.Items.Cast(Of Object).First(Function(item) item.ToString() = value)
                            End If
                        Next
                        target = buttons.First(Function(b) {"OK", "Open", "Save"}.Contains(b.Text.Replace("&", "")))
                    End If
                    answered(dialog) = Date.Now
                    target.PerformClick()
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return shown
    End Function

    ''' <summary>Lets the form finish the repaints that are due, such as after a dialog closes.</summary>
    Sub Settle()
        Dim until As Date = Date.Now.AddMilliseconds(300)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Function AllControls(parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(AllControls(child))
        Next
        Return found
    End Function

    ''' <summary>The colour on the screen at the point (x, y) of the control's client area.</summary>
    Function ScreenColor(ctl As Control, x As Integer, y As Integer) As Color
        Application.DoEvents()
        Using bmp As New Bitmap(1, 1)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.CopyFromScreen(ctl.PointToScreen(New Point(x, y)), Point.Empty, New Size(1, 1))
            End Using
            Return bmp.GetPixel(0, 0)
        End Using
    End Function

    ''' <summary>
    ''' Whether the up-down box shows its whole number on the screen: ink in its text part left of
    ''' its arrows as wide as the number and clear of them, rather than digits hidden by the arrows.
    ''' </summary>
    Function ShowsWholeNumber(box As NumericUpDown) As Boolean
        Settle()
        Dim arrows As Control = box.Controls.Cast(Of Control).First(Function(c) Not TypeOf c Is TextBox)
        Using bmp As New Bitmap(arrows.Left, box.ClientSize.Height)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.CopyFromScreen(box.PointToScreen(Point.Empty), Point.Empty, bmp.Size)
            End Using
            Dim inked As List(Of Integer) = Enumerable.Range(0, bmp.Width).Where(
                Function(x) Enumerable.Range(0, bmp.Height).Any(Function(y) bmp.GetPixel(x, y).GetBrightness() < 0.5)).ToList()
            Dim width As Integer = TextRenderer.MeasureText(box.Text, box.Font, Size.Empty, TextFormatFlags.NoPadding).Width
            Return inked.Count > 0 AndAlso inked.Max() - inked.Min() + 1 >= width * 0.8 AndAlso inked.Max() < bmp.Width - 2
        End Using
    End Function
End Module
