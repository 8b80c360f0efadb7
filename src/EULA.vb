' Gates the program on licence acceptance. The button quits the whole application unless the
' accept box is checked; otherwise it records acceptance in Acceptance.txt and closes the form.
' The two check boxes each clear the other when they change.
Option Explicit On 
Option Strict On

Public Class EULA

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub

    Private Sub EULAButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EULAButton1.Click
        Dim strMsg As String
        If EULAaccept.Checked = True Then
            ' Any error while opening or reading the file, such as the file not existing yet,
            ' jumps to Safe.
            On Error GoTo Safe
            FileOpen(1, "Acceptance.txt", OpenMode.Input)
            Input(1, strMsg)
            FileClose()
            If strMsg = "I accept the conditions." Then
                Me.Close()
            End If
            On Error GoTo 0
        Else
            End

        End If
' This is reached from the error handler and also by falling through after a successful read, so
' the acceptance line is rewritten in both cases.
Safe:
        FileClose()
        FileOpen(1, "Acceptance.txt", OpenMode.Output)
        PrintLine(1, "I accept the conditions.")
        FileClose()
        Me.Close()
    End Sub

    Private Sub EULAaccept_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EULAaccept.CheckedChanged
        EULAdecline.Checked = False
    End Sub

    Private Sub EULAdecline_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EULAdecline.CheckedChanged
        EULAaccept.Checked = False
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True
        ' Opens the lectures page with the system's default handler for the address.
        System.Diagnostics.Process.Start("http://www.lectures.example/lectures.html")

    End Sub
End Class
