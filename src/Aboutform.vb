''' <summary>
''' Dialog form where Button1 closes it; no other behaviour defined here.
''' </summary>
Public Class Aboutform

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close() 'exit the form
    End Sub

End Class
