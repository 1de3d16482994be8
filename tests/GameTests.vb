''' <summary>
''' Plays the real Form1 as a player does: its own timers run, tiles are clicked with PerformClick,
''' and every message box is read and closed.
''' </summary>
Public Class GameTests
    Private Const TimeUp As String = "پایان زمان"

    Private Shared Function Ctl(form As Form, name As String) As Control
        ' Find searches nested containers too, and indexing the first result throws when no
        ' control has that name, so a renamed control fails the test at once.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Shared Function Tile(form As Form, n As Integer) As Button
        Return CType(Ctl(form, "Button" & n), Button)
    End Function

    Private Shared Function Tiles(form As Form) As IEnumerable(Of Button)
        ' Yields Button1 to Button16 in that order; each test reads the same layout through this.
        Return Enumerable.Range(1, 16).Select(Function(n) Tile(form, n))
    End Function

    Private Shared Function Picks(form As Form) As IEnumerable(Of Integer)
        ' The cast throws if ListBox1 holds anything but integers; these are the tile numbers
        ' picked for the current pair.
        Return CType(Ctl(form, "ListBox1"), ListBox).Items.Cast(Of Integer)()
    End Function

    Private Shared Function TimerOf(form As Form, name As String) As Timer
        ' Reads a non-public instance property by reflection; if the form has no such property,
        ' GetProperty returns Nothing and GetValue throws.
        Return form.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    ''' <summary>The tile among Button1 to Button8 that holds the number of tile n.</summary>
    Private Shared Function PartnerOf(form As Form, n As Integer) As Integer
        ' Single throws unless exactly one of Button1 to Button8 shows the same text, so this
        ' needs each number dealt once there; for n from 1 to 8 it returns n itself.
        Return Enumerable.Range(1, 8).Single(Function(i) Tile(form, i).Text = Tile(form, n).Text)
    End Function

    ''' <summary>Pumps the form's messages until the condition holds; fails past the bound.</summary>
    Private Shared Sub WaitFor(condition As Func(Of Boolean), seconds As Double)
        Dim watch = Stopwatch.StartNew()
        Do Until condition()
            Assert.True(watch.Elapsed.TotalSeconds < seconds, "the state was not reached in time")
            ' Tests run on the form's own thread, so its timers only tick while this pumps
            ' messages; the sleep keeps the loop from spinning.
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Shared Function StartGame() As Form1
        Dim form As New Form1()
        ' Show raises the form's Load, and the tests read the deal and Label1 right after this
        ' returns.
        form.Show()
        Return form
    End Function

    Private Shared Sub WaitForPreview(form As Form)
        WaitFor(Function() Ctl(form, "Label1").Text = TimeUp, 8)
    End Sub

    ''' <summary>Clicks a tile and returns the texts of the message boxes it showed, closing each.</summary>
    Private Shared Function Click(tile As Button) As List(Of String)
        Dim texts As New List(Of String)
        ' A Windows Forms timer ticks inside the message box's modal loop, so it can close the box
        ' that PerformClick is blocked on; disposing it stops the polling.
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick,
                Sub()
                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                    ' A tick that finds no box yet does nothing and waits for the next tick.
                    If box Is Nothing Then Return
                    texts.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                    box.Close()
                End Sub
            closer.Start()
            tile.PerformClick()
        End Using
        Return texts
    End Function

    <Fact>
    Public Sub StartOpensTheWindowWithSixteenTiles()
        Dim seen As String = Nothing
        Using look As New Timer With {.Interval = 100}
            AddHandler look.Tick,
                Sub()
                    ' Stopped first so the capture and ExitThread run only once.
                    look.Stop()
                    Try
                        Dim form = Application.OpenForms.OfType(Of Form1)().Single()
                        seen = String.Join("|", form.Text, Ctl(form, "GroupBox1").Text, Ctl(form, "Label1").Text,
                                           Ctl(form, "Label11").Text, Tiles(form).Count(Function(b) b.Visible),
                                           Tiles(form).Select(Function(b) b.Top).Distinct().Count())
                    Catch ex As Exception
                        ' Keeping the exception text lets the final assertion report it instead of
                        ' leaving the message loop running.
                        seen = ex.Message
                    End Try
                    ' Ends the program's own message loop, which lets the entry point's Invoke
                    ' return.
                    Application.ExitThread()
                End Sub
            look.Start()
            Dim main = GetType(Form1).Assembly.EntryPoint
            ' Passes an empty argument array only when the entry point takes one.
            main.Invoke(Nothing, If(main.GetParameters().Length = 0, Nothing, {New String() {}}))
        End Using
        ' Sixteen visible tiles at four distinct Top values means four rows.
        Assert.Equal("purble place |اطلاعات|5|برنامه نویس : نام شما|16|4", seen)
    End Sub

    <Fact>
    Public Sub DealPutsEveryNumberOnTwoTilesAndChangesEachStart()
        Dim deals As New List(Of String)
        For game = 1 To 3
            Using form = StartGame()
                Dim dealt = Enumerable.Range(1, 8).Select(Function(n) Tile(form, n).Text).ToList()
                Assert.Equal({"1", "2", "3", "4", "5", "6", "7", "8"}, dealt.OrderBy(Function(t) t))
                ' Button9 to Button16 always hold this fixed order, so these eight numbers differ
                ' from each other and only Button1 to Button8 are shuffled.
                Assert.Equal({"1", "3", "5", "4", "2", "7", "6", "8"}, Enumerable.Range(9, 8).Select(Function(n) Tile(form, n).Text))
                deals.Add(String.Join(",", dealt))
            End Using
            Threading.Thread.Sleep(20)
        Next
        ' Passes if any one of the three deals differs, not each of them.
        Assert.True(deals.Distinct().Count() > 1, "every start dealt " & deals(0))
    End Sub

    <Fact>
    Public Sub PreviewCountsDownFromFiveThenHidesEveryTile()
        Using form = StartGame()
            Dim watch = Stopwatch.StartNew()
            Assert.Equal("5", Ctl(form, "Label1").Text)
            Assert.All(Tiles(form), Sub(b) Assert.NotEqual(Color.White, b.ForeColor))
            WaitForPreview(form)
            ' The countdown starts at 5, so ending before 4.5 seconds or after 8 means the timer
            ' is off.
            Assert.InRange(watch.Elapsed.TotalSeconds, 4.5, 8)
            Assert.False(TimerOf(form, "Timer1").Enabled)
            ' White text marks a hidden tile throughout these tests; black marks a revealed one.
            Assert.All(Tiles(form), Sub(b) Assert.Equal(Color.White, b.ForeColor))
        End Using
    End Sub

    <Fact>
    Public Sub ClickDuringPreviewIsRefused()
        Using form = StartGame()
            Assert.Equal({"هنوز بازی شروع نشده است"}, Click(Tile(form, 1)))
            Assert.NotEqual(Color.Black, Tile(form, 1).ForeColor)
            ' Label4 still reads 1, so the refused click did not count as a first pick.
            Assert.Equal("1", Ctl(form, "Label4").Text)
            Assert.Empty(Picks(form))
        End Using
    End Sub

    <Fact>
    Public Sub MatchingPairStaysRevealed()
        Using form = StartGame()
            WaitForPreview(form)
            Dim pair = PartnerOf(form, 10)
            Assert.Empty(Click(Tile(form, 10)))
            Assert.Equal(Color.Black, Tile(form, 10).ForeColor)
            ' Button10 always holds 3, so Label7 shows 3, and Label4 moving from 1 to 2 means a
            ' second pick is awaited.
            Assert.Equal("3", Ctl(form, "Label7").Text)
            Assert.Equal("2", Ctl(form, "Label4").Text)
            Assert.Empty(Click(Tile(form, pair)))
            Assert.Equal("3", Ctl(form, "Label8").Text)
            Assert.Equal("1", Ctl(form, "Label4").Text)
            Assert.Equal({10, pair}, Picks(form))
            ' A match leaves Timer2 off, so nothing hides the pair later.
            Assert.False(TimerOf(form, "Timer2").Enabled)
            Assert.Equal(Color.Black, Tile(form, 10).ForeColor)
            Assert.Equal(Color.Black, Tile(form, pair).ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub MismatchedPairsAreHiddenAgainEachTime()
        Using form = StartGame()
            WaitForPreview(form)
            ' A found pair first: each mismatch after it must hide only its own two tiles.
            Dim pair = PartnerOf(form, 9)
            Click(Tile(form, 9))
            Click(Tile(form, pair))
            ' Tiles 10 to 13 hold 3, 5, 4 and 2, so each of these pairs is a mismatch.
            For Each picked In {New Integer() {10, 11}, New Integer() {12, 13}}
                Click(Tile(form, picked(0)))
                Click(Tile(form, picked(1)))
                Assert.Equal(Color.Black, Tile(form, picked(0)).ForeColor)
                Assert.Equal(Color.Black, Tile(form, picked(1)).ForeColor)
                Assert.Equal(picked, Picks(form))
                ' Both tiles must return to white within 3 seconds, which is Timer2's work.
                WaitFor(Function() picked.All(Function(n) Tile(form, n).ForeColor = Color.White), 3)
                Assert.False(TimerOf(form, "Timer2").Enabled)
            Next
            ' A tile picked before Timer2 fires must not take the place of the mismatched pair.
            Click(Tile(form, 14))
            Click(Tile(form, 15))
            ' Tiles 14 and 15 hold 7 and 6, a mismatch; 16 is clicked before Timer2 fires and must
            ' stay revealed.
            Click(Tile(form, 16))
            WaitFor(Function() {14, 15}.All(Function(n) Tile(form, n).ForeColor = Color.White), 3)
            Assert.Equal(Color.Black, Tile(form, 16).ForeColor)
            Assert.Equal(Color.Black, Tile(form, 9).ForeColor)
            Assert.Equal(Color.Black, Tile(form, pair).ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub SecondClickOnTheFirstPickIsRefused()
        Using form = StartGame()
            WaitForPreview(form)
            Click(Tile(form, 10))
            ' The refused click leaves Label4 at 2 and the list with only 10.
            Assert.Equal({"شما دوباره بر روی این دکمه کلیک کرده اید"}, Click(Tile(form, 10)))
            Assert.Equal("2", Ctl(form, "Label4").Text)
            Assert.Equal({10}, Picks(form))
            ' Only the first pick of the current pair is refused: the tile that ended a pair may start the next.
            Dim pair = PartnerOf(form, 10)
            Click(Tile(form, pair))
            ' The tile that just completed a match may start the next pair without a message, and
            ' Label4 returns to 2.
            Assert.Empty(Click(Tile(form, pair)))
            Assert.Equal("2", Ctl(form, "Label4").Text)
        End Using
    End Sub

    <Fact>
    Public Sub RevealingTheLastTileWinsThenHidesAll()
        Using form = StartGame()
            WaitForPreview(form)
            Dim boxes As New List(Of String)
            For n = 9 To 16
                ' Pairing each of tiles 9 to 16 with its partner among 1 to 8 reveals every tile,
                ' and exactly one message box appears across all sixteen clicks.
                boxes.AddRange(Click(Tile(form, n)))
                boxes.AddRange(Click(Tile(form, PartnerOf(form, n))))
            Next
            Assert.Equal({"شما برنده شدید"}, boxes)
            ' After the win every tile is white again.
            Assert.All(Tiles(form), Sub(b) Assert.Equal(Color.White, b.ForeColor))
        End Using
    End Sub
End Class
