' Runs countdown timers for channels 1 to 20, which are driven over one or two serial ports, and
' saves and publishes each finished run. One background thread per port polls every 500 ms by
' marshalling ReceiveData onto the UI thread. ReceiveData parses bracketed frames and turns remote
' start, stop and emergency commands into runState changes. playTimer_Tick carries those requests
' out: it counts playing channels down and calls btnRunning for pending starts and stops.
' btnRunning sends the channel command through state_updown and SendData, then lets processRun
' record the start or finish. Button clicks call btnRunning directly, so local and remote control
' share one state machine, all on the UI thread.
Imports System.IO.Ports
Imports System.Threading

Partial Public Class Main_Form
    Inherits Form

    ''' <summary>
    ''' Serial ports indexed by serialList. The 10-channel layout rebuilds this array with one slot
    ''' and the 20-channel layout with two, so code that indexes serial2 needs the second slot to
    ''' exist.
    ''' </summary>
    Dim chSerial(1) As SerialPort
    ''' <summary>
    ''' Per-channel chState, indexed 1..portCount, index 0 unused. wait is idle. start is start
    ''' requested. play is counting down. middleStop is stopped early. endStop is countdown reached
    ''' zero. -1 exists only briefly inside processRun.
    ''' </summary>
    Dim runState(portCount) As Short
    ''' <summary>
    ''' Starts False. The first layout radio change only sets it, and later layout changes call
    ''' saveConfig, so the first change never writes the config.
    ''' </summary>
    Dim openStart As Boolean = False
    ''' <summary>
    ''' Configured countdown length per channel in seconds, copied from defSecond whenever a global
    ''' time is applied.
    ''' </summary>
    Dim startTime(portCount) As Integer
    ''' <summary>
    ''' Seconds left in the current run. playTimer_Tick lowers it by one per tick, and a stop at 0
    ''' counts as a pass.
    ''' </summary>
    Dim nowTime(portCount) As Integer
    ''' <summary>
    ''' Blink phase, flipped on each tick to alternate the time box colour.
    ''' </summary>
    Dim runColor(portCount) As Boolean
    ''' <summary>
    ''' Record of the current run. runDataReset clears these at start and processRun fills them;
    ''' playOKNG and runTime are only ever cleared in this code.
    ''' </summary>
    Dim playDate(portCount) As String
    Dim playTime(portCount) As String
    Dim playNumber(portCount) As String
    Dim playOKNG(portCount) As Boolean
    Dim runTime(portCount) As String
    ''' <summary>
    ''' Loaded from the local file at startup, raised on every start and sent as the run's cartnum.
    ''' </summary>
    Dim makeCount As Integer = 0
    ''' <summary>
    ''' Per-channel controls indexed like runState. formLoad and processRun expect every entry from
    ''' 1 to portCount to hold a control.
    ''' </summary>
    Dim chTimeText(portCount) As TextBox
    Dim chTimePanel(portCount) As Panel
    Dim chTimeMin(portCount) As NumericUpDown
    Dim chTimeSec(portCount) As NumericUpDown
    Dim chTimebtn(portCount) As Button
    Dim chStartbtn(portCount) As Button
    Dim chResetbtn(portCount) As Button
    Dim chGroup(portCount) As GroupBox
    Dim chSerialCbb(1) As ComboBox
    ''' <summary>
    ''' Command names indexed by commandList and compared with the command word of each received
    ''' frame.
    ''' </summary>
    Dim commandSelect(3) As String
    ''' <summary>
    ''' Cleared on load when the MQTT settings cannot be loaded or the broker cannot be connected.
    ''' </summary>
    Public mqttBroker As String = String.Empty
    Public mqttTopic As String = String.Empty
    Dim mqttSendData As String = String.Empty
    Dim filePath As String = AppDomain.CurrentDomain.BaseDirectory + "\TestCount"

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Maps both ports into chSerial before loadConfig and formLoad run. A failed MQTT setup blanks
    ''' the broker and topic fields so they read as unset, and a failed local file load starts the
    ''' count at 0.
    ''' </summary>
    Private Sub Main_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = programName & programVer
        formSetting()

        ReDim chSerial(1)
        chSerial(serialList.serial1) = Serial_1Port
        chSerial(serialList.serial2) = Serial_2Port

        loadConfig()
        formLoad()

        If mqttConnection() = False Then
            MqttForm.txbMqttAd.Text = String.Empty
            MqttForm.txbMqttTp.Text = String.Empty
            mqttBroker = String.Empty
            mqttTopic = String.Empty
        End If
        If loadLocalFile() = False Then
            makeCount = 0
        End If

        txbToday.Text = makeCount
    End Sub

