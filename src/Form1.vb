''' <summary>
''' Runs a chance-driven letter board: a Heart control jumps to random spots on the form, and when
''' its center lands inside one of 38 shuffled character boxes, or the YesBox, NoBox or tripdisplay
''' boxes, that text may be appended to Display with a per-character probability. Button1 first
''' needs the license checkbox set during load, then ResetAlphabet scatters the characters of
''' ABstring over Box1 to Box38 through the shared cursor k and the closeed flags, which assign
''' updates. The lightoff flag, set by Button3 and cleared by Button2, gates every hover, click and
''' wheel handler that starts Timer1. Each tick moves the Heart and calls checkoverlap, which runs
''' checkabox over every box in a fixed order. A successful roll there stops the timer, and the
''' button field sets how many random draws a tick discards.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' These dialogs are created once with the form and reused, so state set on them persists
    ''' between showings, such as EULA1's accept checkbox, which Button1 tests.
    ''' </summary>
    Dim EULA1 As New EULA
    Dim Story1 As New Story
    Dim aboutform3 As New Aboutform
    ''' <summary>
    ''' Stays 0 until Button1 passes the license check; until then Button3 returns at once.
    ''' </summary>
    Dim open As Short
    ''' <summary>
    ''' Set to 1 by assign when a character lands in a free box; ResetAlphabet keeps probing while
    ''' it is 0.
    ''' </summary>
    Dim assigned As Integer
    Dim ABstring, ABCstring, leftstring, rightstring, boxdummy, button, newmodifier, modstring As String
    ''' <summary>
    ''' x is the draw multiplier Timer1_Tick uses; modifier is the 0-to-1 fraction ResetAlphabet
    ''' turns into a starting box number.
    ''' </summary>
    Dim x, modifier As Single
    ''' <summary>
    ''' closeed(1) to closeed(38) mark boxes already holding a character this shuffle; k is the box
    ''' cursor shared by ResetAlphabet and assign; accounting and centerhit carry the overlap tally
    ''' between checkabox calls.
    ''' </summary>
    Dim closeed(50), i, j, k, place, accounting, endthecheck, boxcount, finalbox, lightoff, centerhit As Integer
    Dim boxxnumber, boxnumber, retimer, stopped, numchar, numchar2 As Integer
    Dim letter As String
    Dim graphobject As Graphics
    Private frmAdvert As New Advert
    Dim heartX, heartY, randomX, randomY, targetX, targetY As Single
    Dim resetclicked As Integer

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Fills the Advert form's labels with quoted endorsements and their attributions, then shows
    ''' it modelessly, so the main form stays usable and each click reuses the same frmAdvert
    ''' instance.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        frmAdvert.sacks.Text = "It is challenging to combine a novel with ´lectures´ and Galdenex does so ingeniously in GALEN´S LECTURES. It is certainly very readable."
        frmAdvert.sacks2.Text = "-- Oliver Sacks, M.D., Author of AWAKENINGS, THE MAN WHO MISTOOK HIS WIFE FOR A HAT and UNCLE TUNGSTEN."
        frmAdvert.hoffmann.Text = "The chemistry within the lectures is beautifully done. The chemistry outside of the lectures is excellent. The lectures and the remainder of the narrative are in a symbiotic relationship.  Galen is a well worked through and believable character."
        frmAdvert.hoffmann2.Text = "-- Dr. Roald Hoffmann, Frank H. T. Rhodes Professor of Humane Letters at Cornell University and 1981 Nobel Laureate."
        frmAdvert.volk.Text = "A well crafted story for those with an interest in chemistry. A unique and recommended narrative."
        frmAdvert.volk2.Text = "-- Carol Volk, Midwest Book Review"
        frmAdvert.Robins.Text = "A compelling story. I really enjoyed it very much."
        frmAdvert.robins2.Text = "-- Jeffrey Robbins, Editor, Perseus Books."
        frmAdvert.Show()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rate As String
        ' Exactly 38 characters, one per box: 26 letters, 10 digits, a space and a period.
        ' ResetAlphabet takes character i for loop index i, so this length must match boxnumber.
        ABstring = "ABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789 ."
        ' Any failure from here, such as a missing Acceptance.txt, jumps to L0, which shows the
        ' license dialog instead.
        On Error GoTo L0
        FileOpen(1, "Acceptance.txt", OpenMode.Input)
        Input(1, rate)
        ' FileClose with no argument closes every file opened through FileOpen, not just number 1.
        FileClose()
        ' Only the first field read from the file is compared, and it must equal the acceptance
        ' sentence exactly; anything else brings up the dialog.
        If rate = "I accept the conditions." Then
            EULA1.EULAaccept.Checked = True
            EULA1.EULAdecline.Checked = False
        Else
            ' The dialog is modal; whatever is left in its accept checkbox decides whether Button1
            ' will start a round.
            EULA1.RichTextBox1.LoadFile("EULA.rtf")
            EULA1.ShowDialog()
        End If
        ' Error trapping is switched off before the setup below, so failures there are not routed
        ' to L0.
        On Error GoTo 0
        graphobject = CreateGraphics()
        stopped = 1
        lightoff = 0
        Exit Sub
