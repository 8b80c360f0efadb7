Public Class StartTests

    <Fact>
    Public Sub StartShowsTheTermsAndAcceptingThemOpensTheBoard()
        NewFolder()
        Using first As New Form1
            Assert.Contains("TERMS OF USE", ShowAcceptingTerms(first))
        End Using
        Assert.Equal({"I accept the conditions."}, File.ReadAllLines("Acceptance.txt"))

        Using board As New Form1
            ' With the acceptance line already saved, no dialog opens and the board deals at once.
            Assert.Null(ShowAcceptingTerms(board))
            board.Button1.PerformClick()
            Assert.Equal(String.Concat(Characters.OrderBy(Function(c) c)), Dealt(board))
        End Using
    End Sub

    <Fact>
    Public Sub OtherTextInAcceptanceTxtShowsTheTermsAgainAndAcceptingRewritesIt()
        NewFolder()
        ' Any other line in the file makes the dialog open again, and accepting rewrites it.
        File.WriteAllText("Acceptance.txt", "I decline the conditions." & vbCrLf)
        Using board As New Form1
            Assert.NotNull(ShowAcceptingTerms(board))
        End Using
        Assert.Equal({"I accept the conditions."}, File.ReadAllLines("Acceptance.txt"))
    End Sub

End Class
