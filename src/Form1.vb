''' <summary>
''' Runs a tile-matching game on sixteen buttons. At load, Button1 to Button8 receive the values 1
''' to 8 in shuffled order, and Timer1 counts Label1 down; at zero every button's text is turned
''' white. After that, each click turns its button black, records its number in Label9 and ListBox1,
''' and uses Label4 as a first-or-second-pick flag, with Label7 and Label8 holding the two picked
''' texts. When those texts differ, Timer2 counts Label13 down and turns the two listed buttons
''' white again, and CheckWin runs after every click to report a win once all sixteen are black.
''' </summary>
Public Class Form1
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Label1 holds the remaining count as text; the implicit conversion turns it into a
        ' number, subtracts one and writes it back, so "10" becomes "9".
        Label1.Text = Label1.Text - 1
        ' At zero the count is replaced by a fixed message. Every click handler compares Label1
        ' with this exact string to decide whether play has begun, so all of these literals must
        ' stay identical.
        If Label1.Text = "0" Then
            Label1.Text = "پایان زمان"
            ' Stopping Timer1 is required: another tick would try to subtract 1 from the message
            ' text, which cannot be converted to a number.
            Timer1.Enabled = False
            ' White is the hidden state throughout the form. Clicks set black, Timer2 and CheckWin
            ' set white again, and CheckWin tests only for black.
            Button1.ForeColor = Color.White
            Button2.ForeColor = Color.White
            Button3.ForeColor = Color.White
            Button4.ForeColor = Color.White
            Button5.ForeColor = Color.White
            Button6.ForeColor = Color.White
            Button7.ForeColor = Color.White
            Button8.ForeColor = Color.White
            Button9.ForeColor = Color.White
            Button10.ForeColor = Color.White
            Button11.ForeColor = Color.White
            Button12.ForeColor = Color.White
            Button13.ForeColor = Color.White
            Button14.ForeColor = Color.White
            Button15.ForeColor = Color.White
            Button16.ForeColor = Color.White

        End If

    End Sub
    ''' <summary>
    ''' Each of the sixteen click handlers runs this same sequence with its own number; only that
    ''' number, the button it colours and the Text it reads differ. Clicks are refused until Timer1
    ''' has replaced Label1 with its final message.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Label1.Text = "پایان زمان" Then
        Else
            MsgBox("هنوز بازی شروع نشده است")
            ' CheckWin is still called on this early-exit path, although nothing has changed.
            CheckWin()
            Exit Sub
        End If
        ' Label9 keeps the number of the last button picked, and Label4 is "2" while a second pick
        ' is awaited, so this refuses only a repeat click on the first pick of a pair. Example:
        ' pick Button1, then Button1 again, and the message appears with nothing recorded. A black
        ' button from an earlier pair is not blocked.
        If Label9.Text = "1" And Label4.Text = "2" Then
            MsgBox("شما دوباره بر روی این دکمه کلیک کرده اید")
        Else
            Label9.Text = "1"
            ' ListBox1 stores picked button numbers as Integers, oldest first; Timer2_Tick reads
            ' index 0 and index 1 as the pair to hide.
            ListBox1.Items.Add(1)
            ' TrimChoices runs before this button turns black, so a pending hide finishes first.
            ' This way it cannot whiten the new pick, even when the new pick is the same button as
            ' one being hidden.
            TrimChoices()
            Button1.ForeColor = Color.Black

            ' Label4 "2" means this is the second pick: its text goes to Label8 and is compared
            ' with the first pick's text in Label7.
            If Label4.Text = "2" Then
                Label8.Text = Button1.Text
                ' Equal texts leave both buttons black as a found pair; unequal texts start
                ' Timer2, which later whitens both.
                If Label8.Text = Label7.Text Then
                Else
                    Timer2.Enabled = True
                End If
                ' Resetting Label4 to "1" makes the next click a first pick again; Label9 still
                ' holds this button's number.
                Label4.Text = "1"
            Else
                ' If Label4 holds anything other than "1" or "2", neither branch runs, and the
                ' click only records the number and blackens the button.
                If Label4.Text = "1" Then
                    Label7.Text = Button1.Text
                    ' The += on text converts "1" to a number, adds 1 and stores "2".
                    Label4.Text += 1

                End If
            End If
        End If
        ' Runs after every pick, so the click that turns the last white button black triggers the
        ' win message at once.
        CheckWin()
    End Sub

    ''' <summary>
    ''' Same sequence as Button1_Click, for number 4. The handlers are bound to their buttons by the
    ''' Handles clause, not by their order in the class.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If Label1.Text = "پایان زمان" Then
        Else
            MsgBox("هنوز بازی شروع نشده است")
            CheckWin()
            Exit Sub
        End If
        If Label9.Text = "4" And Label4.Text = "2" Then
            MsgBox("شما دوباره بر روی این دکمه کلیک کرده اید")
        Else
            Label9.Text = "4"
            ListBox1.Items.Add(4)
            TrimChoices()
            Button4.ForeColor = Color.Black

            If Label4.Text = "2" Then
                Label8.Text = Button4.Text
                If Label8.Text = Label7.Text Then
                Else
                    Timer2.Enabled = True
                End If
                Label4.Text = "1"
            Else
                If Label4.Text = "1" Then
                    Label7.Text = Button4.Text
                    Label4.Text += 1
                End If
            End If
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Mismatch trace: if Button4 showing "3" was the first pick, Label7 is "3" and Label4 is "2".
    ''' If Button2 showing "6" comes next, Label8 becomes "6", Timer2 starts, and ListBox1 ends with
    ''' 4, 2.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Label1.Text = "پایان زمان" Then
        Else
            MsgBox("هنوز بازی شروع نشده است")
            CheckWin()
            Exit Sub
        End If
        If Label9.Text = "2" And Label4.Text = "2" Then
            MsgBox("شما دوباره بر روی این دکمه کلیک کرده اید")
        Else
            Label9.Text = "2"
            ListBox1.Items.Add(2)
            TrimChoices()
            Button2.ForeColor = Color.Black

            If Label4.Text = "2" Then
                Label8.Text = Button2.Text
                If Label8.Text = Label7.Text Then
                Else
                    Timer2.Enabled = True
                End If
                Label4.Text = "1"
            Else
                If Label4.Text = "1" Then
                    Label7.Text = Button2.Text
                    Label4.Text += 1
                End If
            End If
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Match trace: if Button3 and the next pick show the same text, Timer2 is not started and both
    ''' stay black. Their numbers stay in ListBox1 until later picks push them out through
    ''' TrimChoices.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Label1.Text = "پایان زمان" Then
        Else
            MsgBox("هنوز بازی شروع نشده است")
            CheckWin()
            Exit Sub
        End If
        If Label9.Text = "3" And Label4.Text = "2" Then
            MsgBox("شما دوباره بر روی این دکمه کلیک کرده اید")
        Else
            Label9.Text = "3"
            ListBox1.Items.Add(3)
            TrimChoices()
            Button3.ForeColor = Color.Black
            If Label4.Text = "2" Then
                Label8.Text = Button3.Text
                If Label8.Text = Label7.Text Then
                Else
                    Timer2.Enabled = True
                End If
                Label4.Text = "1"
            Else
                If Label4.Text = "1" Then
                    Label7.Text = Button3.Text
                    Label4.Text += 1
                End If
            End If
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Fast third click: while Timer2 is still running after a mismatch, clicking Button5 adds 5 as
    ''' a third item. TrimChoices then ticks Timer2 to zero, hiding the old pair, and drops index 0,
    ''' leaving the second pick and 5.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If Label1.Text = "پایان زمان" Then
        Else
            MsgBox("هنوز بازی شروع نشده است")
            CheckWin()
            Exit Sub
        End If
        If Label9.Text = "5" And Label4.Text = "2" Then
            MsgBox("شما دوباره بر روی این دکمه کلیک کرده اید")
        Else
            Label9.Text = "5"
            ListBox1.Items.Add(5)
            TrimChoices()
            Button5.ForeColor = Color.Black
            If Label4.Text = "2" Then
                Label8.Text = Button5.Text
                If Label8.Text = Label7.Text Then
                Else
                    Timer2.Enabled = True
                End If
                Label4.Text = "1"
            Else
                If Label4.Text = "1" Then
                    Label7.Text = Button5.Text
                    Label4.Text += 1
                End If
            End If
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Label9 is not cleared when a pair ends. After Button6 completes a pair, clicking Button6
    ''' again is accepted as a new first pick, because Label4 is then "1".
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If Label1.Text = "پایان زمان" Then
        Else
            MsgBox("هنوز بازی شروع نشده است")
            CheckWin()
            Exit Sub
        End If
        If Label9.Text = "6" And Label4.Text = "2" Then
            MsgBox("شما دوباره بر روی این دکمه کلیک کرده اید")
        Else
            Label9.Text = "6"
            ListBox1.Items.Add(6)
            TrimChoices()
            Button6.ForeColor = Color.Black
            If Label4.Text = "2" Then
                Label8.Text = Button6.Text
                If Label8.Text = Label7.Text Then
                Else
                    Timer2.Enabled = True
                End If
                Label4.Text = "1"
            Else
                If Label4.Text = "1" Then
                    Label7.Text = Button6.Text
                    Label4.Text += 1
                End If
            End If
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' A click on Button7 before Label1 shows the final message only displays the notice and
    ''' returns; nothing is added to ListBox1, and Label4 is unchanged.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If Label1.Text = "پایان زمان" Then
        Else
            MsgBox("هنوز بازی شروع نشده است")
            CheckWin()
            Exit Sub
        End If
        If Label9.Text = "7" And Label4.Text = "2" Then
            MsgBox("شما دوباره بر روی این دکمه کلیک کرده اید")
        Else
            Label9.Text = "7"
            ListBox1.Items.Add(7)
            TrimChoices()
            Button7.ForeColor = Color.Black
            If Label4.Text = "2" Then
                Label8.Text = Button7.Text
                If Label8.Text = Label7.Text Then
                Else
                    Timer2.Enabled = True
                End If
                Label4.Text = "1"
            Else
                If Label4.Text = "1" Then
                    Label7.Text = Button7.Text
                    Label4.Text += 1
                End If
            End If
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Button8 is the last button whose text Form1_Load sets; this handler treats its text like any
    ''' other.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If Label1.Text = "پایان زمان" Then
        Else
            MsgBox("هنوز بازی شروع نشده است")
            CheckWin()
            Exit Sub
        End If
        If Label9.Text = "8" And Label4.Text = "2" Then
            MsgBox("شما دوباره بر روی این دکمه کلیک کرده اید")
        Else
            Label9.Text = "8"
            ListBox1.Items.Add(8)
            TrimChoices()
            Button8.ForeColor = Color.Black
            If Label4.Text = "2" Then
                Label8.Text = Button8.Text
                If Label8.Text = Label7.Text Then
                Else
                    Timer2.Enabled = True
                End If
                Label4.Text = "1"
            Else
                If Label4.Text = "1" Then
                    Label7.Text = Button8.Text
                    Label4.Text += 1
                End If
            End If
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Form1_Load gives no text to Button9 through Button16, so the texts compared for them are
    ''' whatever they hold when clicked.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If Label1.Text = "پایان زمان" Then
        Else
            MsgBox("هنوز بازی شروع نشده است")
            CheckWin()
            Exit Sub
        End If
        If Label9.Text = "9" And Label4.Text = "2" Then
            MsgBox("شما دوباره بر روی این دکمه کلیک کرده اید")
        Else
            Label9.Text = "9"
            ListBox1.Items.Add(9)
            TrimChoices()
            Button9.ForeColor = Color.Black
            If Label4.Text = "2" Then
                Label8.Text = Button9.Text
                If Label8.Text = Label7.Text Then
                Else
                    Timer2.Enabled = True
                End If
                Label4.Text = "1"
            Else
                If Label4.Text = "1" Then
                    Label7.Text = Button9.Text
                    Label4.Text += 1
                End If
            End If
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Label9 compares as text, so "10" and "1" differ. Clicking Button10 as the second pick after
    ''' Button1 is therefore accepted.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If Label1.Text = "پایان زمان" Then
        Else
            MsgBox("هنوز بازی شروع نشده است")
            CheckWin()
            Exit Sub
        End If
        If Label9.Text = "10" And Label4.Text = "2" Then
            MsgBox("شما دوباره بر روی این دکمه کلیک کرده اید")
        Else
            Label9.Text = "10"
            ListBox1.Items.Add(10)
            TrimChoices()
            Button10.ForeColor = Color.Black
            If Label4.Text = "2" Then
                Label8.Text = Button10.Text
                If Label8.Text = Label7.Text Then
                Else
                    Timer2.Enabled = True
                End If
                Label4.Text = "1"
            Else
                If Label4.Text = "1" Then
                    Label7.Text = Button10.Text
                    Label4.Text += 1
                End If
            End If
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' ListBox1 receives the Integer 11, which Timer2_Tick matches with Case 11. The added value,
    ''' the Select Case arms and the button number must agree.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If Label1.Text = "پایان زمان" Then
        Else
            MsgBox("هنوز بازی شروع نشده است")
            CheckWin()
            Exit Sub
        End If
        If Label9.Text = "11" And Label4.Text = "2" Then
            MsgBox("شما دوباره بر روی این دکمه کلیک کرده اید")
        Else
            Label9.Text = "11"
            ListBox1.Items.Add(11)
            TrimChoices()
            Button11.ForeColor = Color.Black
            If Label4.Text = "2" Then
                Label8.Text = Button11.Text
                If Label8.Text = Label7.Text Then
                Else
                    Timer2.Enabled = True
                End If
                Label4.Text = "1"
            Else
                If Label4.Text = "1" Then
                    Label7.Text = Button11.Text
                    Label4.Text += 1
                End If
            End If
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Label7 and Label8 compare as strings, so only identical texts make a pair; "5" and "05"
    ''' would count as a mismatch.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If Label1.Text = "پایان زمان" Then
        Else
            MsgBox("هنوز بازی شروع نشده است")
            CheckWin()
            Exit Sub
        End If
        If Label9.Text = "12" And Label4.Text = "2" Then
            MsgBox("شما دوباره بر روی این دکمه کلیک کرده اید")
        Else
            Label9.Text = "12"
            ListBox1.Items.Add(12)
            TrimChoices()
            Button12.ForeColor = Color.Black
            If Label4.Text = "2" Then
                Label8.Text = Button12.Text
                If Label8.Text = Label7.Text Then
                Else
                    Timer2.Enabled = True
                End If
                Label4.Text = "1"
            Else
                If Label4.Text = "1" Then
                    Label7.Text = Button12.Text
                    Label4.Text += 1
                End If
            End If
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Button13 turns black even on a mismatching second pick, and it stays black until Timer2
    ''' counts Label13 to zero.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If Label1.Text = "پایان زمان" Then
        Else
            MsgBox("هنوز بازی شروع نشده است")
            CheckWin()
            Exit Sub
        End If
        If Label9.Text = "13" And Label4.Text = "2" Then
            MsgBox("شما دوباره بر روی این دکمه کلیک کرده اید")
        Else
            Label9.Text = "13"
            ListBox1.Items.Add(13)
            TrimChoices()
            Button13.ForeColor = Color.Black
            If Label4.Text = "2" Then
                Label8.Text = Button13.Text
                If Label8.Text = Label7.Text Then
                Else
                    Timer2.Enabled = True
                End If
                Label4.Text = "1"
            Else
                If Label4.Text = "1" Then
                    Label7.Text = Button13.Text
                    Label4.Text += 1
                End If
            End If
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' A refused repeat click still reaches CheckWin but changes no state: Label9, Label4 and
    ''' ListBox1 stay as they were.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If Label1.Text = "پایان زمان" Then
        Else
            MsgBox("هنوز بازی شروع نشده است")
            CheckWin()
            Exit Sub
        End If
        If Label9.Text = "14" And Label4.Text = "2" Then
            MsgBox("شما دوباره بر روی این دکمه کلیک کرده اید")
        Else
            Label9.Text = "14"
            ListBox1.Items.Add(14)
            TrimChoices()
            Button14.ForeColor = Color.Black
            If Label4.Text = "2" Then
                Label8.Text = Button14.Text
                If Label8.Text = Label7.Text Then
                Else
                    Timer2.Enabled = True
                End If
                Label4.Text = "1"
            Else
                If Label4.Text = "1" Then
                    Label7.Text = Button14.Text
                    Label4.Text += 1
                End If
            End If
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' On a first pick only Label7 is written; Label8 keeps the previous pair's text until the next
    ''' second pick overwrites it, just before it is compared.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If Label1.Text = "پایان زمان" Then
        Else
            MsgBox("هنوز بازی شروع نشده است")
            CheckWin()
            Exit Sub
        End If
        If Label9.Text = "15" And Label4.Text = "2" Then
            MsgBox("شما دوباره بر روی این دکمه کلیک کرده اید")
        Else
            Label9.Text = "15"
            ListBox1.Items.Add(15)
            TrimChoices()
            Button15.ForeColor = Color.Black
            If Label4.Text = "2" Then
                Label8.Text = Button15.Text
                If Label8.Text = Label7.Text Then
                Else
                    Timer2.Enabled = True
                End If
                Label4.Text = "1"
            Else
                If Label4.Text = "1" Then
                    Label7.Text = Button15.Text
                    Label4.Text += 1
                End If
            End If
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' The sixteen handlers share only TrimChoices and CheckWin, so a change to the pick rules has
    ''' to be made in each of them alike.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If Label1.Text = "پایان زمان" Then
        Else
            MsgBox("هنوز بازی شروع نشده است")
            CheckWin()
            Exit Sub
        End If
        If Label9.Text = "16" And Label4.Text = "2" Then
            MsgBox("شما دوباره بر روی این دکمه کلیک کرده اید")
        Else
            Label9.Text = "16"
            ListBox1.Items.Add(16)
            TrimChoices()
            Button16.ForeColor = Color.Black
            If Label4.Text = "2" Then
                Label8.Text = Button16.Text
                If Label8.Text = Label7.Text Then
                Else
                    Timer2.Enabled = True
                End If
                Label4.Text = "1"
            Else
                If Label4.Text = "1" Then
                    Label7.Text = Button16.Text
                    Label4.Text += 1
                End If
            End If
        End If
        CheckWin()
    End Sub
    ''' <summary>
    ''' Uses non-short-circuit And, so all sixteen colours are read on each call; the result is true
    ''' only when every button is black.
    ''' </summary>
    Private Sub CheckWin()
        If Button1.ForeColor = Color.Black And Button2.ForeColor = Color.Black And Button3.ForeColor = Color.Black And Button4.ForeColor = Color.Black And Button5.ForeColor = Color.Black And Button6.ForeColor = Color.Black And Button7.ForeColor = Color.Black And Button8.ForeColor = Color.Black And Button9.ForeColor = Color.Black And Button10.ForeColor = Color.Black And Button11.ForeColor = Color.Black And Button12.ForeColor = Color.Black And Button13.ForeColor = Color.Black And Button14.ForeColor = Color.Black And Button15.ForeColor = Color.Black And Button16.ForeColor = Color.Black Then
            MsgBox("شما برنده شدید")
            ' Whitening all sixteen right after the message means the next CheckWin call cannot
            ' find them all black again.
            Button1.ForeColor = Color.White
            Button2.ForeColor = Color.White
            Button3.ForeColor = Color.White
            Button4.ForeColor = Color.White
            Button5.ForeColor = Color.White
            Button6.ForeColor = Color.White
            Button7.ForeColor = Color.White
            Button8.ForeColor = Color.White
            Button9.ForeColor = Color.White
            Button10.ForeColor = Color.White
            Button11.ForeColor = Color.White
            Button12.ForeColor = Color.White
            Button13.ForeColor = Color.White
            Button14.ForeColor = Color.White
            Button15.ForeColor = Color.White
            Button16.ForeColor = Color.White

        End If

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'در این قسمت اعداد هر دکمه را برابر عددی رندوم قرار داده ایم
        Dim RAND As New Random()
        Dim num As Integer
        ' dealt counts the distinct values placed so far. It is also the write index into
        ' dealtNumbers and, after the increment, the number of the button to fill.
        Dim dealt As Integer = 0
        ' Nine slots for eight values. Only dealtNumbers(0) to dealtNumbers(7) are ever filled, so
        ' dealtNumbers(8) stays 0. Zero can never equal a drawn number, so every scan that finds no
        ' duplicate reaches the last index.
        Dim dealtNumbers(8) As Integer
        ' Repeated draws are discarded, so the number of iterations varies; collecting all eight
        ' values takes about 8 × (1 + 1/2 + … + 1/8) ≈ 22 draws on average.
        Do Until dealt = 8
            ' Random.Next excludes its upper bound, so num is in 1 to 8.
            num = RAND.Next(1, 9)
            For i = 0 To dealtNumbers.GetUpperBound(0)
                ' Example: with 5 and 2 already dealt, drawing 2 matches at i = 1 and exits, so
                ' nothing is stored and the loop draws again.
                If dealtNumbers(i) = num Then
                    Exit For
                End If
                ' Reaching the last index without an earlier Exit For means num is not yet in
                ' dealtNumbers, so it is taken as the next value.
                If i = dealtNumbers.GetUpperBound(0) Then
                    dealtNumbers(dealt) = num
                    dealt += 1
                    ' dealt has just been incremented, so it is 1 for the first accepted value,
                    ' which goes to Button1.
                    Select Case dealt
                        Case 1
                            Button1.Text = num
                        Case 2
                            Button2.Text = num
                        Case 3
                            Button3.Text = num
                        Case 4
                            Button4.Text = num
                        Case 5
                            Button5.Text = num
                        Case 6
                            Button6.Text = num
                        Case 7
                            Button7.Text = num
                        Case 8
                            Button8.Text = num
                    End Select
                End If
            Next

        Loop

    End Sub

    ''' <summary>
    ''' Each tick lowers Label13 by one; at zero this whitens the buttons listed at ListBox1 index 0
    ''' and 1, restores Label13 to "2" and stops Timer2. TrimChoices also calls this directly to
    ''' finish a pending hide at once.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Label13.Text = Label13.Text - 1
        If Label13.Text = "0" Then
            ' ListBox1 holds exactly two items whenever Timer2 has just been started, because each
            ' second pick leaves either two items, or three trimmed back to two. The boxed Integer
            ' is compared with each Case through implicit conversion.
            Select Case ListBox1.Items(0)
                Case 1
                    Button1.ForeColor = Color.White
                Case 2
                    Button2.ForeColor = Color.White
                Case 3
                    Button3.ForeColor = Color.White
                Case 4
                    Button4.ForeColor = Color.White
                Case 5
                    Button5.ForeColor = Color.White
                Case 6
                    Button6.ForeColor = Color.White
                Case 7
                    Button7.ForeColor = Color.White
                Case 8
                    Button8.ForeColor = Color.White
                Case 9
                    Button9.ForeColor = Color.White
                Case 10
                    Button10.ForeColor = Color.White
                Case 11
                    Button11.ForeColor = Color.White
                Case 12
                    Button12.ForeColor = Color.White
                Case 13
                    Button13.ForeColor = Color.White
                Case 14
                    Button14.ForeColor = Color.White
                Case 15
                    Button15.ForeColor = Color.White
                Case 16
                    Button16.ForeColor = Color.White

            End Select
            ' Items(1) is the later pick, the second button of the mismatched pair.
            Select Case ListBox1.Items(1)
                Case 1
                    Button1.ForeColor = Color.White
                Case 2
                    Button2.ForeColor = Color.White
                Case 3
                    Button3.ForeColor = Color.White
                Case 4
                    Button4.ForeColor = Color.White
                Case 5
                    Button5.ForeColor = Color.White
                Case 6
                    Button6.ForeColor = Color.White
                Case 7
                    Button7.ForeColor = Color.White
                Case 8
                    Button8.ForeColor = Color.White
                Case 9
                    Button9.ForeColor = Color.White
                Case 10
                    Button10.ForeColor = Color.White
                Case 11
                    Button11.ForeColor = Color.White
                Case 12
                    Button12.ForeColor = Color.White
                Case 13
                    Button13.ForeColor = Color.White
                Case 14
                    Button14.ForeColor = Color.White
                Case 15
                    Button15.ForeColor = Color.White
                Case 16
                    Button16.ForeColor = Color.White

            End Select
            ' Resetting before stopping makes the next mismatch start from 2; the loop in
            ' TrimChoices relies on this value reaching 0 to end.
            Label13.Text = "2"

            ' Clearing Enabled here is what ends the Do While loop in TrimChoices.
            Timer2.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Called right after every single Add, so the count never goes past 3. A mismatch that Timer2
    ''' has not hidden yet is hidden first, while it is still index 0 and 1. Dropping index 0 keeps
    ''' the two most recent picks.
    ''' </summary>
    Private Sub TrimChoices()
        ' Each direct call lowers Label13 by one, so starting from "2" the loop calls Timer2_Tick
        ' twice; the second call hides the pair and clears Timer2.Enabled.
        Do While Timer2.Enabled
            Timer2_Tick(Timer2, EventArgs.Empty)
        Loop
        ' Example: ListBox1 holding 4, 2, 7 becomes 2, 7.
        If ListBox1.Items.Count = 3 Then ListBox1.Items.RemoveAt(0)
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs)

    End Sub
End Class
