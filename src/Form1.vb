' Pings the host typed in the text box when the button is clicked, then shows the elapsed time in
' the label or an error box on failure.
Imports System.Net.NetworkInformation

Public Class Form1

    Function ping(ByVal server As String) As String
        Dim sw As New Stopwatch
        sw.Start()
        ' The timed span includes the whole call, not only the round trip; no reply is turned into
        ' a thrown exception.
        If Not My.Computer.Network.Ping(server) Then Throw New PingException("No reply from " + server)
        sw.Stop()
        Return sw.Elapsed.ToString
    End Function

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            Label1.Text = "Elapsed Time: " + ping(TextBox1.Text)
        Catch ex As Exception
            ' Every failure, whether no reply or a bad host name, gets this one message.
            MsgBox("An error has occured", MsgBoxStyle.Critical, "Error!")
        End Try
    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
