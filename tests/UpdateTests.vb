Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

Public Class UpdateTests

    ''' <summary>An update server on 127.0.0.1 that answers every request with one version.</summary>
    Private NotInheritable Class UpdateServer
        Implements IDisposable

        ''' <summary>
        ''' Port 0 lets the system choose a free port, and Address is built from the port it chose.
        ''' </summary>
        Private ReadOnly _listener As New TcpListener(IPAddress.Loopback, 0)
        ''' <summary>
        ''' The serving thread counts requests with Interlocked while the test reads the count.
        ''' </summary>
        Private _requests As Integer

        Public Sub New(version As String)
            _listener.Start()
            Address = "http://127.0.0.1:" & CType(_listener.LocalEndpoint, IPEndPoint).Port & "/RadioHD/"
            Dim serve As New Thread(
                Sub()
                    Try
                        Do
                            ' The server handles one request per connection and closes it at End
                            ' Using; the outer Do takes the next connection.
                            Using client As TcpClient = _listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                                Dim reader As New IO.StreamReader(stream, Text.Encoding.ASCII)
                                ' Only GET requests for version.txt are counted, but every request
                                ' gets the same reply.
                                If reader.ReadLine().StartsWith("GET /RadioHD/version.txt ") Then Interlocked.Increment(_requests)
                                ' Headers are skipped up to the blank line; if the stream ends,
                                ' ReadLine gives Nothing, which VB treats as equal to "", so the
                                ' loop still stops.
                                Do Until reader.ReadLine() = ""
                                Loop
                                ' Content-Length counts characters, which in ASCII equals the
                                ' number of bytes sent.
                                Dim reply As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Length: " & version.Length & vbCrLf & vbCrLf & version)
                                stream.Write(reply, 0, reply.Length)
                            End Using
                        Loop
                    Catch ex As SocketException
                        ' The server was closed.
                    End Try
                End Sub) With {.IsBackground = True}
            serve.Start()
        End Sub

        Public ReadOnly Property Address As String

        Public ReadOnly Property Requests As Integer
            Get
                Return _requests
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Stopping the listener makes the blocked AcceptTcpClient throw a SocketException,
            ' which ends the serving thread.
            _listener.Stop()
        End Sub
    End Class

    Private Shared Function MessageBoxes() As Form()
        ' Message boxes are found among the open forms by the name of their window type.
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToArray()
    End Function

    ''' <summary>Starts the program against an update address, lets it check, and sees that the
    ''' program goes on with no message box left.</summary>
    Private Shared Sub CheckAgainst(address As String, whileChecking As Action)
        Using program As New RunningProgram(address)
            ' whileChecking runs on the test thread while the update check goes on in the program.
            whileChecking()
            ' Checked waits for the background worker to finish; a message box left open would
            ' keep it busy.
            Assert.True(program.Checked)
            Assert.Empty(MessageBoxes())
            ' The window must still be shown after the check, whatever the server answered.
            Assert.True(program.Read(Function() program.Form.Visible))
        End Using
    End Sub

    <Fact>
    Public Sub ANewerVersionShowsTheMessage()
        ' The server offers a version above the program's own, so a message box should appear.
        Using server As New UpdateServer("99.0.0.0")
            CheckAgainst(server.Address,
                Sub()
                    ' The box is waited for from the test thread, because it shows up while the
                    ' worker runs.
                    Assert.True(RunningProgram.WaitUntil(Function() MessageBoxes().Length = 1))
                    Dim box As Form = MessageBoxes()(0)
                    ' The box is closed on its own thread, which lets the check run to its end.
                    box.Invoke(Sub() box.Close())
                End Sub)
            ' Exactly one request for version.txt shows that the program checked once and did not
            ' retry.
            Assert.Equal(1, server.Requests)
        End Using
    End Sub

    <Fact>
    Public Sub TheProgramsOwnVersionEndingInALineBreakOrAnOlderOneShowsNoMessage()
        ' My.Application.Info reads the entry assembly, which here is the test runner.
        For Each version As String In {Assembly.GetEntryAssembly().GetName().Version.ToString() & vbCrLf, "0.0.0.1"}
            Using server As New UpdateServer(version)
                CheckAgainst(server.Address, Sub()
                                             End Sub)
                Assert.Equal(1, server.Requests)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub AnAddressWhereNothingAnswersStaysSilent()
        ' A refused connection must end the check quietly, with no message box.
        CheckAgainst(RunningProgram.FreeAddress(), Sub()
                                    End Sub)
    End Sub

End Class
