Imports System.Net.Sockets

''' <summary>
''' Debian's mosquitto on this machine (localhost:1883), started and stopped by the tests that
''' need it.
''' </summary>
Friend NotInheritable Class Broker
    ''' <summary>
    ''' Set only by Start and cleared by Stop, so a repeated Start does nothing and Stop kills only
    ''' a broker that this class launched.
    ''' </summary>
    Private Shared running As Process

    Public Shared Sub Start()
        If running IsNot Nothing Then Return
        ' Refuses to start when something it did not launch already answers on port 1883.
        If Listening() Then Throw New InvalidOperationException("A broker listens on localhost:1883 already: stop it first")
        running = Process.Start(New ProcessStartInfo("mosquitto", "-p 1883") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        Ui.Until(Function() Listening())
    End Sub

    Public Shared Sub [Stop]()
        If running IsNot Nothing Then
            running.Kill()
            running.WaitForExit()
            running = Nothing
        End If
        ' Runs even when no process was started here, so Stop returns only once nothing answers on
        ' port 1883.
        Ui.Until(Function() Not Listening())
    End Sub

    ''' <summary>
    ''' Opens a TCP connection and closes it at once; a refused connection raises SocketException,
    ''' which counts as not listening.
    ''' </summary>
    Private Shared Function Listening() As Boolean
        Try
            Using probe As New TcpClient("localhost", 1883)
                Return True
            End Using
        Catch ex As SocketException
            Return False
        End Try
    End Function
End Class
