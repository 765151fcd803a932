''' <summary>
''' The jig's serial controllers: the stand-in stubs/jig/jig.py, started and stopped by the tests
''' that need it. Port n is /dev/ttyUSB&lt;n&gt;.
''' </summary>
Friend NotInheritable Class Device
    Private Shared running As Process
    Private Shared ReadOnly Files As String = Path.Combine(Jig.Folder, "jig")

    Public Shared Sub Start()
        If running IsNot Nothing Then Return
        If File.Exists("/dev/ttyUSB0") Then Throw New InvalidOperationException("/dev/ttyUSB0 is there already: stop the other serial stand-in first")
        If Directory.Exists(Files) Then Directory.Delete(Files, True)
        Dim script As String = Path.GetFullPath(Path.Combine(Jig.Folder, "..", "..", "..", "..", "..", "stubs", "jig", "jig.py"))
        running = Process.Start(New ProcessStartInfo("python3", """" & script & """ """ & Files & """") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        Ui.Until(Function() File.Exists("/dev/ttyUSB0") AndAlso File.Exists("/dev/ttyUSB1"))
        Ui.Idle(500)
    End Sub

    Public Shared Sub [Stop]()
        If running Is Nothing Then Return
        Process.Start("kill", running.Id.ToString()).WaitForExit()
        running.WaitForExit()
        running = Nothing
    End Sub

    ''' <summary>What the device on port n has received and seen (opened, closed), one a line.</summary>
    Public Shared Function Log(n As Integer) As List(Of String)
        Dim file As String = Path.Combine(Files, "port" & n & ".log")
        If Not IO.File.Exists(file) Then Return New List(Of String)
        Using reader As New StreamReader(New FileStream(file, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return reader.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).ToList()
        End Using
    End Function

    ''' <summary>
    ''' Has the device on port n send a frame, lets the program poll it and returns the commands
    ''' that the device received meanwhile.
    ''' </summary>
    Public Shared Function Send(n As Integer, frame As String) As List(Of String)
        Dim before As Integer = Log(n).Count
        Dim inbox As String = Path.Combine(Files, "in" & n)
        File.WriteAllText(inbox & ".new", frame & vbLf)
        File.Move(inbox & ".new", inbox)
        Ui.Idle(2500)
        Return Log(n).Skip(before).Where(Function(line) line.StartsWith("[")).ToList()
    End Function

    ''' <summary>Waits until the device on port n has received the command.</summary>
    Public Shared Sub Expect(n As Integer, command As String)
        Ui.Until(Function() Log(n).Contains(command))
    End Sub
End Class
