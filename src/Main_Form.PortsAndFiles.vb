' Manages the per-channel timers, the serial ports, the saved settings, the MQTT connection and
' the monthly production CSV. Channel buttons pass their channel number to shared helpers that
' work on per-channel arrays (startTime, chTimeText, chTimePanel, runState and others) indexed
' from 1 to portCount. Serial ports live in chSerial, indexed by serialList values. serialSetting
' sizes chSerial before the ports are opened and then closed by exitProcess, and loadConfig reads
' chSerial.Length. systemOnOff enables or disables every channel group depending on whether the
' ports opened.
Option Explicit On
Imports System.IO.Ports.SerialPort
Imports System.Threading
Imports uPLibrary.Networking.M2Mqtt
Imports uPLibrary.Networking.M2Mqtt.Messages
Imports System.Text


Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form


#Region "OK버튼 클릭시 시간 수정"
    ''' <summary>
    ''' Each edit button only passes its channel number, so all toggle logic is in timeChangeForm;
    ''' btn_reg_ch11–20 cover channels 11–20 and btnSglEdit1–10 below cover channels 1–10.
    ''' </summary>
    Private Sub btn_reg_ch11_Click(sender As Object, e As EventArgs) Handles btn_reg_ch11.Click
        timeChangeForm(11)
    End Sub

    Private Sub btn_reg_ch12_Click(sender As Object, e As EventArgs) Handles btn_reg_ch12.Click
        timeChangeForm(12)
    End Sub

    Private Sub btn_reg_ch13_Click(sender As Object, e As EventArgs) Handles btn_reg_ch13.Click
        timeChangeForm(13)
    End Sub

    Private Sub btn_reg_ch14_Click(sender As Object, e As EventArgs) Handles btn_reg_ch14.Click
        timeChangeForm(14)
    End Sub

    Private Sub btn_reg_ch15_Click(sender As Object, e As EventArgs) Handles btn_reg_ch15.Click
        timeChangeForm(15)
    End Sub

    Private Sub btn_reg_ch16_Click(sender As Object, e As EventArgs) Handles btn_reg_ch16.Click
        timeChangeForm(16)
    End Sub

    Private Sub btn_reg_ch17_Click(sender As Object, e As EventArgs) Handles btn_reg_ch17.Click
        timeChangeForm(17)
    End Sub

    Private Sub btn_reg_ch18_Click(sender As Object, e As EventArgs) Handles btn_reg_ch18.Click
        timeChangeForm(18)
    End Sub

    Private Sub btn_reg_ch19_Click(sender As Object, e As EventArgs) Handles btn_reg_ch19.Click
        timeChangeForm(19)
    End Sub

    Private Sub btn_reg_ch20_Click(sender As Object, e As EventArgs) Handles btn_reg_ch20.Click
        timeChangeForm(20)
    End Sub

    Private Sub btnSglEdit1_Click(sender As Object, e As EventArgs) Handles btnSglEdit1.Click
        timeChangeForm(1)
    End Sub

    Private Sub btnSglEdit2_Click(sender As Object, e As EventArgs) Handles btnSglEdit2.Click
        timeChangeForm(2)
    End Sub

    Private Sub btnSglEdit3_Click(sender As Object, e As EventArgs) Handles btnSglEdit3.Click
        timeChangeForm(3)
    End Sub

    Private Sub btnSglEdit4_Click(sender As Object, e As EventArgs) Handles btnSglEdit4.Click
        timeChangeForm(4)
    End Sub

    Private Sub btnSglEdit5_Click(sender As Object, e As EventArgs) Handles btnSglEdit5.Click
        timeChangeForm(5)
    End Sub

    Private Sub btnSglEdit6_Click(sender As Object, e As EventArgs) Handles btnSglEdit6.Click
        timeChangeForm(6)
    End Sub

    Private Sub btnSglEdit7_Click(sender As Object, e As EventArgs) Handles btnSglEdit7.Click
        timeChangeForm(7)
    End Sub

    Private Sub btnSglEdit8_Click(sender As Object, e As EventArgs) Handles btnSglEdit8.Click
        timeChangeForm(8)
    End Sub

    Private Sub btnSglEdit9_Click(sender As Object, e As EventArgs) Handles btnSglEdit9.Click
        timeChangeForm(9)
    End Sub

    Private Sub btnSglEdit10_Click(sender As Object, e As EventArgs) Handles btnSglEdit10.Click
        timeChangeForm(10)
    End Sub

    ''' <summary>
    ''' Toggles one channel between edit mode (the minute/second spinner panel is shown) and display
    ''' mode (the mm:ss label is shown), using the panel's visibility as the current mode.
    ''' </summary>
    Private Sub timeChangeForm(chNum As Short)

        If chTimePanel(chNum).Visible = True Then
            ' secondFunc turns the spinner minutes and seconds into a total in seconds; -1 means
            ' the input was rejected, so the sub returns with the panel still open and startTime
            ' unchanged.
            Dim sec As Integer = secondFunc(Val(chTimeMin(chNum).Value), Val(chTimeSec(chNum).Value))
            If sec = -1 Then
                Exit Sub
            End If

            ' startTime is the value that timeResetFunc, btnAllReset and the edit panel later
            ' restore from, so it is the only stored copy of the channel's set time.
            startTime(chNum) = sec
            ' The label is built from total seconds, e.g. 905 seconds gives TimeSpan 00:15:05,
            ' shown as "15:05".
            chTimeText(chNum).Text = TimeSpan.FromSeconds(sec).ToString("mm\:ss")
            ' This is the same colour that timeResetFunc and btnAllReset apply, so a newly set
            ' time looks the same as a reset one.
            chTimeText(chNum).BackColor = Color.FromArgb(255, 192, 128)
            chTimeText(chNum).Visible = True
            chTimeText(chNum).Enabled = True
            chTimePanel(chNum).Visible = False
            chTimePanel(chNum).Enabled = False
            chTimebtn(chNum).Text = "타이머 수정"
            ' Start and reset become usable again only after a valid time is committed; the edit
            ' branch below disables them so a channel cannot start while its time is being edited.
            chStartbtn(chNum).Enabled = True
            chResetbtn(chNum).Enabled = True
        Else
            chTimePanel(chNum).Visible = True
            chTimePanel(chNum).Enabled = True
            chTimeText(chNum).Visible = False
            chTimeText(chNum).Enabled = False
            ' Integer division and Mod split the stored seconds back into the spinners, e.g. 905
            ' gives 15 minutes and 5 seconds.
            chTimeMin(chNum).Value = (startTime(chNum) \ 60)
            chTimeSec(chNum).Value = (startTime(chNum) Mod 60)
            chTimebtn(chNum).Text = "완료"
            chStartbtn(chNum).Enabled = False
            chResetbtn(chNum).Enabled = False
        End If

    End Sub

    ' 단독 모델 RESET 벝튼
    Private Sub btn_reset_ch1_Click(sender As Object, e As EventArgs) Handles btn_reset_ch1.Click
        ' Both btn_reset_chN and btnSglResetN call timeResetFunc, so channels 1–10 each have two
        ' reset buttons that do the same thing.
        timeResetFunc(1)
    End Sub

    Private Sub btn_reset_ch2_Click(sender As Object, e As EventArgs) Handles btn_reset_ch2.Click
        timeResetFunc(2)
    End Sub

    Private Sub btn_reset_ch3_Click(sender As Object, e As EventArgs) Handles btn_reset_ch3.Click
        timeResetFunc(3)
    End Sub

    Private Sub btn_reset_ch4_Click(sender As Object, e As EventArgs) Handles btn_reset_ch4.Click
        timeResetFunc(4)
    End Sub

    Private Sub btn_reset_ch5_Click(sender As Object, e As EventArgs) Handles btn_reset_ch5.Click
        timeResetFunc(5)
    End Sub

    Private Sub btn_reset_ch6_Click(sender As Object, e As EventArgs) Handles btn_reset_ch6.Click
        timeResetFunc(6)
    End Sub

    Private Sub btn_reset_ch7_Click(sender As Object, e As EventArgs) Handles btn_reset_ch7.Click
        timeResetFunc(7)
    End Sub

    Private Sub btn_reset_ch8_Click(sender As Object, e As EventArgs) Handles btn_reset_ch8.Click
        timeResetFunc(8)
    End Sub

    Private Sub btn_reset_ch9_Click(sender As Object, e As EventArgs) Handles btn_reset_ch9.Click
        timeResetFunc(9)
    End Sub

    Private Sub btn_reset_ch10_Click(sender As Object, e As EventArgs) Handles btn_reset_ch10.Click
        timeResetFunc(10)
    End Sub

    Private Sub btn_reset_ch11_Click(sender As Object, e As EventArgs) Handles btn_reset_ch11.Click
        timeResetFunc(11)
    End Sub

    Private Sub btn_reset_ch12_Click(sender As Object, e As EventArgs) Handles btn_reset_ch12.Click
        timeResetFunc(12)
    End Sub

    Private Sub btn_reset_ch13_Click(sender As Object, e As EventArgs) Handles btn_reset_ch13.Click
        timeResetFunc(13)
    End Sub

    Private Sub btn_reset_ch14_Click(sender As Object, e As EventArgs) Handles btn_reset_ch14.Click
        timeResetFunc(14)
    End Sub

    Private Sub btn_reset_ch15_Click(sender As Object, e As EventArgs) Handles btn_reset_ch15.Click
        timeResetFunc(15)
    End Sub

    Private Sub btn_reset_ch16_Click(sender As Object, e As EventArgs) Handles btn_reset_ch16.Click
        timeResetFunc(16)
    End Sub

    Private Sub btn_reset_ch17_Click(sender As Object, e As EventArgs) Handles btn_reset_ch17.Click
        timeResetFunc(17)
    End Sub

    Private Sub btn_reset_ch18_Click(sender As Object, e As EventArgs) Handles btn_reset_ch18.Click
        timeResetFunc(18)
    End Sub

    Private Sub btn_reset_ch19_Click(sender As Object, e As EventArgs) Handles btn_reset_ch19.Click
        timeResetFunc(19)
    End Sub

    Private Sub btn_reset_ch20_Click(sender As Object, e As EventArgs) Handles btn_reset_ch20.Click
        timeResetFunc(20)
    End Sub

    Private Sub btnSglReset1_Click(sender As Object, e As EventArgs) Handles btnSglReset1.Click
        timeResetFunc(1)
    End Sub

    Private Sub btnSglReset2_Click(sender As Object, e As EventArgs) Handles btnSglReset2.Click
        timeResetFunc(2)
    End Sub

    Private Sub btnSglReset3_Click(sender As Object, e As EventArgs) Handles btnSglReset3.Click
        timeResetFunc(3)
    End Sub

    Private Sub btnSglReset4_Click(sender As Object, e As EventArgs) Handles btnSglReset4.Click
        timeResetFunc(4)
    End Sub

    Private Sub btnSglReset5_Click(sender As Object, e As EventArgs) Handles btnSglReset5.Click
        timeResetFunc(5)
    End Sub

    Private Sub btnSglReset6_Click(sender As Object, e As EventArgs) Handles btnSglReset6.Click
        timeResetFunc(6)
    End Sub

    Private Sub btnSglReset7_Click(sender As Object, e As EventArgs) Handles btnSglReset7.Click
        timeResetFunc(7)
    End Sub

    Private Sub btnSglReset8_Click(sender As Object, e As EventArgs) Handles btnSglReset8.Click
        timeResetFunc(8)
    End Sub

    Private Sub btnSglReset9_Click(sender As Object, e As EventArgs) Handles btnSglReset9.Click
        timeResetFunc(9)
    End Sub

    Private Sub btnSglReset10_Click(sender As Object, e As EventArgs) Handles btnSglReset10.Click
        timeResetFunc(10)
    End Sub

    ''' <summary>
    ''' Redraws the channel label from startTime and restores the reset colour; runState and any
    ''' countdown handled elsewhere are not changed here.
    ''' </summary>
    Private Sub timeResetFunc(chNum As Short)
        chTimeText(chNum).Text = TimeSpan.FromSeconds(startTime(chNum)).ToString("mm\:ss")
        chTimeText(chNum).BackColor = Color.FromArgb(255, 192, 128)
    End Sub

