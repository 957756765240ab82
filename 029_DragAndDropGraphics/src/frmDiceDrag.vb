''' <summary>
''' Runs a dice-sum game: New picks a target number, and the player drags the die pictures pic1 to
''' pic6 onto pnlTarget, trying to reach the target with exactly three dice. Each MouseDown handler
''' raises its own flag and starts a blocking drag. While that drag blocks, pnlTarget_DragDrop uses
''' the flag to fill the matching picDrop slot and calls CheckGraphics, which adds the die's value
''' (1 for pic1 up to 6 for pic6), hides the die and clears the flag. Reset clears the round but
''' keeps the target, so Restart replays the same number while New draws a fresh one.
''' </summary>
Public Class frmDiceDrag

    'Random Number Generator


    '--------------------------------------------------------------------------------------------------------------------------------'

    Dim mblnpic1 As Boolean
    ''' <summary>
    ''' These flags, with mblnpic1 above, mark which die is being dragged; the handlers leave at
    ''' most one set, and only while its drag is in progress.
    ''' </summary>
    Dim mblnpic2 As Boolean
    Dim mblnpic3 As Boolean
    Dim mblnpic4 As Boolean
    Dim mblnpic5 As Boolean
    Dim mblnpic6 As Boolean
    ''' <summary>
    ''' Target sum for the round, set only in btnNew_Click and kept across Reset.
    ''' </summary>
    Dim mbytNum As Byte
    ''' <summary>
    ''' Sum of the dropped dice values this round; each die counts once, so it never exceeds 21 and
    ''' fits in a Byte.
    ''' </summary>
    Dim mbytTotal As Byte
    ''' <summary>
    ''' Number of drops counted this round, compared against 3 in CheckGraphics.
    ''' </summary>
    Dim mbytNumDice As Byte

    '--------------------------------------------------------------------------------------------------------------------------------'

    Private Sub pic1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic1.MouseDown

        mblnpic1 = True
        ' The flag must be set before DoDragDrop, because that call blocks while
        ' pnlTarget_DragDrop runs and reads the flag. A drag that is cancelled or released outside
        ' the box returns None, and the flag is then cleared. The image goes in under the Bitmap
        ' format by name, since Mono lists a bare Bitmap only under its type name.
        If pic1.DoDragDrop(New DataObject(DataFormats.Bitmap, pic1.Image), DragDropEffects.Move) = DragDropEffects.None Then mblnpic1 = False

    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------'

    Private Sub pic2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic2.MouseDown

        mblnpic2 = True
        ' Each die handler differs from pic1's only in its flag, which selects its own picDrop
        ' slot and its value in CheckGraphics.
        If pic2.DoDragDrop(New DataObject(DataFormats.Bitmap, pic2.Image), DragDropEffects.Move) = DragDropEffects.None Then mblnpic2 = False

    End Sub


    '--------------------------------------------------------------------------------------------------------------------------------'

    Private Sub pic3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic3.MouseDown

        mblnpic3 = True
        If pic3.DoDragDrop(New DataObject(DataFormats.Bitmap, pic3.Image), DragDropEffects.Move) = DragDropEffects.None Then mblnpic3 = False

    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------'

    Private Sub pic4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic4.MouseDown

        mblnpic4 = True
        If pic4.DoDragDrop(New DataObject(DataFormats.Bitmap, pic4.Image), DragDropEffects.Move) = DragDropEffects.None Then mblnpic4 = False

    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------'

    Private Sub pic5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic5.MouseDown

        mblnpic5 = True
        If pic5.DoDragDrop(New DataObject(DataFormats.Bitmap, pic5.Image), DragDropEffects.Move) = DragDropEffects.None Then mblnpic5 = False

    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------'

    Private Sub pic6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic6.MouseDown

        mblnpic6 = True
        If pic6.DoDragDrop(New DataObject(DataFormats.Bitmap, pic6.Image), DragDropEffects.Move) = DragDropEffects.None Then mblnpic6 = False

    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------'

    Private Sub pnlTarget_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles pnlTarget.DragDrop

        ' Only the dragging die's flag is set, so exactly one branch runs and each die lands in
        ' its own slot wherever it is dropped on the panel.
        If mblnpic1 = True Then
            picDrop1.Image = CType(e.Data.GetData(DataFormats.Bitmap), Image)

        End If


        If mblnpic2 = True Then
            picDrop2.Image = CType(e.Data.GetData(DataFormats.Bitmap), Image)

        End If


        If mblnpic3 = True Then

            picDrop3.Image = CType(e.Data.GetData(DataFormats.Bitmap), Image)

        End If


        If mblnpic4 = True Then
            picDrop4.Image = CType(e.Data.GetData(DataFormats.Bitmap), Image)

        End If


        If mblnpic5 = True Then
            picDrop5.Image = CType(e.Data.GetData(DataFormats.Bitmap), Image)

        End If

        If mblnpic6 = True Then
            picDrop6.Image = CType(e.Data.GetData(DataFormats.Bitmap), Image)

        End If

        ' Scoring runs after the image is placed, and it clears the flag, so a later drop is not
        ' credited to this die again.
        CheckGraphics()

    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------'

    Private Sub pnlTarget_DragEnter(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.DragEventArgs) Handles pnlTarget.DragEnter

        ' Returning None for other data means DragDrop is not raised and DoDragDrop reports None,
        ' so the source handler clears its flag.
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Move

        Else
            e.Effect = DragDropEffects.None

        End If

    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------'

    Private Sub CheckGraphics()

        'This procedure will add the number of eyes to give a sum

        '------------------------------------------------------------------------------------------------------------------------------'

        'Increments counter for number of dice in target
        mbytNumDice += 1

        ' The dice count has already risen by one; the die is hidden so it cannot be dragged again
        ' until Reset.
        If mblnpic1 = True Then

            pic1.Visible = False
            mblnpic1 = False
            mbytTotal += 1

        End If

        If mblnpic2 = True Then

            pic2.Visible = False
            mblnpic2 = False
            mbytTotal += 2

        End If

        If mblnpic3 = True Then

            pic3.Visible = False
            mblnpic3 = False
            mbytTotal += 3

        End If

        If mblnpic4 = True Then

            pic4.Visible = False
            mblnpic4 = False
            mbytTotal += 4

        End If

        If mblnpic5 = True Then

            pic5.Visible = False
            mblnpic5 = False
            mbytTotal += 5

        End If

        If mblnpic6 = True Then

            pic6.Visible = False
            mblnpic6 = False
            mbytTotal += 6

        End If

        ' Going past the target, or a fourth drop, ends the round, e.g. target 9 with drops of 4
        ' then 6 gives 10 > 9 and shows Over.
        If mbytTotal > mbytNum Or mbytNumDice > 3 Then
            lblNum.Text = "Over"
            btnNew.Enabled = True

        End If

        ' A win needs the exact sum with exactly three dice, e.g. target 12 reached by dropping
        ' the 3, 4 and 5.
        If mbytTotal = mbytNum And mbytNumDice = 3 Then

            btnNew.Enabled = True
            btnRestart.Enabled = False
            btnNew.Focus()
            lblNum.Text = "Got it!"

        End If

    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------'

    Private Sub btnNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNew.Click

        ' Enables drops on the target panel, so dragging dice can score from here on.
        pnlTarget.AllowDrop = True
        Reset()
        ' Rnd returns a value in [0, 1), so Int(Rnd() * 10 + 6) gives 6 through 15; e.g. 0.42
        ' becomes Int(10.2) = 10.
        mbytNum = CByte(Int(Rnd() * 10 + 6))
        ' The label shows the target and is later overwritten with Over or Got it! by
        ' CheckGraphics.
        lblNum.Text = mbytNum.ToString()
        btnNew.Enabled = False
        btnRestart.Enabled = True
        ' Hides the directions so they do not cover the dice once a round starts.
        rtbDirections.Visible = False

    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------'


    Private Sub Reset()

        'This procedure will reset the game so it can be played again

        '------------------------------------------------------------------------------------------------------------------------------'

        pic1.Visible = True
        ' Each die is shown again and its slot emptied, so all six can be dragged in the new
        ' round.
        picDrop1.Image = Nothing

        pic2.Visible = True
        picDrop2.Image = Nothing

        pic3.Visible = True
        picDrop3.Image = Nothing

        pic4.Visible = True
        picDrop4.Image = Nothing

        pic5.Visible = True
        picDrop5.Image = Nothing

        pic6.Visible = True
        picDrop6.Image = Nothing

        ' Clearing the flags and counters makes the next drop score from zero; mbytNum is left as
        ' is so Restart keeps the same target.
        mblnpic1 = False
        mblnpic2 = False
        mblnpic3 = False
        mblnpic4 = False
        mblnpic5 = False
        mblnpic6 = False
        mbytTotal = 0
        mbytNumDice = 0

    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------'

    Private Sub frmDiceDrag_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seeds Rnd from the system timer, so each run of the program draws different targets.
        Randomize()
    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------'

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.Click

        End

    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------'

    Private Sub btnRestart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRestart.Click

        'Calls Reset procedure

        '------------------------------------------------------------------------------------------------------------------------------'

        Reset()
        ' Puts the target back in the label, which an Over or Got it! message may have replaced.
        lblNum.Text = mbytNum.ToString()

    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------'

    Private Sub rtbDirections_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtbDirections.Click

        'Refreash rtb for more space so not hidding anything 

        '------------------------------------------------------------------------------------------------------------------------------'

        rtbDirections.Visible = False

    End Sub
    '--------------------------------------------------------------------------------------------------------------------------------'

    Private Sub tmrDirections_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrDirections.Tick

        ' The timer hides the directions once; disabling it stops further ticks from hiding them
        ' again.
        rtbDirections.Visible = False
        tmrDirections.Enabled = False

    End Sub


End Class