' Reached only on an error; the sub ends after the dialog, so graphobject, stopped and lightoff
' keep their defaults on this path.
L0:     EULA1.RichTextBox1.LoadFile("EULA.rtf")
        EULA1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Starts a round: ResetAlphabet leaves lightoff at 1, and it is set back to 0 here, so the
    ''' heart stays still until Button3 is pressed.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If EULA1.EULAaccept.Checked = False Then Exit Sub
        open = 1
        ResetAlphabet()
        lightoff = 0
        Button3.Text = "G"
        Heart.Left = 288
        Heart.Top = 176
    End Sub

    ''' <summary>
    ''' Tries to place the current letter in box k. If closeed(k) is free it returns letter, marks
    ''' the box and sets assigned; otherwise it advances k, wrapping from boxnumber + 1 to 1, and
    ''' returns the box's own text, so the caller's assignment leaves that box as it was. The
    ''' parameter shadows the boxdummy field, so only the return value reaches the box.
    ''' </summary>
    Function assign(ByVal boxdummy As String)
        If closeed(k) = 0 Then
            boxdummy = letter
            closeed(k) = 1
            assigned = 1
        Else
            k = k + 1
            If k = boxnumber + 1 Then k = 1
        End If
        Return boxdummy
    End Function

    ''' <summary>
    ''' Gives each of the 38 characters a distinct box by picking a start box k from modifier and
    ''' probing forward with assign until a free one is found. Character i finds at most i - 1 boxes
    ''' taken and the cursor wraps, so the probe loop always ends. The seed is the last seven
    ''' characters of Display2 when they parse to a non-zero number, otherwise Rnd.
    ''' </summary>
    Sub ResetAlphabet()
        Heart.Left = 288
        Heart.Top = 176
        Display.Text = ""
        lightoff = 1
        boxnumber = 38
        ' Every box starts free, and every box is overwritten, since 38 characters fill 38 boxes.
        For i = 1 To boxnumber
            closeed(i) = 0
        Next
        modifier = 0
        For i = 1 To boxnumber
            newmodifier = ""
            Randomize()
            ' Display2 is read on every iteration and cleared only at the end, so a seed there
            ' gives each character a fresh shuffle of the same digits.
            modifier = Val(Strings.Right(Display2.Text, 7))
            ' With no usable seed, modifier is already a fraction in [0, 1) and newmodifier stays
            ' empty, so the check below keeps it.
            If modifier = 0 Then
                modifier = Rnd()
            Else
                ' Written as Str writes it, with a leading space or minus sign before the digits,
                ' but never in exponent notation, whose E and sign the shuffle would turn into a
                ' huge or negative value. That first character is dropped so only the digits and
                ' any decimal point are shuffled.
                modstring = Format(modifier, " #.######;-#.######")
                numchar = Len(modstring)
                modstring = Strings.Right(modstring, numchar - 1)
                numchar = numchar - 1
                numchar2 = numchar
                ' Takes a random remaining character, appends it and cuts it out of modstring, so
                ' after numchar passes newmodifier is a permutation of the characters; from 1234
                ' the draws might give 4312.
                For j = 1 To numchar
                    Randomize()
                    ' Rnd times numchar2 is rounded to a whole number from 0 to numchar2, and 0 is
                    ' folded onto the last position, keeping place a valid 1-based index.
                    place = Rnd() * numchar2
                    If place = 0 Then place = numchar2
                    newmodifier = newmodifier + Mid(modstring, place, 1)
                    modstring = Strings.Left(modstring, place - 1) + Strings.Right(modstring, numchar2 - place)
                    numchar2 = numchar2 - 1
                Next
            End If
            ' Only a shuffled value that parses to zero leaves modifier unchanged.
            If Val(newmodifier) <> 0 Then modifier = Val(newmodifier)
            ' Scales by tenths into the 0-to-1 range: 4312 becomes 431.2, 43.12, 4.312 and then
            ' about 0.4312.
            If modifier > 1 Then
                Do While modifier > 1
                    modifier = modifier * 0.1
                Loop
            End If
            ' Converting to Integer rounds, so k runs from 0 to 38 and 0 is moved to 38. With
            ' modifier 0.4312, 0.4312 * 38 is about 16.39, which rounds to 16, so probing starts
            ' at Box16.
            k = modifier * boxnumber
            If k = 0 Then k = boxnumber
            letter = Mid(ABstring, i, 1)
            assigned = 0
            ' Each pass calls assign on box k; when that box is taken assign moves k on and the
            ' next pass dispatches to the following box.
            Do While assigned = 0
                Select Case k
                    Case 1
                        Box1.Text = assign(Box1.Text)
                    Case 2
                        Box2.Text = assign(Box2.Text)
                    Case 3
                        Box3.Text = assign(Box3.Text)
                    Case 4
                        Box4.Text = assign(Box4.Text)
                    Case 5
                        Box5.Text = assign(Box5.Text)
                    Case 6
                        Box6.Text = assign(Box6.Text)
                    Case 7
                        Box7.Text = assign(Box7.Text)
                    Case 8
                        Box8.Text = assign(Box8.Text)
                    Case 9
                        Box9.Text = assign(Box9.Text)
                    Case 10
                        Box10.Text = assign(Box10.Text)
                    Case 11
                        Box11.Text = assign(Box11.Text)
                    Case 12
                        Box12.Text = assign(Box12.Text)
                    Case 13
                        Box13.Text = assign(Box13.Text)
                    Case 14
                        Box14.Text = assign(Box14.Text)
                    Case 15
                        Box15.Text = assign(Box15.Text)
                    Case 16
                        Box16.Text = assign(Box16.Text)
                    Case 17
                        Box17.Text = assign(Box17.Text)
                    Case 18
                        Box18.Text = assign(Box18.Text)
                    Case 19
                        Box19.Text = assign(Box19.Text)
                    Case 20
                        Box20.Text = assign(Box20.Text)
                    Case 21
                        Box21.Text = assign(Box21.Text)
                    Case 22
                        Box22.Text = assign(Box22.Text)
                    Case 23
                        Box23.Text = assign(Box23.Text)
                    Case 24
                        Box24.Text = assign(Box24.Text)
                    Case 25
                        Box25.Text = assign(Box25.Text)
                    Case 26
                        Box26.Text = assign(Box26.Text)
                    Case 27
                        Box27.Text = assign(Box27.Text)
                    Case 28
                        Box28.Text = assign(Box28.Text)
                    Case 29
                        Box29.Text = assign(Box29.Text)
                    Case 30
                        Box30.Text = assign(Box30.Text)
                    Case 31
                        Box31.Text = assign(Box31.Text)
                    Case 32
                        Box32.Text = assign(Box32.Text)
                    Case 33
                        Box33.Text = assign(Box33.Text)
                    Case 34
                        Box34.Text = assign(Box34.Text)
                    Case 35
                        Box35.Text = assign(Box35.Text)
                    Case 36
                        Box36.Text = assign(Box36.Text)
                    Case 37
                        Box37.Text = assign(Box37.Text)
                    Case 38
                        Box38.Text = assign(Box38.Text)
                End Select
            Loop
        Next
        ' tripdisplay gets three characters chosen at random from the same string, repeats
        ' allowed; a rounded draw of 0 maps to position numchar, 3, which is C.
        numchar = 3
        ABCstring = ABstring
        boxxnumber = boxnumber
        tripdisplay.Text = ""
        For j = 1 To 3
            Randomize()
            place = Rnd() * boxnumber
            If place = 0 Then place = numchar
            tripdisplay.Text = tripdisplay.Text + Mid(ABCstring, place, 1)
        Next
        ' Clearing Display2 means the next reset falls back to Rnd unless Display2 is filled
        ' again.
        Display2.Text = ""
    End Sub

    ''' <summary>
    ''' Stops motion and clears the collected text without reshuffling the boxes; open is untouched,
    ''' so Button3 still works.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Timer1.Enabled = False
        Heart.Left = 288
        Heart.Top = 176
        Display.Text = ""
        lightoff = 0
        Button3.Text = "G"
    End Sub

    ''' <summary>
    ''' Toggles lightoff. From 0 it sets 1 and runs one overlap check at the heart's current spot,
    ''' which does not start Timer1; the hover, click and wheel handlers do that once lightoff is 1.
    ''' From 1 it stops the timer and recenters the heart at 288, 176.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If open = 0 Then Exit Sub
        Select Case lightoff
            Case 0
                Button3.Text = "S"
                lightoff = 1
                checkoverlap()
            Case 1
                Timer1.Enabled = False
                lightoff = 0
                Button3.Text = "G"
                Heart.Left = 288
                Heart.Top = 176
        End Select
    End Sub

    ''' <summary>
    ''' Tests every box in a fixed order: the 38 character boxes, then YesBox and NoBox with the
    ''' words Yes and No, then tripdisplay with its whole three-character text. accounting is not
    ''' reset between boxes unless a roll succeeds, but checkabox also needs a center hit, so the
    ''' carried tally never triggers a roll by itself.
    ''' </summary>
    Sub checkoverlap()
        accounting = 0
        boxcount = 0
        finalbox = 0
        checkabox(Box1, Box1.Text)
        checkabox(Box2, Box2.Text)
        checkabox(Box3, Box3.Text)
        checkabox(Box4, Box4.Text)
        checkabox(Box5, Box5.Text)
        checkabox(Box6, Box6.Text)
        checkabox(Box7, Box7.Text)
        checkabox(Box8, Box8.Text)
        checkabox(Box9, Box9.Text)
        checkabox(Box10, Box10.Text)
        checkabox(Box11, Box11.Text)
        checkabox(Box12, Box12.Text)
        checkabox(Box13, Box13.Text)
        checkabox(Box14, Box14.Text)
        checkabox(Box15, Box15.Text)
        checkabox(Box16, Box16.Text)
        checkabox(Box17, Box17.Text)
        checkabox(Box18, Box18.Text)
        checkabox(Box19, Box19.Text)
        checkabox(Box20, Box20.Text)
        checkabox(Box21, Box21.Text)
        checkabox(Box22, Box22.Text)
        checkabox(Box23, Box23.Text)
        checkabox(Box24, Box24.Text)
        checkabox(Box25, Box25.Text)
        checkabox(Box26, Box26.Text)
        checkabox(Box27, Box27.Text)
        checkabox(Box28, Box28.Text)
        checkabox(Box29, Box29.Text)
        checkabox(Box30, Box30.Text)
        checkabox(Box31, Box31.Text)
        checkabox(Box32, Box32.Text)
        checkabox(Box33, Box33.Text)
        checkabox(Box34, Box34.Text)
        checkabox(Box35, Box35.Text)
        checkabox(Box36, Box36.Text)
        checkabox(Box37, Box37.Text)
        checkabox(Box38, Box38.Text)
        checkabox(YesBox, "Yes")
        checkabox(NoBox, "No")
        checkabox(tripdisplay, tripdisplay.Text)
    End Sub

    ''' <summary>
    ''' Rolls for one box only when the heart's center lies strictly inside the box; the four corner
    ''' tests just add to accounting. A successful roll appends the box's text to Display and stops
    ''' Timer1, yet the remaining boxes are still checked in the same pass, so overlapping boxes
    ''' could each add their text. letterbox is late bound, so any control with Location and Size is
    ''' accepted.
    ''' </summary>
    Sub checkabox(ByVal letterbox As Object, ByVal boxletter As Object)
        Dim roll As Single
        Dim hlx, hly, hcy As Single
        Dim hhx, hhy As Single
        Dim blx, bly, bhx, bhy As Single
        Dim odds2, hcx As Single
        hlx = Heart.Location.X
        hly = Heart.Location.Y
        hhy = Heart.Location.Y + Heart.Size.Height
        hhx = Heart.Location.X + Heart.Size.Width
        hcx = Heart.Location.X + Heart.Size.Width / 2
        hcy = Heart.Location.Y + Heart.Size.Height / 2
        blx = letterbox.Location.X
        bly = letterbox.Location.Y
        bhy = letterbox.Location.Y + letterbox.Size.Height
        bhx = letterbox.Location.X + letterbox.Size.Width
        centerhit = 0
        ' Strict comparisons mean a center exactly on an edge counts as outside: for a box
        ' spanning x 100 to 140, a center at 100 misses and one at 101 can hit.
        If hcx < bhx And hcx > blx And hcy < bhy And hcy > bly Then
            accounting = accounting + 1
            centerhit = 1
        End If
        If hlx < bhx And hlx > blx And hhy < bhy And hhy > bly Then accounting = accounting + 1
        If hlx < bhx And hlx > blx And hly < bhy And hly > bly Then accounting = accounting + 1
        If hhx < bhx And hhx > blx And hhy < bhy And hhy > bly Then accounting = accounting + 1
        If hhx < bhx And hhx > blx And hly < bhy And hly > bly Then accounting = accounting + 1
        If accounting > 0 And centerhit <> 0 Then
            odds2 = ODDS(boxletter)
            Randomize()
            ' roll lies in [0, 100), so a hit succeeds with about ODDS/100 chance; E at 12.702
            ' succeeds roughly one time in eight.
            roll = Rnd() * 100
            If roll <= odds2 Then
                Display.Text = Display.Text + boxletter
                accounting = 0
                centerhit = 0
                Timer1.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns a percent chance for a box's text: letters carry individual weights, highest for E,
    ''' T and A; each digit gets 3, space 12, period 1.4, Yes and No 3/7 or about 0.43, and anything
    ''' else 0.1, which covers the three-character tripdisplay text. The Object result is compared
    ''' with the Single roll through late binding.
    ''' </summary>
    Private Function ODDS(ByVal letter) As Object
        Dim digitodds As Single
        digitodds = 3
        Select Case letter
            Case "Yes"
                Return digitodds / 7
            Case "No"
                Return digitodds / 7
            Case "A"
                Return 8.167
            Case "B"
                Return 1.492
            Case "C"
                Return 2.782
            Case "D"
                Return 4.253
            Case "E"
                Return 12.702
            Case "F"
                Return 2.228
            Case "G"
                Return 2.015
            Case "H"
                Return 6.094
            Case "I"
                Return 6.996
            Case "J"
                Return 0.153
            Case "K"
                Return 0.772
            Case "L"
                Return 4.025
            Case "M"
                Return 2.406
            Case "N"
                Return 6.749
            Case "O"
                Return 7.507
            Case "P"
                Return 1.929
            Case "Q"
                Return 0.095
            Case "R"
                Return 5.987
            Case "S"
                Return 6.327
            Case "T"
                Return 9.056
            Case "U"
                Return 2.758
            Case "V"
                Return 0.978
            Case "W"
                Return 2.36
            Case "X"
                Return 0.15
            Case "Y"
                Return 1.974
            Case "Z"
                Return 0.074
            Case "1"
                Return digitodds
            Case "2"
                Return digitodds
            Case "3"
                Return digitodds
            Case "4"
                Return digitodds
            Case "5"
                Return digitodds
            Case "6"
                Return digitodds
            Case "7"
                Return digitodds
            Case "8"
                Return digitodds
            Case "9"
                Return digitodds
            Case "0"
                Return digitodds
            Case " "
                Return 12
            Case "."
                Return 1.4
            Case Else
                Return 0.1
        End Select
    End Function

    ''' <summary>
    ''' Moves the heart to a random point and rechecks overlaps. x starts at 4 and the button mode
    ''' replaces it with 1, 3, 5 or 7; after reseeding, randomX keeps the last of 3x draws and
    ''' randomY the last of the next 2x. With laugh, x is 5, so fifteen draws feed X and ten feed Y.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        x = 4
        Select Case button
            Case "run"
                x = 1
            Case "hide"
                x = 3
            Case "laugh"
                x = 5
            Case "steal"
                x = 7
        End Select
        heartX = Heart.Location.X + Heart.Size.Width / 2
        heartY = Heart.Location.Y + Heart.Size.Height / 2
        Randomize()
        For i = 1 To 3 * x
            randomX = Rnd()
        Next
        For i = 1 To 2 * x
            randomY = Rnd()
        Next
        targetX = randomX * 592
        targetY = randomY * 386
        ' Offsetting by half the size makes targetX, targetY the heart's center, the point
        ' checkabox tests; the center falls within a 592 by 386 area, so the edges can extend past
        ' it.
        Heart.Left = targetX - Heart.Size.Width / 2
        Heart.Top = targetY - Heart.Size.Height / 2
        checkoverlap()
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove

    End Sub

    ''' <summary>
    ''' A click, like a hover, only starts Timer1 while lightoff is 1, and leaves the button mode as
    ''' it was.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If lightoff = 1 Then Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Starts the timer only. The hovers below also store a name for Timer1_Tick, not their own
    ''' caption: Button6 stores "run", Button7 "hide" and Button4 "laugh".
    ''' </summary>
    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
    End Sub


    Private Sub Button6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        button = "run"
    End Sub

    Private Sub Button7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        button = "hide"
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        button = "laugh"
    End Sub

    ''' <summary>
    ''' The wheel selects steal, the largest multiplier, 7, so each tick discards the most draws.
    ''' </summary>
    Private Sub Form1_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseWheel
        If lightoff = 1 Then Timer1.Enabled = True
        button = "steal"
    End Sub

    Private Sub Form1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Enter

    End Sub

    ''' <summary>
    ''' A click on the form itself also selects laugh.
    ''' </summary>
    Private Sub Form1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        If lightoff = 1 Then Timer1.Enabled = True
        button = "laugh"
    End Sub

    ''' <summary>
    ''' Each box hover restarts Timer1 while lightoff is 1, so moving the pointer across the board
    ''' sets the heart jumping again after a hit has stopped it.
    ''' </summary>
    Private Sub Box1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box1.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 1
    End Sub

    Private Sub Box2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box2.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 2
    End Sub

    Private Sub Box3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box3.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 3
    End Sub

    Private Sub Box4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box4.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 4
    End Sub

    Private Sub Box5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box5.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 5
    End Sub

    Private Sub Box6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box6.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 6
    End Sub

    Private Sub Box7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box7.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 7
    End Sub

    Private Sub Box8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box8.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 8
    End Sub

    Private Sub Box9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box9.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 9
    End Sub

    Private Sub Box10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box10.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 10
    End Sub

    Private Sub Box11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box11.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 1
    End Sub

    Private Sub Box12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box12.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 2
    End Sub

    Private Sub Box13_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box13.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 3
    End Sub

    Private Sub Box14_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box14.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 4
    End Sub

    Private Sub Box15_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box15.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 5
    End Sub

    Private Sub Box16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box16.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 6
    End Sub

    Private Sub Box17_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box17.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 7
    End Sub

    Private Sub Box18_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box18.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 8
    End Sub

    Private Sub Box19_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box19.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 9
    End Sub

    Private Sub Box20_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box20.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 10
    End Sub

    Private Sub Box21_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box21.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 1
    End Sub

    Private Sub Box22_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box22.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 2
    End Sub

    Private Sub Box23_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box23.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 3
    End Sub

    Private Sub Box24_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box24.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 4
    End Sub

    Private Sub Box25_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box25.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 5
    End Sub

    Private Sub Box26_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box26.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 6
    End Sub

    Private Sub Box27_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box27.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 7
    End Sub

    Private Sub Box28_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box28.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 8
    End Sub

    Private Sub Box29_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box29.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 9
    End Sub

    Private Sub Box30_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box30.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 10
    End Sub

    Private Sub Box31_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box31.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 1
    End Sub

    Private Sub Box32_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box32.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 2
    End Sub

    Private Sub Box33_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box33.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 3
    End Sub

    Private Sub Box34_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box34.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 4
    End Sub

    Private Sub Box35_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box35.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 5
    End Sub

    Private Sub Box36_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box36.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 6
    End Sub

    Private Sub Box37_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box37.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 7
    End Sub

    Private Sub Box38_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box38.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 8
    End Sub

    Private Sub YesBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles YesBox.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 8
    End Sub

    Private Sub NoBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NoBox.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 7
    End Sub
    Private Sub tripdisplay_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tripdisplay.MouseEnter
        If lightoff = 1 Then Timer1.Enabled = True
        x = 6
    End Sub


    ''' <summary>
    ''' Loads the story file into the Story dialog; if loading or showing fails, control goes to L0
    ''' and the message appears in Display, the same box that collects letters.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        On Error GoTo L0
        Story1.RichTextBox1.LoadFile("The Story.rtf")
        Story1.ShowDialog()
        On Error GoTo 0
        Exit Sub
L0:     Display.Text = "Story file is lost."
    End Sub

    ''' <summary>
    ''' Fills the about dialog's labels before showing it modally; the same aboutform3 instance is
    ''' reused on each click.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        aboutform3.Text = "Alien Communicator 1.0 by Mark Galdenex."
        aboutform3.Title.Text = "ALIEN COMMUNICATOR 1.00."
        aboutform3.DescriptionLabel.Text = "This software is freeware."
        aboutform3.lblDisclaimer.Text = "This software comes with no warranty of any kind. Us it at your own risk and for amusement only. It is not to be reverse engineered or modified in anyway. It may be freely distributed as is."
        aboutform3.lblVersion.Text = "by Mark Galdenex.  (http://www.author.example)"
        aboutform3.ShowDialog()
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, without closing forms through their normal closing
    ''' events.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        End
    End Sub

End Class
