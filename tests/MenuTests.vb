''' <summary>
''' Tests the three menu items on an accepted board. The Story and About dialogs are answered from
''' WhenShown while their menu click blocks. The advert is found among the open forms after its
''' click returns. A missing story file must give a message in Display instead of a dialog.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub TheStoryOpensWithItsFileAndReturnCloses()
        Using board = AcceptedBoard()
            Dim text As String = Nothing
            Dim opened As Story = Nothing
            Using WhenShown(Of Story)(Sub(d)
                                          opened = d
                                          text = d.RichTextBox1.Text
                                          d.Button1.PerformClick()
                                      End Sub)
                ' The click returns only after Return has closed the dialog.
                board.MenuItem1.PerformClick()
            End Using
            Assert.Contains("THE STORY", text)
            Assert.False(opened.Visible)
            Assert.Equal("", board.Display.Text)

            ' Without its file the story form must never show, and the board reports the loss in
            ' Display instead.
            File.Delete("The Story.rtf")
            opened = Nothing
            Using WhenShown(Of Story)(Sub(d)
                                          opened = d
                                          d.Button1.PerformClick()
                                      End Sub)
                board.MenuItem1.PerformClick()
            End Using
            Assert.Equal("Story file is lost.", board.Display.Text)
            Assert.Null(opened)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsDetailsAndOKClosesIt()
        Using board = AcceptedBoard()
            ' Opening About twice checks that its texts are the same after OK has closed it.
            For Each time In {1, 2}
                Dim shown As String() = Nothing
                Using WhenShown(Of Aboutform)(Sub(d)
                                                  shown = {d.Text, d.Title.Text, d.lblVersion.Text, d.DescriptionLabel.Text, d.lblDisclaimer.Text}
                                                  d.Button1.PerformClick()
                                              End Sub)
                    board.MenuItem3.PerformClick()
                End Using
                ' The first four texts must match exactly, while the disclaimer only has to start
                ' with the given sentence.
                Assert.Equal({"Alien Communicator 1.0 by Mark Galdenex.", "ALIEN COMMUNICATOR 1.00.", "by Mark Galdenex.  (http://www.author.example)", "This software is freeware."}, shown.Take(4))
                Assert.StartsWith("This software comes with no warranty of any kind.", shown(4))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AdShowsTheReviewsAndReturnHidesThem()
        Using board = AcceptedBoard()
            board.MenuItem2.PerformClick()
            ' Single requires exactly one visible advert, which the menu click leaves open without
            ' blocking.
            Dim ad = Application.OpenForms.OfType(Of Advert)().Single(Function(f) f.Visible)
            Assert.True(ad.Visible)
            Assert.StartsWith("It is challenging to combine a novel", ad.sacks.Text)
            Assert.StartsWith("-- Oliver Sacks", ad.sacks2.Text)
            Assert.StartsWith("The chemistry within the lectures", ad.hoffmann.Text)
            Assert.StartsWith("-- Dr. Roald Hoffmann", ad.hoffmann2.Text)
            Assert.StartsWith("A well crafted story", ad.volk.Text)
            Assert.StartsWith("-- Carol Volk", ad.volk2.Text)
            Assert.Equal("A compelling story. I really enjoyed it very much.", ad.Robins.Text)
            Assert.StartsWith("-- Jeffrey Robbins", ad.robins2.Text)
            ad.Button1.PerformClick()
            Assert.False(ad.Visible)
            ' The same advert instance shows again, so Return hides it rather than closing it.
            board.MenuItem2.PerformClick()
            Assert.True(ad.Visible)
        End Using
    End Sub

End Class