#End Region

#Region "관리자 버튼"
    ''' <summary>
    ''' The login dialog is modal, and the manager form opens without blocking, and only when the
    ''' dialog returns OK.
    ''' </summary>
    Private Sub btnManager_Click(sender As Object, e As EventArgs) Handles btnManager.Click
        If ManagerLogin.ShowDialog() = DialogResult.OK Then
            ManagerForm.Show()
        End If
    End Sub
#End Region

#Region "전체 리셋 버튼"
    ''' <summary>
    ''' Applies the timeResetFunc steps to every channel from 1 to portCount.
    ''' </summary>
    Private Sub btnAllReset_Click(sender As Object, e As EventArgs) Handles btnAllReset.Click
        For i As Integer = 1 To portCount
            chTimeText(i).Text = TimeSpan.FromSeconds(startTime(i)).ToString("mm\:ss")
            chTimeText(i).BackColor = Color.FromArgb(255, 192, 128)
        Next
    End Sub
#End Region


#Region "시리얼 포트 스캔"
    ''' <summary>
    ''' The button's own text holds the mode. "스캔" fills the port lists and disables the channels.
    ''' Any other text validates the selections, opens the ports and saves the config, then the
    ''' button returns to "스캔".
    ''' </summary>
    Private Sub btnComport_Click(sender As Object, e As EventArgs) Handles btnComport.Click
        If btnComport.Text = "스캔" Then
            serialSetting()
            ' serialSetting has just sized chSerial, so one or two combos are filled. A failed
            ' fill exits at once; if an earlier port succeeded, the label has already changed to
            ' "연결".
            For i As Integer = 0 To chSerial.Length - 1
                If LoadComportName(i) Then
                    btnComport.Text = "연결"
                    systemOnOff(False)
                Else
                    Exit Sub
                End If

            Next
        Else
            ' Each pass first closes port i so it can be reopened with new settings, then checks
            ' the selections; a failed check exits before any port is reopened.
            For i As Integer = 0 To chSerial.Length - 1
                If chSerial(i).IsOpen Then
                    chSerial(i).Close()
                End If

                If chSerialCbb(i).SelectedIndex = -1 Then
                    MsgBox("선택하지 않은 포트가 존재합니다. 확인하여 주십시오.", vbExclamation)
                    Exit Sub
                End If

                ' This compares the serial1 and serial2 combos whatever i is, so the same
                ' duplicate check repeats on every pass.
                If chSerialCbb(serialList.serial1).SelectedItem = chSerialCbb(serialList.serial2).SelectedItem Then
                    MsgBox("같은 COM포트를 사용할 수 없습니다. 다시 설정하여 주십시오.", vbExclamation)
                    Exit Sub
                End If
            Next
            ' Each port that opens enables all channel groups and saves the config. A failure
            ' disables them and stops, e.g. in two-port mode port 1 opens and saves, then port 2
            ' fails and the groups end up disabled.
            For i As Integer = 0 To chSerial.Length - 1
                If OpenSerial(i) Then
                    systemOnOff(True)
                    saveConfig()
                Else
                    systemOnOff(False)
                    Exit For
                End If
            Next
            ' These lines run whether or not the ports opened, so the view always returns to the
            ' time tab and the button to "스캔".
            rdbTime.Checked = True
            rdbPort.Checked = False
            btnComport.Text = "스캔"
        End If

    End Sub


    ''' <summary>
    ''' ReDim discards the previous array and sets its length to one (10-channel mode) or two ports.
    ''' Because chSerial(0) is the only slot in one-port mode, serialList.serial1 must be 0 and
    ''' serial2 must be 1.
    ''' </summary>
    Private Sub serialSetting()
        If rdbport10.Checked Then
            ReDim chSerial(0)
            chSerial(serialList.serial1) = Serial_1Port
        Else
            ReDim chSerial(1)
            chSerial(serialList.serial1) = Serial_1Port
            chSerial(serialList.serial2) = Serial_2Port
        End If
    End Sub

    ''' <summary>
    ''' Opens one port from its combo selection with 8 data bits, no parity, one stop bit and no
    ''' handshake, then starts that port's channel thread. Returns False for an empty selection, a
    ''' port already open, or any exception.
    ''' </summary>
    Private Function OpenSerial(serialNum As Short) As Boolean
        Try
            Dim rate As Integer
            ' The baud rate depends on the channel mode: 230400 with one port (10 channels) and
            ' 115200 with two ports.
            If rdbport10.Checked Then
                rate = 230400
            Else
                rate = 115200
            End If
            If chSerialCbb(serialNum).SelectedItem <> "" Then
                If Not chSerial(serialNum).IsOpen Then
                    With chSerial(serialNum)
                        .PortName = CType(chSerialCbb(serialNum).SelectedItem, String)
                        .BaudRate = rate
                        .DataBits = 8
                        .Parity = IO.Ports.Parity.None
                        .StopBits = IO.Ports.StopBits.One
                        .Handshake = IO.Ports.Handshake.None
                        .ReadTimeout = 50
                        .WriteTimeout = 1
                    End With
                    chSerial(serialNum).Open()
                    ' The thread is started only after Open succeeds; exitProcess relies on this
                    ' when it checks the thread only for an open port.
                    If serialNum = serialList.serial1 Then
                        ch1_ThreadRun()
                    Else
                        ch2_ThreadRun()
                    End If
                Else
                    MsgBox("사용중인 포트가 존재합니다. 종료 후 다시 설정하여 주십시오.", vbCritical + vbOKOnly)
                    Return False
                End If
            Else
                MsgBox("지정하지 않은 시리얼 포트가 존재합니다! 시리얼 포트를 지정하여 주십시오.", vbCritical + vbOKOnly)
                Return False
            End If
            Return True
        Catch ex As Exception
            MsgBox("COM 포트 에러" & vbCrLf & "", vbCritical + vbOKCancel, "WELNODEX Cartridge Film Pressing")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Refills one combo with the port names the system reports right now. Clearing the items
    ''' resets the selection to -1, which the connect branch checks; "PRESS!" is only display text.
    ''' </summary>
    Private Function LoadComportName(portNum As Short) As Boolean
        Try
            Dim comPort As String()
            comPort = IO.Ports.SerialPort.GetPortNames()
            chSerialCbb(portNum).Items.Clear()
            For i As Integer = 0 To comPort.Length - 1
                chSerialCbb(portNum).Items.Add(comPort(i))
            Next
            chSerialCbb(portNum).Text = "PRESS!"
            Return True
        Catch ex As Exception
            MsgBox("COM 포트 에러" & vbCrLf & "", vbCritical + vbOKCancel, "WELNODEX Cartridge Film Pressing")
            Return False
        End Try
    End Function

