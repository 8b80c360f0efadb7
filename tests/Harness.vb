<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as a user would: each test starts in a fresh folder holding the program's
''' .rtf files, and a modal dialog is answered from a timer that ticks inside its message loop.
''' </summary>
Module Harness

    Public Const Characters As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789 ."
    ''' <summary>The marker's home spot.</summary>
    Public ReadOnly Home As New Point(288, 176)

    Sub NewFolder()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        For Each name In {"EULA.rtf", "The Story.rtf"}
            File.Copy(Path.Combine(AppContext.BaseDirectory, name), Path.Combine(folder, name))
        Next
        Directory.SetCurrentDirectory(folder)
    End Sub

    ''' <summary>
    ''' Runs answer on the first visible form of type T once one shows. Disposing the result stops
    ''' the watch.
    ''' </summary>
    Function WhenShown(Of T As Form)(ByVal answer As Action(Of T)) As IDisposable
        Dim watch As New Timer With {.Interval = 20}
        AddHandler watch.Tick,
            Sub()
                Dim shown = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                If shown Is Nothing Then Return
                watch.Stop()
                answer(shown)
            End Sub
        watch.Start()
        Return watch
    End Function

    ''' <summary>
    ''' Accepts the terms in the EULA dialog: I Accept, then Enter.
    ''' </summary>
    Sub Accept(ByVal dialog As EULA)
        dialog.EULAaccept.PerformClick()
        dialog.EULAButton1.PerformClick()
    End Sub

    ''' <summary>
    ''' Shows board, accepting the terms if their dialog opens. Returns the dialog's text, or
    ''' Nothing when no dialog opened.
    ''' </summary>
    Function ShowAcceptingTerms(ByVal board As Form1) As String
        Dim terms As String = Nothing
        Using WhenShown(Of EULA)(Sub(d)
                                     terms = d.RichTextBox1.Text
                                     Accept(d)
                                 End Sub)
            board.Show()
        End Using
        Return terms
    End Function

    ''' <summary>
    ''' The main window as the start opens it in a new folder, with the terms accepted first.
    ''' </summary>
    Function AcceptedBoard() As Form1
        NewFolder()
        Dim board As New Form1
        ShowAcceptingTerms(board)
        Return board
    End Function

    Function Box(ByVal board As Form1, ByVal number As Integer) As TextBox
        Return CType(board.Controls("Box" & number), TextBox)
    End Function

    ''' <summary>
    ''' The characters of the 38 letter boxes, sorted.
    ''' </summary>
    Function Dealt(ByVal board As Form1) As String
        Return String.Concat(Enumerable.Range(1, 38).Select(Function(n) Box(board, n).Text).OrderBy(Function(c) c))
    End Function

    ''' <summary>
    ''' Raises a control's mouse or click event as the user's hover, click or wheel would.
    ''' </summary>
    Sub Raise(ByVal target As Control, ByVal onEvent As String, ByVal e As EventArgs)
        target.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' Puts the marker's centre on the point x, y.
    ''' </summary>
    Sub PlaceMarker(ByVal board As Form1, ByVal x As Integer, ByVal y As Integer)
        board.Heart.Location = New Point(x - board.Heart.Width \ 2, y - board.Heart.Height \ 2)
    End Sub

    ''' <summary>
    ''' Repeats check until Display holds text, at most tries times.
    ''' </summary>
    Sub CheckUntilPicked(ByVal board As Form1, ByVal check As Action, Optional ByVal tries As Integer = 2000)
        For i = 1 To tries
            check()
            If board.Display.Text <> "" Then Return
        Next
    End Sub

End Module
