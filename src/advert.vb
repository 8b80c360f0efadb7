''' <summary>
''' Button1 hides the form instead of closing it, so the instance stays reusable; clicking the link
''' marks it visited and opens a web page via Process.Start.
''' </summary>
Public Class Advert

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.Hide()

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.books.example/galenslectures.html")
    End Sub
End Class