#End Region

#Region "CSV 설정파일 불러오고 만드는 함수"
    ''' <summary>
    ''' Writes one line in the order minute^second^twoPort^port1^port2, e.g. "15^0^True^COM3^COM4".
    ''' In one-port mode the last field is empty, giving "15^0^False^COM3^". Any error jumps to err
    ''' and shows a message.
    ''' </summary>
    Private Sub saveConfig()
        On Error GoTo err
        Dim twoPort As Boolean = False
        Dim configFolder As String = AppDomain.CurrentDomain.BaseDirectory & "\Config"

        ' Dir with the Directory attribute returns an empty string when the folder is missing, so
        ' the folder is created on first use.
        If Dir(configFolder, FileAttribute.Directory) = "" Then
            MkDir(configFolder)
        End If
        Dim file_path As String = (configFolder & "\Config.ini")
        If rdbport10.Checked Then
            twoPort = False
        Else
            twoPort = True
        End If
        ' The field order here must match the saveList indices that loadConfig uses to read each
        ' field back.
        Dim configText As String = nudMinute.Value & "^" & nudSecond.Value & "^" & twoPort & "^" & cbbPort1.SelectedItem & "^" & cbbPort2.SelectedItem

        ' The old file is deleted and rewritten, so the file only ever holds the latest settings
        ' line.
        If System.IO.File.Exists(file_path) Then
            System.IO.File.Delete(file_path)
        End If
        System.IO.File.WriteAllText(file_path, configText, System.Text.Encoding.UTF8)
        Exit Sub
err:
        MsgBox("Config Save Fail!!")
    End Sub

    ''' <summary>
    ''' Restores the spinners, the channel mode and the port selections from Config.ini and opens
    ''' the saved ports. A missing, empty or malformed file, or any error, falls back to 15:00 and
    ''' the 20-channel mode. It then enables the channels only if every port in chSerial is open.
    ''' </summary>
    Private Sub loadConfig()
        On Error GoTo err
        Dim configFolder As String = AppDomain.CurrentDomain.BaseDirectory & "\Config"

        If Dir(configFolder, FileAttribute.Directory) = "" Then
            MkDir(configFolder)
        End If
        Dim minSet As Integer
        Dim secSet As Integer
        Dim file_path As String = (configFolder & "\Config.ini")
        If System.IO.File.Exists(file_path) Then
            Dim configText As String = System.IO.File.ReadAllText(file_path, System.Text.Encoding.UTF8)
            ' For String comparisons VB treats Nothing as an empty string, so an empty file also
            ' takes the defaults branch.
            If configText <> Nothing Then
                ' UBound of the split equals the number of carets. The line is parsed only when
                ' that count equals saveList.com2, the last field index.
                Dim col As Short = UBound(Split(configText, "^", , CompareMethod.Binary))
                If col = saveList.com2 Then
                    ' Each pass cuts off the text before the first caret and keeps the rest. For
                    ' "15^0^True^COM3^COM4" the first pass gives "15" and leaves
                    ' "0^True^COM3^COM4"; the last field is whatever text remains.
                    For i As Integer = 0 To col
                        Dim dataText As String
                        If i = col Then
                            dataText = configText
                        Else
                            dataText = Mid(configText, 1, InStr(configText, "^", CompareMethod.Binary) - 1)
                            configText = Mid(configText, InStr(configText, "^", CompareMethod.Binary) + 1, configText.Length)
                        End If
                        Select Case i
                            Case saveList.min
                                ' Non-numeric minute or second text becomes 0 instead of raising
                                ' an error.
                                If IsNumeric(dataText) Then
                                    minSet = CType(dataText, Integer)
                                Else
                                    minSet = 0
                                End If

                                nudMinute.Value = minSet
                            Case saveList.sec
                                If IsNumeric(dataText) Then
                                    secSet = CType(dataText, Integer)
                                Else
                                    secSet = 0
                                End If

                                nudSecond.Value = secSet
                            Case saveList.chCount
                                ' "True" or "False" converts directly. Any other text throws, and
                                ' On Error sends control to err, which applies the defaults.
                                If CType(dataText, Boolean) Then
                                    rdbport10.Checked = False
                                    rdbport20.Checked = True
                                Else
                                    rdbport10.Checked = True
                                    rdbport20.Checked = False
                                End If
                            ' The port list is refilled before the match, so a saved port that is
                            ' no longer present is not selected and not opened.
                            Case saveList.com1
                                ' Exiting here, or after a failed open, skips the remaining fields
                                ' and the status block below, so the channel groups keep their
                                ' previous enabled state.
                                If Not LoadComportName(serialList.serial1) Then Exit Sub
                                For t As Integer = 0 To chSerialCbb(serialList.serial1).Items.Count - 1
                                    If dataText = chSerialCbb(serialList.serial1).Items(t) Then
                                        chSerialCbb(serialList.serial1).SelectedIndex = t
                                        If OpenSerial(serialList.serial1) = False Then
                                            Exit Sub
                                        End If
                                        Exit For
                                    End If
                                Next
                            Case saveList.com2
                                If Not LoadComportName(serialList.serial2) Then Exit Sub
                                For t As Integer = 0 To chSerialCbb(serialList.serial2).Items.Count - 1
                                    If dataText = chSerialCbb(serialList.serial2).Items(t) Then
                                        chSerialCbb(serialList.serial2).SelectedIndex = t
                                        If OpenSerial(serialList.serial2) = False Then
                                            Exit Sub
                                        End If
                                        Exit For
                                    End If
                                Next
                        End Select
                    Next
                Else
                    nudMinute.Value = 15
                    nudSecond.Value = 0
                    rdbport10.Checked = False
                    rdbport20.Checked = True
                End If

            Else
                nudMinute.Value = 15
                nudSecond.Value = 0
                rdbport10.Checked = False
                rdbport20.Checked = True
            End If
        Else
            nudMinute.Value = 15
            nudSecond.Value = 0
            rdbport10.Checked = False
            rdbport20.Checked = True
        End If
        ' loadConfig does not call serialSetting, so chSerial.Length reflects how the array was
        ' sized earlier, not the mode radio that was just loaded.
        If chSerial.Length = 1 Then
            If chSerial(serialList.serial1).IsOpen Then
                systemOnOff(True)
                rdbTime.Checked = True
                rdbPort.Checked = False
            Else
                systemOnOff(False)
                rdbTime.Checked = False
                rdbPort.Checked = True
            End If
        Else
            ' In two-port mode the channels are enabled and the time tab is shown only when both
            ' ports are open; otherwise the port tab is shown.
            If chSerial(serialList.serial1).IsOpen And chSerial(serialList.serial2).IsOpen Then
                systemOnOff(True)
                rdbTime.Checked = True
                rdbPort.Checked = False
            Else
                systemOnOff(False)
                rdbTime.Checked = False
                rdbPort.Checked = True
            End If
        End If
        Exit Sub
