Imports System.Diagnostics
Imports System.Threading

Public Class EmailTests

    Public Sub New()
        Node.StartProgram()
    End Sub

    <Fact>
    Public Sub SendEmailDeliversTheMessageToTheLocalSmtpServer()
        ' -u keeps Python's output unbuffered, so each line the SMTP server prints reaches the
        ' redirected pipe at once and the read loop below can see it.
        Dim info As New ProcessStartInfo("/usr/bin/python3", "-u -m aiosmtpd -n -l 127.0.0.1:25")
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Dim smtp As Process = Process.Start(info)
        Try
            ' Gives the server time to bind its port before the click sends the mail.
            Thread.Sleep(1500)
            Node.Run(Sub() PMACSmain.DefInstance.Button1.PerformClick())
            Dim received As New Text.StringBuilder
            Dim line As String = smtp.StandardOutput.ReadLine()
            ' Reading stops at the server's end-of-message marker or at the end of its output,
            ' whichever comes first.
            While line IsNot Nothing AndAlso Not line.Contains("END MESSAGE")
                received.AppendLine(line)
                line = smtp.StandardOutput.ReadLine()
            End While
            Assert.Contains("Subject: Email Demo", received.ToString())
            Assert.Contains("sender@mail.example", received.ToString())
            Assert.Contains("recipient@mail.example", received.ToString())
            Assert.Contains("This is the main body of the email", received.ToString())
        Finally
            ' Killing the server in Finally frees port 25 even when an assertion fails.
            smtp.Kill()
        End Try
    End Sub

End Class
