''' <summary>
''' Tests the main board through its buttons and events, using the harness's fresh folders, accepted
''' terms and raised events. Button1 deals the 38 characters, wrapping from a start box that the
''' number typed in Display2 fixes. Button3 toggles between G and S. Any hover, click or wheel while
''' armed starts Timer1. A pick needs the marker's centre strictly inside a box; it fills Display
''' and stops the run, and Button2 undoes a run.
''' </summary>
Public Class BoardTests

    <Fact>
    Public Sub SetLettersDealsEveryCharacterOnceOnlyAfterTheTermsAreAccepted()
        NewFolder()
        ' The terms dialog is closed without accepting, so this board's Button1 must deal no
        ' characters at all.
        Using WhenShown(Of EULA)(Sub(d) d.Close())
            Using unaccepted As New Form1
                unaccepted.Show()
                unaccepted.Button1.PerformClick()
                Assert.Equal("", Dealt(unaccepted))
            End Using
        End Using

        Using board = AcceptedBoard()
            board.Button1.PerformClick()
            ' The board is armed and dirtied before dealing, so the second Button1 click must also
            ' clear Display2, send the marker home and set Button3 back to G.
            board.Button3.PerformClick()
            board.Display2.Text = "abc"
            board.Heart.Location = Point.Empty
            board.Button1.PerformClick()
            ' Both sides are sorted, so this holds only when each of the 38 characters lands in
            ' exactly one box.
            Assert.Equal(String.Concat(Characters.OrderBy(Function(c) c)), Dealt(board))
            Assert.Equal(3, board.tripdisplay.Text.Length)
            ' Each of the three characters in tripdisplay must come from the same character set.
            Assert.All(board.tripdisplay.Text, Sub(c) Assert.Contains(c.ToString(), Characters))
            Assert.Equal("", board.Display2.Text)
            Assert.Equal(Home, board.Heart.Location)
            Assert.Equal("G", board.Button3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub YourNumberFixesTheStartBoxAndTheProbeWraps()
        Using board = AcceptedBoard()
            ' The same layout is expected for both entries, so the sign of the typed number makes
            ' no difference.
            For Each typed In {"7", "-7"}
                board.Display2.Text = typed
                board.Button1.PerformClick()
                For i = 1 To 38
                    ' With 7 typed, i=1 puts A in box (26 Mod 38)+1 = 27, i=13 puts M in box (38
                    ' Mod 38)+1 = 1, and i=14 puts N in box 2.
                    Assert.Equal(Characters(i - 1).ToString(), Box(board, (25 + i) Mod 38 + 1).Text)
                Next
            Next
            ' "12ab" reads as 12, whose digits are shuffled to 12 or 21: start box 5 or 8.
            board.Display2.Text = "12ab"
            board.Button1.PerformClick()
            Assert.Contains("A", {Box(board, 5).Text, Box(board, 8).Text})
            ' A small number is shuffled as the digits of .00009, never of 9E-05: 0.9, 0.09 or
            ' less gives start box 34, 3 or 38.
            board.Display2.Text = "0.00009"
            board.Button1.PerformClick()
            Assert.Contains("A", {Box(board, 34).Text, Box(board, 3).Text, Box(board, 38).Text})
        End Using
    End Sub

    <Fact>
    Public Sub GArmsTheBoardAndChecksTheMarkerOnceAndSSendsItHome()
        Using board = AcceptedBoard()
            board.Button3.PerformClick()
            ' Before any deal, a hover while G shows neither arms the board nor starts the timer.
            Raise(board.Box1, "OnMouseEnter", EventArgs.Empty)
            Assert.Equal("G", board.Button3.Text)
            Assert.False(board.Timer1.Enabled)

            board.Display2.Text = "7"
            board.Button1.PerformClick()
            ' With 7 typed, box 31 holds E, because i=5 gives (30 Mod 38)+1 = 31.
            Dim e = Box(board, 31)
            ' Each round centres the marker on box 31, then presses G (the caption becomes S) and
            ' S. The loop ends once Display shows a pick.
            CheckUntilPicked(board, Sub()
                                        PlaceMarker(board, e.Left + e.Width \ 2, e.Top + e.Height \ 2)
                                        board.Button3.PerformClick()
                                        Assert.Equal("S", board.Button3.Text)
                                        board.Button3.PerformClick()
                                    End Sub)
            Assert.Equal("E", board.Display.Text)
            Assert.Equal("G", board.Button3.Text)
            Assert.Equal(Home, board.Heart.Location)
            board.Button3.PerformClick()
            ' After the pick the board can be armed again, and a hover restarts the timer.
            Raise(board.Box1, "OnMouseEnter", EventArgs.Empty)
            Assert.True(board.Timer1.Enabled)
            ' S while the run goes stops it, so no later tick moves the marker off home.
            board.Heart.Location = Point.Empty
            board.Button3.PerformClick()
            Assert.False(board.Timer1.Enabled)
            Assert.Equal(Home, board.Heart.Location)
        End Using
    End Sub

    <Fact>
    Public Sub EveryHoverClickAndWheelStartsTheRunOnlyWhileArmed()
        Using board = AcceptedBoard()
            board.Button1.PerformClick()
            ' The triggers are a click on the form, a wheel turn, and a hover on each listed
            ' control and on all 38 boxes.
            Dim triggers As New List(Of Action) From {
                Sub() Raise(board, "OnClick", EventArgs.Empty),
                Sub() Raise(board, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 120))}
            For Each hovered As Control In {board.Button4, board.Button5, board.Button6, board.Button7, board.YesBox, board.NoBox, board.tripdisplay}.Concat(Enumerable.Range(1, 38).Select(Function(n) Box(board, n)))
                triggers.Add(Sub() Raise(hovered, "OnMouseEnter", EventArgs.Empty))
            Next
            ' Each trigger must do nothing after Button2 disarms the board and must start the
            ' timer after G arms it.
            For Each trigger In triggers
                board.Button2.PerformClick()
                trigger()
                Assert.False(board.Timer1.Enabled)
                board.Button3.PerformClick()
                trigger()
                Assert.True(board.Timer1.Enabled)
            Next

            Dim watch = Stopwatch.StartNew()
            ' Messages are pumped for up to five seconds so that timer ticks can move the marker
            ' off home.
            Do While board.Heart.Location = Home AndAlso watch.ElapsedMilliseconds < 5000
                Application.DoEvents()
            Loop
            board.Timer1.Enabled = False
            ' The centre is found with integer halves, as PlaceMarker uses.
            Dim centre = board.Heart.Location + New Size(board.Heart.Width \ 2, board.Heart.Height \ 2)
            Assert.NotEqual(Home, board.Heart.Location)
            Assert.InRange(centre.X, 0, 592)
            Assert.InRange(centre.Y, 0, 386)
        End Using
    End Sub

    <Fact>
    Public Sub APickNeedsTheMarkersCentreInsideABoxAndStopsTheRun()
        Using board = AcceptedBoard()
            board.Display2.Text = "7"
            board.Button1.PerformClick()
            board.Button3.PerformClick()
            Raise(board.Box31, "OnMouseEnter", EventArgs.Empty)
            Dim e = Box(board, 31)

            ' The marker is 22 high, so its centre sits on the box's top edge exactly.
            PlaceMarker(board, e.Left + e.Width \ 2, e.Top)
            ' With the centre on the edge, 500 checks never pick, so Display stays empty and the
            ' run continues.
            CheckUntilPicked(board, AddressOf board.checkoverlap, 500)
            Assert.Equal("", board.Display.Text)
            Assert.True(board.Timer1.Enabled)

            ' One pixel lower puts the centre inside box 31, so the check picks E and stops the
            ' timer.
            PlaceMarker(board, e.Left + e.Width \ 2, e.Top + 1)
            CheckUntilPicked(board, AddressOf board.checkoverlap)
            Assert.Equal("E", board.Display.Text)
            Assert.False(board.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub RestartStopsTheRunClearsTheDisplayAndSendsTheMarkerHome()
        Using board = AcceptedBoard()
            board.Button1.PerformClick()
            board.Button3.PerformClick()
            Raise(board.Button4, "OnMouseEnter", EventArgs.Empty)
            board.Display.Text = "HI"
            board.Heart.Location = Point.Empty
            ' Button2 is pressed mid-run, after Display and the marker were both changed by hand.
            board.Button2.PerformClick()
            Assert.False(board.Timer1.Enabled)
            Assert.Equal("", board.Display.Text)
            Assert.Equal(Home, board.Heart.Location)
            Assert.Equal("G", board.Button3.Text)
        End Using
    End Sub

End Class
