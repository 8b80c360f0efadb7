''' <summary>
''' Drives the program as a user would: each test starts in a fresh folder holding the program's
''' .rtf files, and a modal dialog is answered from a timer that ticks inside its message loop.
''' </summary>
Module Harness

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
    ''' The main window as the start opens it in a new folder, with the terms accepted first.
    ''' </summary>
    Function AcceptedBoard() As Form1
        NewFolder()
        Dim board As New Form1
        Using WhenShown(Of EULA)(AddressOf Accept)
            board.Show()
        End Using
        Return board
    End Function

End Module