#Region "PORT 채널 수신"

    ''' <summary>
    ''' Starts the poller for port 1. The name "TH1" passed to threadFunc selects the port and a
    ''' channel offset of 0. As a background thread it does not keep the process alive.
    ''' </summary>
    Private Sub ch1_ThreadRun()
        runCH1_Thread = New Thread(AddressOf threadFunc)

        If runCH1_Thread.IsAlive = True Then
            runCH1_Thread.Abort()
        End If

        runCH1_Thread.Name = "TH1"
        runCH1_Thread.IsBackground = True
        runCH1_Thread.Start(runCH1_Thread.Name)

    End Sub

    ''' <summary>
    ''' Same as for port 1, but the name "TH2" makes ReceiveData add 10 to every channel number.
    ''' </summary>
    Private Sub ch2_ThreadRun()
        runCH2_Thread = New Thread(AddressOf threadFunc)

        If runCH2_Thread.IsAlive = True Then
            runCH2_Thread.Abort()
        End If

        runCH2_Thread.Name = "TH2"
        runCH2_Thread.IsBackground = True
        runCH2_Thread.Start(runCH2_Thread.Name)

    End Sub

    ''' <summary>
    ''' Runs for the life of the process. The thread name selects the port: "TH1" is
    ''' chSerial(serial1), any other name is chSerial(serial2).
    ''' </summary>
    Private Sub threadFunc(name As String)

        ' Me.Invoke blocks this thread until ReceiveData finishes on the UI thread, so reads,
        ' state changes and playTimer_Tick never overlap. The sleep spaces the polls at about 500
        ' ms plus the handler's own time.
        Do While True
            Dim selectNum As Short
            If name = "TH1" Then
                selectNum = serialList.serial1
            Else
                selectNum = serialList.serial2
            End If

            ' 기본적으로 Delegate 함수를 정의했을 때 
            ' <함수 이름>Invoke() 함수를 사용하거나 삭제도 가능
            uploadDelegateFunc = New uploadDelegate(AddressOf ReceiveData)

            ' Delegate 함수 실행
            Me.Invoke(uploadDelegateFunc, selectNum, name)

            ' 쓰레드 슬립 설정
            System.Threading.Thread.Sleep(500)
        Loop

    End Sub

    ''' <summary>
    ''' Reads whatever the port has buffered and handles each CR-terminated frame of the form
    ''' [command a,b,...]. Text after the last CR is thrown away with the rest of the buffer at the
    ''' end. A frame missing its "[", space or "]" can make Mid throw; that exception, like any
    ''' other, is shown in a message box and ends the pass.
    ''' </summary>
    Private Sub ReceiveData(serialNum As Short, thName As String)

        Try

            If chSerial(serialNum).IsOpen Then

                rxMessage = String.Empty

                rxMessage = chSerial(serialNum).ReadExisting()

                If Not rxMessage = "" Then
                    ManagerForm.rtbState.AppendText(thName + ". " + rxMessage)
                    ManagerForm.rtbState.ScrollToCaret()

                    Dim carVal() As String

                    ' UBound of the split equals the number of CRs, so the loop runs once per
                    ' complete frame. "[a 1]"&vbCr&"[b 2]"&vbCr splits into three parts: UBound 2,
                    ' FStxIndex 1, and the loop runs for i = 0 and 1. With no CR, FStxIndex is -1
                    ' and nothing is handled.
                    Dim FStxIndex As Integer = UBound(Split(rxMessage, vbCr)) - 1

                    For i As Integer = 0 To FStxIndex
                        Dim separatorString As String = Mid(rxMessage, 1, InStr(rxMessage, vbCr) - 1)

                        ' Drops the frame just taken so that the next pass starts at the following
                        ' frame. On the last pass the remainder is left alone.
                        If Not (i = FStxIndex) Then
                            rxMessage = Mid(rxMessage, InStr(rxMessage, vbCr) + 1, rxMessage.Length)
                        End If

                        ' Text before "[" is skipped. The command is everything up to the first
                        ' space, and the arguments run from there to "]".
                        separatorString = Mid(separatorString, InStr(separatorString, "[") + 1, separatorString.Length)

                        '커맨트
                        Dim cmdString As String = Mid(separatorString, 1, InStr(separatorString, " ") - 1)

                        separatorString = Mid(separatorString, InStr(separatorString, " ") + 1, separatorString.Length)

                        ' ] 캐릭터 제거
                        separatorString = Mid(separatorString, 1, InStr(separatorString, "]") - 1)

                        ' One value per comma-separated field. "5,0" gives carIndex 1 and carVal
                        ' {"5","0"}, and the last field takes the remainder, so it needs no
                        ' trailing comma.
                        Dim carIndex As Short = UBound(Split(separatorString, ",")) '명령어 숫자 리턴

                        ReDim carVal(carIndex)

                        For n As Integer = 0 To carIndex

                            If n = carIndex Then

                                carVal(n) = Mid(separatorString, 1, separatorString.Length)

                            Else
                                carVal(n) = Mid(separatorString, 1, InStr(separatorString, ",") - 1)
                                separatorString = Mid(separatorString, InStr(separatorString, ",") + 1, separatorString.Length)

                            End If

                        Next

                        ' Cases are matched in order against commandSelect, and a command matching
                        ' none is ignored.
                        Select Case cmdString

                            ' Marks the link as live. Red is set instead when a read is empty or
                            ' the port is closed.
                            Case commandSelect(commandList.nowState)
                                txbState.BackColor = Color.Green

                            ' carVal(0) is a channel bit mask. A channel whose start is still
                            ' waiting for playTimer goes back to idle, since it never ran. Running
                            ' channels are marked endStop when their countdown is at zero and
                            ' middleStop otherwise. The actual stop happens on the next playTimer
                            ' tick through btnRunning.
                            Case commandSelect(commandList.upState)
                                ' CDbl throws on a non-numeric field, which the Catch below
                                ' handles. chRunParsing gives -1 only for a zero mask, which the >
                                ' 0 test already excludes. Exit Sub would also skip the remaining
                                ' frames and the buffer discard.
                                If CDbl(carVal(0)) > 0 Then
                                    Dim tmpBinary() As Short = chRunParsing(CShort(carVal(0)))
                                    If tmpBinary(0) = -1 Then
                                        Exit Sub
                                    Else

                                        For n As Integer = 0 To tmpBinary.Length - 1
                                            Dim chNum As Short = tmpBinary(n)
                                            ' Bit n of a port-2 mask means channel n+10. Mask 5
                                            ' from TH2 has bits 1 and 3 set, which are channels 11
                                            ' and 13.
                                            If thName = "TH2" Then
                                                chNum = chNum + 10
                                            End If
                                            If runState(chNum) = chState.start Then
                                                runState(chNum) = chState.wait
                                            ElseIf runState(chNum) = chState.play Then
                                                If nowTime(chNum) = 0 Then
                                                    runState(chNum) = chState.endStop
                                                Else
                                                    runState(chNum) = chState.middleStop
                                                End If
                                            End If
                                        Next

                                    End If

                                End If
                            ' A remote start only moves idle channels to start. playTimer then
                            ' calls btnRunning, which sends the command and starts the countdown.
                            Case commandSelect(commandList.downState)
                                If CDbl(carVal(0)) > 0 Then

                                    Dim tmpBinary() As Short = chRunParsing(CShort(carVal(0)))
                                    If tmpBinary(0) = -1 Then
                                        Exit Sub
                                    Else

                                        For n As Integer = 0 To tmpBinary.Length - 1
                                            Dim chNum As Short = tmpBinary(n)
                                            If thName = "TH2" Then
                                                chNum = chNum + 10
                                            End If
                                            ' Channels already starting, running or stopping are
                                            ' left alone, so a repeated start request has no
                                            ' effect.
                                            If runState(chNum) = chState.wait Then
                                                runState(chNum) = chState.start
                                            End If
                                        Next

                                    End If
                                End If
                            ' Marks the busy channels among the ten of this port as stopped early;
                            ' idle ones stay idle and a start still waiting for playTimer is
                            ' dropped, as with the all-stop button.
                            Case commandSelect(commandList.emoState)
                                ' Ignores the arguments and covers all ten channels of the port
                                ' the frame came from.
                                For chIndex As Integer = 1 To 10

                                    Dim chNum As Short
                                    If thName = "TH2" Then
                                        chNum = chIndex + 10
                                    Else
                                        chNum = chIndex
                                    End If
                                    If runState(chNum) = chState.start Then runState(chNum) = chState.wait
                                    ' Runs after the line above, so a start that was just dropped
                                    ' reads as wait here and stays idle.
                                    If runState(chNum) <> chState.wait Then runState(chNum) = chState.middleStop

                                Next

                        End Select
                    Next

                    ' Anything that arrived after ReadExisting is discarded here, so each poll
                    ' only sees one read. Commands still going out are let out, not discarded.
                    chSerial(serialNum).DiscardInBuffer()
                    chSerial(serialNum).BaseStream.Flush()

                    rxMessage = String.Empty

                Else
                    ' An empty read is treated like a lost link.
                    txbState.BackColor = Color.Red
                    chSerial(serialNum).DiscardInBuffer()
                    chSerial(serialNum).BaseStream.Flush()
                End If

            Else
                txbState.BackColor = Color.Red
            End If

        Catch ex As Exception
            MsgBox("데이터 불러오기 에러 발생 ::" + ex.Message, vbCritical)
        End Try

    End Sub

    ''' <summary>
    ''' Turns a bit mask into the 1-based positions of its set bits, lowest bit first. 5 is "101",
    ''' which gives {1, 3}, and 0 gives {-1}, which callers treat as no channel. The array grows by
    ''' one slot for each extra set bit.
    ''' </summary>
    Private Function chRunParsing(chBinary As Short) As Short()
        Dim output(0) As Short
        Dim tmpVal, tmpLen As Short
        Dim tmpSize As Short = 0
        output(0) = -1
        Dim str As String = Convert.ToString(chBinary, 2)

        For i As Integer = Len(str) To 1 Step -1
            tmpSize = tmpSize + 1
            ' The digit character becomes 0 or 1 through implicit conversion to Short.
            tmpVal = Mid(str, i, 1)

            If tmpVal = 1 Then
                If output(0) = -1 Then
                    output(0) = tmpSize
                Else
                    tmpLen = output.Length
                    ReDim Preserve output(output.Length)
                    output(tmpLen) = tmpSize
                End If
            End If

        Next i
        chRunParsing = output
    End Function

