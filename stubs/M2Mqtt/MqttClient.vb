' Stand-in for the M2Mqtt library (uPLibrary.Networking.M2Mqtt), which no registry here serves.
' It holds only the members the program calls, and speaks MQTT 3.1.1 over TCP port 1883 for real:
' CONNECT with a CONNACK read back, PUBLISH at QoS 0, and PINGREQ every half keep-alive period so
' the broker keeps an idle connection.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Namespace uPLibrary.Networking.M2Mqtt

    Public Class MqttClient
        Private Const BrokerPort As Integer = 1883
        Private Const KeepAliveSeconds As Integer = 60

        Private ReadOnly brokerHostName As String
        Private ReadOnly writeLock As New Object()
        Private client As TcpClient
        Private stream As NetworkStream
        Private pingTimer As Timer
        Private connected As Boolean

        Public Sub New(brokerHostName As String)
            Me.brokerHostName = brokerHostName
        End Sub

        Public ReadOnly Property IsConnected As Boolean
            Get
                Return connected
            End Get
        End Property

        ''' <summary>
        ''' Opens the connection and returns the broker's CONNACK return code (0 is accepted).
        ''' An unreachable broker throws.
        ''' </summary>
        Public Function Connect(clientId As String) As Byte
            ' An unreachable broker comes out here as the SocketException of TcpClient, whereas
            ' the library wraps a failed connection in its own MqttConnectionException.
            client = New TcpClient(brokerHostName, BrokerPort)
            stream = client.GetStream()

            Dim body As New MemoryStream()
            WriteString(body, "MQTT")
            body.WriteByte(4)       ' protocol level 3.1.1
            body.WriteByte(2)       ' clean session
            body.WriteByte(CByte(KeepAliveSeconds >> 8))
            body.WriteByte(CByte(KeepAliveSeconds And &HFF))
            WriteString(body, clientId)
            Send(&H10, body.ToArray())

            Dim reply(3) As Byte
            stream.ReadTimeout = 5000
            ReadExactly(reply)
            If reply(0) <> &H20 OrElse reply(1) <> 2 Then
                client.Close()
                Throw New IOException("Broker did not answer CONNECT with CONNACK")
            End If
            If reply(3) <> 0 Then
                client.Close()
                Return reply(3)
            End If
            stream.ReadTimeout = Timeout.Infinite
            connected = True

            Dim reader As New Thread(AddressOf ReadLoop)
            reader.IsBackground = True
            reader.Start()
            pingTimer = New Timer(AddressOf SendPing, Nothing, KeepAliveSeconds * 500, KeepAliveSeconds * 500)
            Return 0
        End Function

        ''' <summary>
        ''' Only QoS 0 is accepted here, and this Sub returns nothing; the library also publishes at
        ''' QoS 1 and 2, and its Publish returns the message id.
        ''' </summary>
        Public Sub Publish(topic As String, message As Byte(), qosLevel As Byte, retain As Boolean)
            If qosLevel <> Messages.MqttMsgBase.QOS_LEVEL_AT_MOST_ONCE Then
                Throw New NotSupportedException("This stand-in publishes at QoS 0 only")
            End If
            Dim body As New MemoryStream()
            WriteString(body, topic)
            body.Write(message, 0, message.Length)
            Send(CByte(&H30 Or If(retain, 1, 0)), body.ToArray())
        End Sub

        Private Sub SendPing(state As Object)
            Try
                Send(&HC0, New Byte() {})
            Catch ex As Exception
                Drop()
            End Try
        End Sub

        ''' <summary>
        ''' Reads what the broker sends (PINGRESP) until it closes the connection.
        ''' </summary>
        Private Sub ReadLoop()
            Dim buffer(255) As Byte
            Try
                Do While stream.Read(buffer, 0, buffer.Length) > 0
                Loop
            Catch ex As Exception
            End Try
            Drop()
        End Sub

        Private Sub Drop()
            connected = False
            If pingTimer IsNot Nothing Then pingTimer.Dispose()
            client.Close()
        End Sub

        Private Sub Send(header As Byte, body As Byte())
            Dim packet As New MemoryStream()
            packet.WriteByte(header)
            Dim length As Integer = body.Length
            Do
                Dim digit As Integer = length Mod 128
                length \= 128
                If length > 0 Then digit = digit Or 128
                packet.WriteByte(CByte(digit))
            Loop While length > 0
            packet.Write(body, 0, body.Length)
            SyncLock writeLock
                stream.Write(packet.ToArray(), 0, CInt(packet.Length))
            End SyncLock
        End Sub

        Private Sub ReadExactly(buffer As Byte())
            Dim done As Integer = 0
            Do While done < buffer.Length
                Dim count As Integer = stream.Read(buffer, done, buffer.Length - done)
                If count = 0 Then Throw New IOException("Broker closed the connection")
                done += count
            Loop
        End Sub

        Private Shared Sub WriteString(target As Stream, text As String)
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(text)
            target.WriteByte(CByte(bytes.Length >> 8))
            target.WriteByte(CByte(bytes.Length And &HFF))
            target.Write(bytes, 0, bytes.Length)
        End Sub
    End Class

End Namespace

Namespace uPLibrary.Networking.M2Mqtt.Messages

    Public Class MqttMsgBase
        Public Const QOS_LEVEL_AT_MOST_ONCE As Byte = 0
    End Class

End Namespace