' Any runtime error in the sub, including a bad Boolean field, lands here and resets the spinners
' and the mode radios to the defaults.
err:
        MsgBox("Config Load Fail!!")
        nudMinute.Value = 15
        nudSecond.Value = 0
        rdbport10.Checked = False
        rdbport20.Checked = True
    End Sub

#End Region

#Region "MQTT Broker 연결 및 데이터 전송 함수"

    ''' <summary>
    ''' Requires a broker and a topic, creates a new client for the broker and connects with a fresh
    ''' GUID as the client ID, so each connection uses a different ID. Returns the client's
    ''' connected state, and False with a message on any exception.
    ''' </summary>
    Public Function mqttConnect() As Boolean
        Try

            If (mqttBroker = String.Empty) Or (mqttTopic = String.Empty) Then
                MsgBox("MQTT 브로커 혹은 토픽을 알 수 없습니다." & vbCrLf & "설정하여 주십시오.", vbExclamation)
                Return False
            End If

            MQTClient = New uPLibrary.Networking.M2Mqtt.MqttClient(mqttBroker)

            'Set ClientID as Unique Guid
            Dim clientId As String = Guid.NewGuid().ToString()
            MQTClient.Connect(clientId)

            If MQTClient.IsConnected = True Then
                Return True
            Else
                MsgBox("존재하지 않는 Broker 명입니다. 확인해 주십시오.", vbCritical)
                Return False
            End If

        Catch ex As Exception
            MsgBox("오류 발생 :: " & ex.Message.ToString, vbCritical)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' MQTClient is Nothing until mqttConnect has run, so the NullReferenceException catch turns
    ''' "never connected" into False; every other exception also returns False.
    ''' </summary>
    Public Function mqttNowConnect() As Boolean
        Try
            Return MQTClient.IsConnected
        Catch ex As System.NullReferenceException
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

#End Region

#Region "포트 감지 후 버튼 활성화 및 비활성화 설정"
    ''' <summary>
    ''' Enables or disables the group box of every channel from 1 to portCount together; no channel
    ''' is switched on its own.
    ''' </summary>
    Private Sub systemOnOff(onoff As Boolean)
        If onoff Then
            For i As Integer = 1 To portCount
                chGroup(i).Enabled = True
            Next
        Else
            For i As Integer = 1 To portCount
                chGroup(i).Enabled = False
            Next
        End If
    End Sub
#End Region

#Region "메인창 종료"
    ''' <summary>
    ''' Both closing the form and the exit button go through exitProcess; the button then ends the
    ''' whole process with End.
    ''' </summary>
    Private Sub Main_Form_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        exitProcess()
    End Sub

    Private Sub btn_exit_Click(sender As Object, e As EventArgs) Handles btn_exit.Click
        exitProcess()
        End
    End Sub

    ''' <summary>
    ''' Aborts each channel thread before closing its port. The thread is checked only for an open
    ''' port, because OpenSerial starts the thread right after the port opens.
    ''' </summary>
    Private Sub exitProcess()
        If chSerial(serialList.serial1).IsOpen Then
            If runCH1_Thread.IsAlive Then
                runCH1_Thread.Abort()
            End If
            chSerial(serialList.serial1).Close()
        End If
        ' AndAlso keeps chSerial(serial2) from being read when the array has only the one-port
        ' slot.
        If chSerial.Length > 1 AndAlso chSerial(serialList.serial2).IsOpen Then
            If runCH2_Thread.IsAlive Then
                runCH2_Thread.Abort()
            End If
            chSerial(serialList.serial2).Close()
        End If
    End Sub

    ''' <summary>
    ''' Moves focus to txbToday each time the state box gets focus, so the state box never keeps the
    ''' caret.
    ''' </summary>
    Private Sub txbState_gotFocus(sender As Object, e As EventArgs) Handles txbState.GotFocus
        txbToday.Focus()
    End Sub

#End Region

#Region "전체 동작"
    Private Sub btnAllRun_Click(sender As Object, e As EventArgs) Handles btnAllRun.Click
        ' The button label holds the mode: the "내리기" label means this press starts the idle
        ' channels and switches the label to "올리기".
        If btnAllRun.Text = "전체" & vbCrLf & "내리기" Then  '전부 내려가기
            ' playTimer is switched on if it is off, and is left running by the other branch.
            If Not playTimer.Enabled Then playTimer.Enabled = True
            For i As Integer = 1 To portCount
                ' Only idle channels (wait) are started. On the other branch, a start still
                ' waiting for playTimer (start) is dropped, every other non-idle channel is set to
                ' middleStop and idle ones are left alone.
                If runState(i) = chState.wait Then
                    runState(i) = chState.start
                End If
            Next
            btnAllRun.Text = "전체" & vbCrLf & "올리기"
        Else
            For i As Integer = 1 To portCount
                ' The order matters here: a pending start first goes back to wait, so the next
                ' test leaves it idle. A channel already running is not in wait and becomes
                ' middleStop.
                If runState(i) = chState.start Then runState(i) = chState.wait
                If runState(i) <> chState.wait Then
                    runState(i) = chState.middleStop
                End If
            Next
            btnAllRun.Text = "전체" & vbCrLf & "내리기"
        End If
    End Sub

#End Region

#Region "파일 저장 및 불러오기"
    ''' <summary>
    ''' Saves one channel's date and count as "date,count" in a monthly file named yyyy_MM.csv,
    ''' taken from playDate. A new or blank file gets the csvSaveForm header line first. Any error,
    ''' including a playDate that CDate cannot parse, shows a message and writes nothing.
    ''' </summary>
    Private Sub saveLocalFile(chNum As Short)
        Try
            Dim writeText As String = String.Empty
            Dim playYear As String = Format(CDate(playDate(chNum)), "yyyy")
            Dim playMonth As String = Format(CDate(playDate(chNum)), "MM")

            If Dir(filePath, FileAttribute.Directory) = "" Then
                MkDir(filePath)
            End If

            Dim file_path As String = filePath & "\" & playYear & "_" & playMonth & ".csv"
            Dim file_data As String = playDate(chNum) & "," & playNumber(chNum)
            If System.IO.File.Exists(file_path) Then
                writeText = System.IO.File.ReadAllText(file_path, System.Text.Encoding.UTF8)
                ' An empty, CRLF-only or Nothing file is treated as new and rebuilt with the
                ' header.
                If writeText = "" Or writeText = vbCrLf Or writeText = Nothing Then
                    writeText = csvSaveForm & vbCrLf & file_data & vbCrLf
                Else
                    ' If the date already appears, the text from its first occurrence to the end
                    ' of the file is replaced by the new line. For "H, D1,5, D2,7" saved again
                    ' with D1, the result is "H, D1,<new count>".
                    If UBound(Split(writeText, playDate(chNum), , CompareMethod.Binary)) > 0 Then
                        writeText = Mid(writeText, 1, InStr(writeText, playDate(chNum), CompareMethod.Binary) - 1)
                        writeText = writeText & file_data & vbCrLf
                    Else
                        writeText = writeText & file_data & vbCrLf
                    End If
                End If
            Else
                writeText = csvSaveForm & vbCrLf & file_data & vbCrLf
            End If

            System.IO.File.WriteAllText(file_path, writeText, System.Text.Encoding.UTF8)


        Catch ex As Exception
            MsgBox("오류 발생 :: " & ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' Loads today's count into makeCount from the current month's file. Today's date is built as
    ''' yyyy-MM-dd, so a line is found only if playDate used that same form. A missing file or
    ''' missing date gives 0; False is returned only when an exception occurs.
    ''' </summary>
    Private Function loadLocalFile() As Boolean
        Try
            Dim writeText As String = String.Empty
            Dim playYear As String = Format(Now, "yyyy")
            Dim playMonth As String = Format(Now, "MM")
            Dim playDatestr As String = Format(Now, "dd")
            Dim todayDate As String = playYear & "-" & playMonth & "-" & playDatestr

            If Dir(filePath, FileAttribute.Directory) = "" Then
                MkDir(filePath)
            End If

            Dim file_path As String = (filePath & "\" & playYear & "_" & playMonth & ".csv")
            If System.IO.File.Exists(file_path) Then
                writeText = System.IO.File.ReadAllText(file_path)
                If UBound(Split(writeText, todayDate, , CompareMethod.Binary)) > 0 Then
                    ' Takes the text from the first occurrence of today's date and cuts it at the
                    ' next CRLF, leaving just that line, e.g. "D,12".
                    Dim todayLine As String = Mid(writeText, InStr(writeText, todayDate, CompareMethod.Binary))
                    If InStr(todayLine, vbCrLf, CompareMethod.Binary) > 0 Then
                        todayLine = Mid(todayLine, 1, InStr(todayLine, vbCrLf, CompareMethod.Binary) - 1)
                    End If
                    ' Val reads the number after the first comma and stops at the first
                    ' non-numeric character, so "D,12" gives 12 and text with no number gives 0.
                    makeCount = Val(Mid(todayLine, InStr(todayLine, ",", CompareMethod.Binary) + 1))
                Else
                    makeCount = 0
                End If
            Else
                makeCount = 0
            End If

            Return True
        Catch ex As Exception
            MsgBox("오류 발생 :: " & ex.Message, vbCritical)
            Return False
        End Try
    End Function

#End Region

End Class
