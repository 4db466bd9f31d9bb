Imports System.Net
Imports System.Threading

''' <summary>The update check against a small server on 127.0.0.1 that announces a version.</summary>
Public Class UpdateTests
    Implements IDisposable

    ''' <summary>
    ''' Listens on UpdateServer, the address that Fresh puts in the UpdateFolder setting.
    ''' </summary>
    Private ReadOnly server As New HttpListener
    ''' <summary>
    ''' The body of every response, whatever path is asked for.
    ''' </summary>
    Private announced As String
    ''' <summary>
    ''' Counts requests for /version.txt with Interlocked, because the serving thread writes it
    ''' while the test thread reads it.
    ''' </summary>
    Private asked As Integer

    ''' <summary>
    ''' xUnit makes a new instance for each test and disposes it afterwards, so each test opens and
    ''' closes its own listener on the same port.
    ''' </summary>
    Public Sub New()
        Fresh()
        server.Prefixes.Add(UpdateServer)
        server.Start()
        ' Serves one request at a time until the listener is stopped or closed; GetContext then
        ' throws one of the two caught exceptions, which ends the thread. As a background thread
        ' it cannot keep the test process alive.
        Dim serve As New Thread(Sub()
                                    Try
                                        While True
                                            Dim c = server.GetContext()
                                            If c.Request.Url.AbsolutePath = "/version.txt" Then Interlocked.Increment(asked)
                                            Dim body = Text.Encoding.UTF8.GetBytes(announced)
                                            c.Response.OutputStream.Write(body, 0, body.Length)
                                            c.Response.Close()
                                        End While
                                    Catch ex As HttpListenerException
                                    Catch ex As ObjectDisposedException
                                    End Try
                                End Sub) With {.IsBackground = True}
        serve.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Close()
    End Sub

    ''' <summary>Pumps until the status label shows text, for at most ten seconds.</summary>
    Private Shared Sub WaitFor(f As Form1, text As String)
        ' Ten seconds bound the wait, so a check that never finishes fails at the next assert
        ' instead of hanging.
        Dim until = Date.Now.AddSeconds(10)
        While f.ToolStripStatusLabel2.Text <> text AndAlso Date.Now < until
            Pump(50)
        End While
    End Sub

    <Fact>
    Sub LatestVersionIsReported()
        ' This is the program's own version, 1.0.0.0. The check must end with the latest-version
        ' text, a full progress bar and exactly one request.
        announced = "1.0.0.0"
        Using f As New Form1
            Shown(f)
            WaitFor(f, "You have the latest version!")
            Assert.Equal("You have the latest version!", f.ToolStripStatusLabel2.Text)
            Assert.Equal(100, f.ToolStripProgressBar1.Value)
            Assert.Equal(1, asked)
            ' Checked again with the server gone: said, not taken for the latest version.
            server.Stop()
            ' Clicking the status label runs the check again.
            f.ToolStripStatusLabel2.PerformClick()
            WaitFor(f, "Could not check for update")
            Assert.Equal("Could not check for update", f.ToolStripStatusLabel2.Text)
        End Using
    End Sub

    <Fact>
    Sub NewerVersionIsOfferedAndDownloadedOnYes()
        announced = "1.0.1.0"
        Using f As New Form1
            Dim said = Message(Sub()
                                   Shown(f)
                                   WaitFor(f, "Check for Update")
                               End Sub, "No")
            Assert.Equal("An update is available. Do you wish to download now?", said)
            ' Answering No leaves the label at Check for Update and the bar at 0.
            Assert.Equal("Check for Update", f.ToolStripStatusLabel2.Text)
            Assert.Equal(0, f.ToolStripProgressBar1.Value)
            said = Message(Sub()
                               ' A second click asks again. Yes starts the download, and asked
                               ' reaches 2, one for each check.
                               f.ToolStripStatusLabel2.PerformClick()
                               WaitFor(f, "Downloading update!")
                           End Sub, "Yes")
            Assert.Equal("An update is available. Do you wish to download now?", said)
            Assert.Equal("Downloading update!", f.ToolStripStatusLabel2.Text)
            Assert.Equal(2, asked)
            Assert.Equal(UpdateServer & "EmailTemplatesSetup.msi", f.EmailTemplatesExecutable)
        End Using
    End Sub
End Class
