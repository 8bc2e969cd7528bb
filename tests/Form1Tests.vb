Imports Xunit

Public Class Form1Tests

    <Fact>
    Public Sub StartMakesForm1TheMainForm()
        Dim mainForm = New StartProbe().CreateMainForm()
        Assert.IsType(Of Ping.Form1)(mainForm)
        Assert.Equal("Ping - samplesite.example", mainForm.Text)
    End Sub

    <Fact>
    Public Sub PingButtonShowsElapsedTime()
        Using form As New Ping.Form1
            ' PerformClick only raises Click when the button can be selected, which needs a
            ' visible form, so the form is shown first.
            form.Show()
            form.TextBox1.Text = "127.0.0.1"
            form.Button1.PerformClick()
            ' The pattern only passes if the ping to loopback finishes in under one minute.
            Assert.Matches("^Elapsed Time: 00:00:\d\d\.\d+$", form.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PingThrowsOnAnAddressWithHttp()
        Using form As New Ping.Form1
            ' Any exception type satisfies the test.
            Assert.ThrowsAny(Of Exception)(Function() form.ping("http://localhost"))
        End Using
    End Sub

    ''' <summary>
    ''' Subclassing exposes the protected OnCreateMainForm and MainForm, so the startup form is
    ''' built without running the application.
    ''' </summary>
    Private Class StartProbe
        Inherits Ping.My.MyApplication

        Public Function CreateMainForm() As System.Windows.Forms.Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

End Class