#End Region

#Region "폼 관련 설정"

    ''' <summary>
    ''' Gives every channel its idle look: the time text is shown, the per-channel edit panel is
    ''' hidden and all three buttons are enabled. runState is not touched.
    ''' </summary>
    Private Sub formLoad()
        For i As Integer = 1 To portCount

            chTimeText(i).Enabled = True
            chTimeText(i).Visible = True

            chTimePanel(i).Enabled = False
            chTimePanel(i).Visible = False

            chTimebtn(i).Enabled = True
            chTimebtn(i).Text = "타이머 수정"
            chStartbtn(i).Enabled = True
            chResetbtn(i).Enabled = True

        Next
    End Sub

    ''' <summary>
    ''' Sets a 1920 by 1080 size for the restored window, then maximises the form.
    ''' </summary>
    Private Sub formSetting()
        Me.Size = New Size(1920, 1080)
        Me.WindowState = FormWindowState.Maximized

    End Sub

#End Region

#Region "Mqtt 연결"

    'Mqtt 설정 로드
    Private Function mqttConnection() As Boolean

        ' Connecting is only tried once the saved MQTT settings have loaded, and either failure
        ' returns False.
        If MqttForm.loadMqtt() = False Then
            Return False
        End If

        If mqttConnect() = False Then
            Return False
        End If
        Return True

    End Function

#End Region

#Region "포트 연결 선택"

    ''' <summary>
    ''' This handler and the next swap the time-setting group and the port group.
    ''' </summary>
    Private Sub rdbPort_CheckedChanged(sender As Object, e As EventArgs) Handles rdbPort.CheckedChanged
        If rdbPort.Checked Then
            gbTimeSet.Visible = False
            gb_comport.Visible = True
        End If
    End Sub

    Private Sub rdbTime_CheckedChanged(sender As Object, e As EventArgs) Handles rdbTime.CheckedChanged
        If rdbTime.Checked Then
            gbTimeSet.Visible = True
            gb_comport.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Open ports are closed and their pollers aborted before chSerial is rebuilt with two slots.
    ''' The 20-channel panel moves into view while the 10-channel one is parked at x 1930. The
    ''' global time is then reapplied to every channel, and a "FAIL" from timeSetting returns before
    ''' formLoad and systemOnOff run.
    ''' </summary>
    Private Sub rdbport20_CheckedChanged(sender As Object, e As EventArgs) Handles rdbport20.CheckedChanged
        If rdbport20.Checked Then

            serialChange()

            ReDim chSerial(1)
            chSerial(serialList.serial1) = Serial_1Port
            chSerial(serialList.serial2) = Serial_2Port

            pn10Port.Visible = False
            pn10Port.Enabled = False
            pn10Port.Location = New Point(1930, 80)

            pn20Port.Visible = True
            pn20Port.Enabled = True
            pn20Port.Location = New Point(5, 90)

            gbPort2.Enabled = True

            '전체 설정시간 조절
            DataSetting()
            ' The NumericUpDown values are narrowed to Short for timeSetting. timeSetting also
            ' sets defSecond, which every channel's startTime then takes.
            Dim timeCheck As String = timeSetting(Val(nudMinute.Value), Val(nudSecond.Value))
            If timeCheck = "FAIL" Then
                Exit Sub
            Else
                For i As Integer = 1 To portCount
                    startTime(i) = defSecond
                    chTimeText(i).Text = timeCheck
                Next
                If openStart = True Then
                    saveConfig()
                Else
                    openStart = True
                End If
            End If

            formLoad()
            systemOnOff(False)

        End If
    End Sub

    ''' <summary>
    ''' Mirrors rdbport20 with a single port: chSerial keeps only serial1 and the second port group
    ''' is disabled.
    ''' </summary>
    Private Sub rdbport10_CheckedChanged(sender As Object, e As EventArgs) Handles rdbport10.CheckedChanged
        If rdbport10.Checked Then
            serialChange()

            ReDim chSerial(0)
            chSerial(serialList.serial1) = Serial_1Port

            pn20Port.Visible = False
            pn20Port.Enabled = False
            pn20Port.Location = New Point(1930, 80)

            pn10Port.Visible = True
            pn10Port.Enabled = True
            pn10Port.Location = New Point(5, 90)

            gbPort2.Enabled = False
            DataSetting()
            Dim timeCheck As String = timeSetting(Val(nudMinute.Value), Val(nudSecond.Value))

            If timeCheck = "FAIL" Then
                Exit Sub
            Else
                For i As Integer = 1 To portCount
                    startTime(i) = defSecond
                    chTimeText(i).Text = timeCheck
                Next
                If openStart = True Then
                    saveConfig()
                Else
                    openStart = True
                End If
            End If

            formLoad()
            systemOnOff(False)
        End If

    End Sub

    ''' <summary>
    ''' Only open ports are touched. The matching poller is aborted before its port closes, and its
    ''' combo box is cleared to prompt a new choice. Index i must mean the same port in chSerial,
    ''' chSerialCbb and serialList.
    ''' </summary>
    Private Sub serialChange()
        For i As Integer = 0 To chSerial.Length - 1
            If chSerial(i).IsOpen Then
                If i = serialList.serial1 Then
                    If runCH1_Thread.IsAlive = True Then
                        runCH1_Thread.Abort()
                    End If
                Else
                    If runCH2_Thread.IsAlive = True Then
                        runCH2_Thread.Abort()
                    End If
                End If
                chSerial(i).Close()
                chSerialCbb(i).SelectedIndex = -1
                chSerialCbb(i).Text = "PRESS!"
            End If
        Next
        btnComport.Text = "스캔"
    End Sub

#End Region

#Region "테스트 시간 설정 및 검증"

    ''' <summary>
    ''' Blank fields stop with a message. Both fields at zero also stop with a message and save
    ''' nothing. Otherwise every channel takes the new length, its box is tinted and the config is
    ''' saved.
    ''' </summary>
    Private Sub btnTimeSet_Click(sender As Object, e As EventArgs) Handles btnTimeSet.Click
        If nudMinute.Text.Replace(" ", "") = "" Or nudSecond.Text.Replace(" ", "") = "" Or
            nudMinute.Text.Replace(" ", "") = Nothing Or nudSecond.Text.Replace(" ", "") = Nothing Then

            MsgBox("시간이 입력되지 않았습니다. 시간을 입력하여 주십시오.", vbExclamation)
            Exit Sub

        ElseIf nudMinute.Text.Replace(" ", "") = 0 And nudSecond.Text.Replace(" ", "") = 0 Then
            MsgBox("카운트 할 시간이 존재하지 않습니다. 시간을 지정하여 주십시오.", vbExclamation)
        Else
            Dim timeCheck As String = timeSetting(Val(nudMinute.Value), Val(nudSecond.Value))

            If timeCheck = "FAIL" Then
                Exit Sub
            Else
                For i As Integer = 1 To portCount
                    startTime(i) = defSecond
                    chTimeText(i).Text = timeCheck
                    chTimeText(i).BackColor = Color.FromArgb(255, 192, 128)
                Next
            End If

            saveConfig()
        End If
    End Sub

    ''' <summary>
    ''' Sets defSecond as a side effect and returns it as mm:ss. The format shows only the minutes
    ''' part of the span, so 3725 seconds shows as 02:05. On overflow defSecond is reset to 0 and
    ''' "FAIL" is returned.
    ''' </summary>
    Private Function timeSetting(minData As Short, secData As Short) As String

        If minData = 0 And secData = 0 Then
            defSecond = 0
        Else
            defSecond = secondFunc(minData, secData)
            If defSecond = -1 Then
                defSecond = 0
                Return "FAIL"
            End If
        End If
        Return TimeSpan.FromSeconds(defSecond).ToString("mm\:ss")
    End Function

    ''' <summary>
    ''' minute * 60 is worked out as Integer and narrowed to Short on assignment, so a total above
    ''' 32767 throws, is reported and is returned as -1. 2 minutes and 5 seconds gives 125.
    ''' </summary>
    Private Function secondFunc(minute As Short, second As Short) As Short
        Dim functionTime As Short

        Try
            functionTime = (minute * 60) + second
        Catch ex As Exception
            MsgBox("시간 변환 오류 :: " + ex.Message, vbCritical)
            functionTime = -1
        End Try
        secondFunc = functionTime
    End Function

#End Region

#Region "작동 버튼 클릭"

    ''' <summary>
    ''' Single path for manual clicks and playTimer requests. Channels 11 to 20 go to serial2 as
    ''' local channel chNum - 10, so channel 13 is sent as channel 3. processRun only changes the
    ''' run after the device accepts the command, and a failed start falls back to wait.
    ''' </summary>
    Private Sub btnRunning(chNum As Short)
        Dim usePort As SerialPort
        Dim chNumPort As Short
        If chNum > 10 Then
            chNumPort = chNum - 10
            usePort = chSerial(serialList.serial2)
        Else
            chNumPort = chNum
            usePort = chSerial(serialList.serial1)
        End If
        ' wait and start send state 0 and start the run. play, middleStop and endStop send state 1
        ' and finish it.
        If runState(chNum) = chState.wait Or runState(chNum) = chState.start Then
            ' state_updown returns True when the frame was written.
            If state_updown(chNumPort, 0, usePort) = True Then
                processRun(chNum)
            Else
                runState(chNum) = chState.wait
                MsgBox("데이터 통신 불량", vbCritical)
            End If

        ElseIf runState(chNum) = chState.play Or runState(chNum) = chState.middleStop Or runState(chNum) = chState.endStop Then
            If state_updown(chNumPort, 1, usePort) = True Then
                processRun(chNum)
            Else
                ' A failed stop leaves the channel running, as the device still is, so it can be
                ' stopped again.
                runState(chNum) = chState.play
                MsgBox("데이터 통신 불량", vbCritical)
            End If
        Else

            MsgBox("상태 오류 발생")
        End If
    End Sub

    ''' <summary>
    ''' Each of these twenty handlers toggles its own channel: a click starts an idle channel and
    ''' stops a running one.
    ''' </summary>
    Private Sub btn_updown_ch1_Click(sender As Object, e As EventArgs) Handles btn_updown_ch1.Click
        btnRunning(1)

    End Sub

    Private Sub btn_updown_ch2_Click(sender As Object, e As EventArgs) Handles btn_updown_ch2.Click
        btnRunning(2)

    End Sub

    Private Sub btn_updown_ch3_Click(sender As Object, e As EventArgs) Handles btn_updown_ch3.Click
        btnRunning(3)


    End Sub

    Private Sub btn_updown_ch4_Click(sender As Object, e As EventArgs) Handles btn_updown_ch4.Click
        btnRunning(4)

    End Sub

    Private Sub btn_updown_ch5_Click(sender As Object, e As EventArgs) Handles btn_updown_ch5.Click
        btnRunning(5)

    End Sub

    Private Sub btn_updown_ch6_Click(sender As Object, e As EventArgs) Handles btn_updown_ch6.Click
        btnRunning(6)

    End Sub

    Private Sub btn_updown_ch7_Click(sender As Object, e As EventArgs) Handles btn_updown_ch7.Click
        btnRunning(7)

    End Sub

    Private Sub btn_updown_ch8_Click(sender As Object, e As EventArgs) Handles btn_updown_ch8.Click
        btnRunning(8)

    End Sub

    Private Sub btn_updown_ch9_Click(sender As Object, e As EventArgs) Handles btn_updown_ch9.Click
        btnRunning(9)

    End Sub

    Private Sub btn_updown_ch10_Click(sender As Object, e As EventArgs) Handles btn_updown_ch10.Click
        btnRunning(10)

    End Sub

    Private Sub btn_updown_ch11_Click(sender As Object, e As EventArgs) Handles btn_updown_ch11.Click
        btnRunning(11)

    End Sub

    Private Sub btn_updown_ch12_Click(sender As Object, e As EventArgs) Handles btn_updown_ch12.Click
        btnRunning(12)

    End Sub

    Private Sub btn_updown_ch13_Click(sender As Object, e As EventArgs) Handles btn_updown_ch13.Click
        btnRunning(13)

    End Sub

    Private Sub btn_updown_ch14_Click(sender As Object, e As EventArgs) Handles btn_updown_ch14.Click
        btnRunning(14)

    End Sub

    Private Sub btn_updown_ch15_Click(sender As Object, e As EventArgs) Handles btn_updown_ch15.Click
        btnRunning(15)

    End Sub

    Private Sub btn_updown_ch16_Click(sender As Object, e As EventArgs) Handles btn_updown_ch16.Click
        btnRunning(16)

    End Sub

    Private Sub btn_updown_ch17_Click(sender As Object, e As EventArgs) Handles btn_updown_ch17.Click
        btnRunning(17)

    End Sub

    Private Sub btn_updown_ch18_Click(sender As Object, e As EventArgs) Handles btn_updown_ch18.Click
        btnRunning(18)

    End Sub

    Private Sub btn_updown_ch19_Click(sender As Object, e As EventArgs) Handles btn_updown_ch19.Click
        btnRunning(19)

    End Sub

    Private Sub btn_updown_ch20_Click(sender As Object, e As EventArgs) Handles btn_updown_ch20.Click
        btnRunning(20)

    End Sub

    ''' <summary>
    ''' These ten handlers do the same for channels 1 to 10 only.
    ''' </summary>
    Private Sub btnSglStart1_Click(sender As Object, e As EventArgs) Handles btnSglStart1.Click
        btnRunning(1)
    End Sub

    Private Sub btnSglStart2_Click(sender As Object, e As EventArgs) Handles btnSglStart2.Click
        btnRunning(2)
    End Sub

    Private Sub btnSglStart3_Click(sender As Object, e As EventArgs) Handles btnSglStart3.Click
        btnRunning(3)
    End Sub

    Private Sub btnSglStart4_Click(sender As Object, e As EventArgs) Handles btnSglStart4.Click
        btnRunning(4)
    End Sub

    Private Sub btnSglStart5_Click(sender As Object, e As EventArgs) Handles btnSglStart5.Click
        btnRunning(5)
    End Sub

    Private Sub btnSglStart6_Click(sender As Object, e As EventArgs) Handles btnSglStart6.Click
        btnRunning(6)
    End Sub

    Private Sub btnSglStart7_Click(sender As Object, e As EventArgs) Handles btnSglStart7.Click
        btnRunning(7)
    End Sub

    Private Sub btnSglStart8_Click(sender As Object, e As EventArgs) Handles btnSglStart8.Click
        btnRunning(8)
    End Sub

    Private Sub btnSglStart9_Click(sender As Object, e As EventArgs) Handles btnSglStart9.Click
        btnRunning(9)
    End Sub

    Private Sub btnSglStart10_Click(sender As Object, e As EventArgs) Handles btnSglStart10.Click
        btnRunning(10)
    End Sub

    ''' <summary>
    ''' Called only by btnRunning after a successful send. From wait or start it opens a run. From
    ''' any other state it closes the run, decides pass or fail, saves, publishes and returns the
    ''' channel to wait.
    ''' </summary>
    Private Sub processRun(chNum As Short)

        If runState(chNum) = chState.wait Or runState(chNum) = chState.start Then

            If runState(chNum) = chState.wait Then
                runState(chNum) = chState.start
            End If
            runDataReset(chNum)

            ' Start date and time, later sent with the result.
            playDate(chNum) = Format(Now, "yyyy") & "-" & Format(Now, "MM") & "-" & Format(Now, "dd")
            playTime(chNum) = Format(Now, "HH") & ":" & Format(Now, "mm") & ":" & Format(Now, "ss")

            ' Raised before it is stored, so the first run after a count of 0 gets number 1.
            makeCount += 1
            playNumber(chNum) = makeCount

            chTimebtn(chNum).Enabled = False
            chResetbtn(chNum).Enabled = False
            chStartbtn(chNum).Text = "정  지"

            chTimeText(chNum).Text = TimeSpan.FromSeconds(startTime(chNum)).ToString("mm\:ss")
            chTimeText(chNum).BackColor = Color.Yellow

            runColor(chNum) = False


            ' Each run counts down from the channel's configured length.
            nowTime(chNum) = startTime(chNum)

            ' -1 is what runSystemOnOff(True) looks for to lock the time settings and the
            ' all-reset button. The state must be set to play afterwards so the timer starts
            ' counting.
            runState(chNum) = -1

            runSystemOnOff(True)

            runState(chNum) = chState.play
        Else

            Dim testResult As Boolean = False

            ' A run counts as a pass only when its countdown reached exactly 0.
            If nowTime(chNum) = 0 Then
                runState(chNum) = chState.endStop
                testResult = True
                chTimeText(chNum).BackColor = Color.Green
            Else
                runState(chNum) = chState.middleStop
                testResult = False
                chTimeText(chNum).BackColor = Color.Red
            End If

            chTimebtn(chNum).Enabled = True
            chResetbtn(chNum).Enabled = True
            chStartbtn(chNum).Text = "시  작"

            ' Cleared to wait before runSystemOnOff(False), which re-enables the controls unless
            ' some channel is at -1.
            runState(chNum) = chState.wait

            runSystemOnOff(False)

            saveLocalFile(chNum)

            ' Elapsed seconds: a 90 s setting stopped with 30 left gives 60, which is sent as
            ' runtime 01:00.
            Dim chDifTime As Integer = startTime(chNum) - nowTime(chNum)

            ' The payload is a JSON array of one-key objects, and test_result carries the
            ' Boolean's text, True or False.
            mqttSendData = "[{""jigch"":""" & chNum & """},{""testdate"":""" & playDate(chNum) & """},{""testtime"":""" & playTime(chNum) & """},{""cartnum"":""" & playNumber(chNum) & """},{""test_result"":""" & testResult & """},{""runtime"":""" & TimeSpan.FromSeconds(chDifTime).ToString("mm\:ss") & """}]"

            Mqtt_DataSend(mqttSendData)
            finishRefresh(chNum)

            ' Adds one to the shown number through implicit conversion, so this box counts
            ' finished runs while makeCount counts starts.
            txbToday.Text += 1
            runState(chNum) = chState.wait

        End If

    End Sub

    ''' <summary>
    ''' Inverts SendData's result: SendData returns False on success, so this returns True when the
    ''' frame was written. Starting channel 3 sends "[setsolch 3,0]" plus CrLf, and WriteLine then
    ''' adds the port's NewLine.
    ''' </summary>
    Private Function state_updown(ch_num As Short, state_num As Short, srlPort As SerialPort) As Boolean
        If SendData("[setsolch " & ch_num & "," & state_num & "]" & vbCrLf, srlPort) = True Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Returns False on success. It returns True on a closed port or on any exception, such as the
    ''' 10 ms write timeout running out.
    ''' </summary>
    Private Function SendData(SendMessage As String, srlPort As SerialPort) As Boolean

        Try
            If srlPort.IsOpen Then
                ' Clearing the input here also drops replies not yet read by the polling thread.
                ' Earlier commands still going out are let out first, not discarded.
                srlPort.DiscardInBuffer()
                srlPort.BaseStream.Flush()

                If (srlPort.BytesToRead <> 0) Then
                    srlPort.DiscardInBuffer()
                End If

                srlPort.WriteTimeout = 10

                srlPort.WriteLine(SendMessage)

                Return False

            Else
                MsgBox("통신 포트가 열리지 않았습니다.", vbCritical)
                Return True
            End If

        Catch ex As Exception
            Return True
        End Try

    End Function

    ''' <summary>
    ''' Locks the time group and the all-reset button while a start is in progress, that is, while
    ''' some channel is at -1. It unlocks them when no channel is at -1. Because -1 lasts only
    ''' inside processRun, a stop on any channel unlocks them whatever the other channels are doing.
    ''' </summary>
    Private Sub runSystemOnOff(onOff As Boolean)
        If onOff = True Then
            If btnAllReset.Enabled = True Then
                For i As Integer = 1 To portCount
                    If runState(i) = -1 Then
                        gbTimeSet.Enabled = False
                        btnAllReset.Enabled = False
                    End If
                Next
            End If

        Else
            For i As Integer = 1 To portCount
                If runState(i) = -1 Then
                    Exit Sub
                End If
            Next

            gbTimeSet.Enabled = True
            btnAllReset.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Each tick lowers every playing channel by one and blinks its box. At 0 it calls btnRunning,
    ''' which stops the channel as a pass. Pending starts and stops set by ReceiveData are also
    ''' carried out here, so remote commands take effect on the next tick.
    ''' </summary>
    Private Sub playTimer_Tick(sender As Object, e As EventArgs) Handles playTimer.Tick
        For i As Integer = 1 To portCount

            If runState(i) = chState.play Then

                nowTime(i) -= 1

                chTimeText(i).Text = TimeSpan.FromSeconds(nowTime(i)).ToString("mm\:ss")

                If runColor(i) = True Then
                    runColor(i) = False
                    chTimeText(i).BackColor = Color.Moccasin
                Else
                    runColor(i) = True
                    chTimeText(i).BackColor = Color.Pink
                End If

                If nowTime(i) = 0 Then

                    btnRunning(i)

                End If

            ElseIf runState(i) = chState.middleStop Or runState(i) = chState.endStop Or runState(i) = chState.start Then
                btnRunning(i)
            End If

        Next
    End Sub

    ''' <summary>
    ''' Clears the previous run's record and any unsent payload before a new run begins.
    ''' </summary>
    Private Sub runDataReset(chNum As Short)
        playDate(chNum) = String.Empty
        playTime(chNum) = String.Empty
        playNumber(chNum) = String.Empty
        playOKNG(chNum) = False
        runTime(chNum) = String.Empty
        mqttSendData = String.Empty
    End Sub

#End Region

#Region "테스트 시간 변경"

    ''' <summary>
    ''' Each of these handlers passes its channel number to timeChangeForm.
    ''' </summary>
    Private Sub btn_reg_ch1_Click(sender As Object, e As EventArgs) Handles btn_reg_ch1.Click
        timeChangeForm(1)
    End Sub

    Private Sub btn_reg_ch2_Click(sender As Object, e As EventArgs) Handles btn_reg_ch2.Click
        timeChangeForm(2)
    End Sub

    Private Sub btn_reg_ch3_Click(sender As Object, e As EventArgs) Handles btn_reg_ch3.Click
        timeChangeForm(3)
    End Sub

    Private Sub btn_reg_ch4_Click(sender As Object, e As EventArgs) Handles btn_reg_ch4.Click
        timeChangeForm(4)
    End Sub

    Private Sub btn_reg_ch5_Click(sender As Object, e As EventArgs) Handles btn_reg_ch5.Click
        timeChangeForm(5)
    End Sub

    Private Sub btn_reg_ch6_Click(sender As Object, e As EventArgs) Handles btn_reg_ch6.Click
        timeChangeForm(6)
    End Sub

    Private Sub btn_reg_ch7_Click(sender As Object, e As EventArgs) Handles btn_reg_ch7.Click
        timeChangeForm(7)
    End Sub

    Private Sub btn_reg_ch8_Click(sender As Object, e As EventArgs) Handles btn_reg_ch8.Click
        timeChangeForm(8)
    End Sub

    Private Sub btn_reg_ch9_Click(sender As Object, e As EventArgs) Handles btn_reg_ch9.Click
        timeChangeForm(9)
    End Sub

    Private Sub btn_reg_ch10_Click(sender As Object, e As EventArgs) Handles btn_reg_ch10.Click
        timeChangeForm(10)
    End Sub

#End Region

End Class
