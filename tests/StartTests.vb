Public Class StartTests

    <Fact>
    Public Sub StartShowsTheTermsAndAcceptingThemOpensTheBoard()
        NewFolder()
        Dim terms As String = Nothing
        Using WhenShown(Of EULA)(Sub(d)
                                     terms = d.RichTextBox1.Text
                                     Accept(d)
                                 End Sub)
            Using first As New Form1
                first.Show()
            End Using
        End Using
        Assert.Contains("TERMS OF USE", terms)
        Assert.Equal({"I accept the conditions."}, File.ReadAllLines("Acceptance.txt"))

        Dim shownAgain = False
        Using WhenShown(Of EULA)(Sub(d)
                                     shownAgain = True
                                     Accept(d)
                                 End Sub)
            Using board As New Form1
                board.Show()
                Assert.False(shownAgain)
                board.Button1.PerformClick()
                Assert.Equal(String.Concat(Characters.OrderBy(Function(c) c)), Dealt(board))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub OtherTextInAcceptanceTxtShowsTheTermsAgainAndAcceptingRewritesIt()
        NewFolder()
        File.WriteAllText("Acceptance.txt", "I decline the conditions." & vbCrLf)
        Dim shown = False
        Using WhenShown(Of EULA)(Sub(d)
                                     shown = True
                                     Accept(d)
                                 End Sub)
            Using board As New Form1
                board.Show()
            End Using
        End Using
        Assert.True(shown)
        Assert.Equal({"I accept the conditions."}, File.ReadAllLines("Acceptance.txt"))
    End Sub

End Class
