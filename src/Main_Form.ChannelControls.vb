' Binds each channel's on-screen controls into index-addressed arrays, redraws a channel's
' controls, and publishes text to an MQTT broker, all as part of Main_Form. DataSetting reads
' rdbport10 to choose either the 10-channel or the 20-channel control set. It calls
' componentSetting to size every per-channel array, fills slots 1 through N with that layout's
' controls, sets the cylinder command strings and the serial port combo boxes, and marks every
' channel as waiting. finishRefresh and other per-channel code then reach a channel's controls by
' number, so DataSetting must run before any of them. Mqtt_DataSend checks the text, the
' connection and the topic in that order before it publishes.
Imports System
Imports System.Windows.Forms
Imports System.IO.Ports
Imports System.Text

Imports uPLibrary.Networking.M2Mqtt
Imports uPLibrary.Networking.M2Mqtt.Messages

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Publishes loadText to mqttTopic on the shared MQTClient and reports any problem in a message
    ''' box instead of returning a result. Each failed check shows its own message and sends
    ''' nothing.
    ''' </summary>
    Private Sub Mqtt_DataSend(ByVal loadText As String)

        Try
            ' Only space characters are stripped, so text made only of tabs or line breaks still
            ' counts as data and is sent. A Nothing loadText throws here and is caught by the
            ' outer handler.
            If loadText.Replace(" ", "") = "" Then
                MsgBox("저장할 데이터가 존재하지 않습니다. 데이터를 확인하여 주십시오.", vbCritical)
                Return
            End If
            ' AndAlso short-circuits, so IsConnected is never read when no client has been
            ' created.
            If Not MQTClient Is Nothing AndAlso MQTClient.IsConnected Then
                ' The integer Length is implicitly converted to Boolean, where 0 is False. An
                ' empty topic is therefore rejected, while a Nothing topic throws and lands in the
                ' outer Catch.
                If mqttTopic.Length Then
                    Try
                        ' QoS 0 publishes without any broker acknowledgement, so a message lost in
                        ' transit is not reported here.
                        Dim qosLevel As Byte = MqttMsgBase.QOS_LEVEL_AT_MOST_ONCE
                        ' Encoding.Default depends on the runtime and the system code page, so the
                        ' bytes sent for non-ASCII text can differ from machine to machine. The
                        ' final False means the broker does not retain the message for later
                        ' subscribers.
                        MQTClient.Publish(mqttTopic, System.Text.Encoding.Default.GetBytes(loadText), qosLevel, False)
                    Catch ex As Exception
                        ' Publish failures are shown with the critical icon, which separates them
                        ' from the other errors the outer handler catches.
                        MsgBox(ex.Message, vbCritical)
                    End Try
                Else
                    MsgBox("토픽을 지정하지 않았습니다. 토픽을 지정하여 주십시오.", vbExclamation)
                End If
            Else
                MsgBox("Broker 호스트와 연결되지 않았습니다. 호스트와 연결하여 주십시오.", vbExclamation)
            End If
        Catch ex As Exception
            ' This outer handler catches the exceptions thrown by the checks above, such as a
            ' Nothing loadText or a Nothing topic, and shows them with the default icon.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Forces an immediate repaint of all seven controls bound to one channel. chNum must be a slot
    ''' that DataSetting filled, 1 to portCount, because slot 0 and any slot outside the array hold
    ''' no control and would throw.
    ''' </summary>
    Private Sub finishRefresh(ByVal chNum As Short)
        '제어 객체 다시 그리기
        chTimeText(chNum).Refresh()
        ' Each Refresh repaints synchronously, so the new values show at once even while the UI
        ' thread is still busy in the caller.
        chTimePanel(chNum).Refresh()
        chTimeMin(chNum).Refresh()
        chTimeSec(chNum).Refresh()
        chTimebtn(chNum).Refresh()
        chStartbtn(chNum).Refresh()
        chResetbtn(chNum).Refresh()
    End Sub

    ''' <summary>
    ''' ReDim without Preserve throws away the old contents, so calling this again resets every
    ''' channel's runtime state and control binding. The upper bound is inclusive: an arrayLength of
    ''' 10 gives indices 0 to 10, which is 11 elements, and index 0 is left unused by DataSetting.
    ''' </summary>
    Private Sub componentSetting(ByVal arrayLength As Short)

        '배열 길이만큼 초기화
        ReDim startTime(arrayLength)
        ' Every state array must get the same bound as the control arrays, because all of them are
        ' indexed by the same channel number.
        ReDim nowTime(arrayLength)
        ReDim runState(arrayLength)
        ReDim runColor(arrayLength)
        ReDim playDate(arrayLength)
        ReDim playTime(arrayLength)
        ReDim playNumber(arrayLength)
        ReDim playOKNG(arrayLength)
        ReDim runTime(arrayLength)

        ' Control arrays are resized here too, so after this call every slot is Nothing until
        ' DataSetting assigns it.
        ReDim chTimeText(arrayLength)
        ReDim chTimePanel(arrayLength)
        ReDim chTimeMin(arrayLength)
        ReDim chTimeSec(arrayLength)
        ReDim chTimebtn(arrayLength)
        ReDim chStartbtn(arrayLength)
        ReDim chResetbtn(arrayLength)
        ReDim chGroup(arrayLength)

    End Sub

    ''' <summary>
    ''' Any state other than rdbport10 being checked falls into the 20-channel branch. Whichever
    ''' layout is chosen replaces all earlier per-channel bindings and state.
    ''' </summary>
    Private Sub DataSetting()

        '포트 선택 라디오 값에 따른 제어객체 설정
        If rdbport10.Checked = True Then

            'CASE 문 변수화
            portCount = ch10FullCount
            '지정된 변수 설정
            componentSetting(portCount)

            ' Channels are stored from index 1 so that channel numbers map directly onto array
            ' indices. This branch writes up to index 10, so ch10FullCount must be at least 10 or
            ' these assignments throw IndexOutOfRangeException.
            chTimeText(1) = txbSglCH1
            chTimeText(2) = txbSglCH2
            chTimeText(3) = txbSglCH3
            chTimeText(4) = txbSglCH4
            chTimeText(5) = txbSglCH5
            chTimeText(6) = txbSglCH6
            chTimeText(7) = txbSglCH7
            chTimeText(8) = txbSglCH8
            chTimeText(9) = txbSglCH9
            chTimeText(10) = txbSglCH10

            chTimePanel(1) = pnSglEdit1
            chTimePanel(2) = pnSglEdit2
            chTimePanel(3) = pnSglEdit3
            chTimePanel(4) = pnSglEdit4
            chTimePanel(5) = pnSglEdit5
            chTimePanel(6) = pnSglEdit6
            chTimePanel(7) = pnSglEdit7
            chTimePanel(8) = pnSglEdit8
            chTimePanel(9) = pnSglEdit9
            chTimePanel(10) = pnSglEdit10

            chTimeMin(1) = nudSglMin1
            chTimeMin(2) = nudSglMin2
            chTimeMin(3) = nudSglMin3
            chTimeMin(4) = nudSglMin4
            chTimeMin(5) = nudSglMin5
            chTimeMin(6) = nudSglMin6
            chTimeMin(7) = nudSglMin7
            chTimeMin(8) = nudSglMin8
            chTimeMin(9) = nudSglMin9
            chTimeMin(10) = nudSglMin10

            chTimeSec(1) = nudSglSec1
            chTimeSec(2) = nudSglSec2
            chTimeSec(3) = nudSglSec3
            chTimeSec(4) = nudSglSec4
            chTimeSec(5) = nudSglSec5
            chTimeSec(6) = nudSglSec6
            chTimeSec(7) = nudSglSec7
            chTimeSec(8) = nudSglSec8
            chTimeSec(9) = nudSglSec9
            chTimeSec(10) = nudSglSec10

            chTimebtn(1) = btnSglEdit1
            chTimebtn(2) = btnSglEdit2
            chTimebtn(3) = btnSglEdit3
            chTimebtn(4) = btnSglEdit4
            chTimebtn(5) = btnSglEdit5
            chTimebtn(6) = btnSglEdit6
            chTimebtn(7) = btnSglEdit7
            chTimebtn(8) = btnSglEdit8
            chTimebtn(9) = btnSglEdit9
            chTimebtn(10) = btnSglEdit10

            chStartbtn(1) = btnSglStart1
            chStartbtn(2) = btnSglStart2
            chStartbtn(3) = btnSglStart3
            chStartbtn(4) = btnSglStart4
            chStartbtn(5) = btnSglStart5
            chStartbtn(6) = btnSglStart6
            chStartbtn(7) = btnSglStart7
            chStartbtn(8) = btnSglStart8
            chStartbtn(9) = btnSglStart9
            chStartbtn(10) = btnSglStart10

            chResetbtn(1) = btnSglReset1
            chResetbtn(2) = btnSglReset2
            chResetbtn(3) = btnSglReset3
            chResetbtn(4) = btnSglReset4
            chResetbtn(5) = btnSglReset5
            chResetbtn(6) = btnSglReset6
            chResetbtn(7) = btnSglReset7
            chResetbtn(8) = btnSglReset8
            chResetbtn(9) = btnSglReset9
            chResetbtn(10) = btnSglReset10

            chGroup(1) = gbSglCH1
            chGroup(2) = gbSglCH2
            chGroup(3) = gbSglCH3
            chGroup(4) = gbSglCH4
            chGroup(5) = gbSglCH5
            chGroup(6) = gbSglCH6
            chGroup(7) = gbSglCH7
            chGroup(8) = gbSglCH8
            chGroup(9) = gbSglCH9
            chGroup(10) = gbSglCH10

        Else

            'CASE 문 변수화
            portCount = ch20FullCount
            '지정된 변수 설정
            componentSetting(portCount)

            ' This branch writes up to index 20, so ch20FullCount must be at least 20 for the
            ' arrays sized by componentSetting to hold these assignments.
            chTimeText(1) = txb_timer_ch1
            chTimeText(2) = txb_timer_ch2
            chTimeText(3) = txb_timer_ch3
            chTimeText(4) = txb_timer_ch4
            chTimeText(5) = txb_timer_ch5
            chTimeText(6) = txb_timer_ch6
            chTimeText(7) = txb_timer_ch7
            chTimeText(8) = txb_timer_ch8
            chTimeText(9) = txb_timer_ch9
            chTimeText(10) = txb_timer_ch10
            chTimeText(11) = txb_timer_ch11
            chTimeText(12) = txb_timer_ch12
            chTimeText(13) = txb_timer_ch13
            chTimeText(14) = txb_timer_ch14
            chTimeText(15) = txb_timer_ch15
            chTimeText(16) = txb_timer_ch16
            chTimeText(17) = txb_timer_ch17
            chTimeText(18) = txb_timer_ch18
            chTimeText(19) = txb_timer_ch19
            chTimeText(20) = txb_timer_ch20

            chTimePanel(1) = pnReg1
            chTimePanel(2) = pnReg2
            chTimePanel(3) = pnReg3
            chTimePanel(4) = pnReg4
            chTimePanel(5) = pnReg5
            chTimePanel(6) = pnReg6
            chTimePanel(7) = pnReg7
            chTimePanel(8) = pnReg8
            chTimePanel(9) = pnReg9
            chTimePanel(10) = pnReg10
            chTimePanel(11) = pnReg11
            chTimePanel(12) = pnReg12
            chTimePanel(13) = pnReg13
            chTimePanel(14) = pnReg14
            chTimePanel(15) = pnReg15
            chTimePanel(16) = pnReg16
            chTimePanel(17) = pnReg17
            chTimePanel(18) = pnReg18
            chTimePanel(19) = pnReg19
            chTimePanel(20) = pnReg20

            chTimeMin(1) = nudMin1
            chTimeMin(2) = nudMin2
            chTimeMin(3) = nudMin3
            chTimeMin(4) = nudMin4
            chTimeMin(5) = nudMin5
            chTimeMin(6) = nudMin6
            chTimeMin(7) = nudMin7
            chTimeMin(8) = nudMin8
            chTimeMin(9) = nudMin9
            chTimeMin(10) = nudMin10
            chTimeMin(11) = nudMin11
            chTimeMin(12) = nudMin12
            chTimeMin(13) = nudMin13
            chTimeMin(14) = nudMin14
            chTimeMin(15) = nudMin15
            chTimeMin(16) = nudMin16
            chTimeMin(17) = nudMin17
            chTimeMin(18) = nudMin18
            chTimeMin(19) = nudMin19
            chTimeMin(20) = nudMin20

            chTimeSec(1) = nudSec1
            chTimeSec(2) = nudSec2
            chTimeSec(3) = nudSec3
            chTimeSec(4) = nudSec4
            chTimeSec(5) = nudSec5
            chTimeSec(6) = nudSec6
            chTimeSec(7) = nudSec7
            chTimeSec(8) = nudSec8
            chTimeSec(9) = nudSec9
            chTimeSec(10) = nudSec10
            chTimeSec(11) = nudSec11
            chTimeSec(12) = nudSec12
            chTimeSec(13) = nudSec13
            chTimeSec(14) = nudSec14
            chTimeSec(15) = nudSec15
            chTimeSec(16) = nudSec16
            chTimeSec(17) = nudSec17
            chTimeSec(18) = nudSec18
            chTimeSec(19) = nudSec19
            chTimeSec(20) = nudSec20

            chTimebtn(1) = btn_reg_ch1
            chTimebtn(2) = btn_reg_ch2
            chTimebtn(3) = btn_reg_ch3
            chTimebtn(4) = btn_reg_ch4
            chTimebtn(5) = btn_reg_ch5
            chTimebtn(6) = btn_reg_ch6
            chTimebtn(7) = btn_reg_ch7
            chTimebtn(8) = btn_reg_ch8
            chTimebtn(9) = btn_reg_ch9
            chTimebtn(10) = btn_reg_ch10
            chTimebtn(11) = btn_reg_ch11
            chTimebtn(12) = btn_reg_ch12
            chTimebtn(13) = btn_reg_ch13
            chTimebtn(14) = btn_reg_ch14
            chTimebtn(15) = btn_reg_ch15
            chTimebtn(16) = btn_reg_ch16
            chTimebtn(17) = btn_reg_ch17
            chTimebtn(18) = btn_reg_ch18
            chTimebtn(19) = btn_reg_ch19
            chTimebtn(20) = btn_reg_ch20

            chStartbtn(1) = btn_updown_ch1
            chStartbtn(2) = btn_updown_ch2
            chStartbtn(3) = btn_updown_ch3
            chStartbtn(4) = btn_updown_ch4
            chStartbtn(5) = btn_updown_ch5
            chStartbtn(6) = btn_updown_ch6
            chStartbtn(7) = btn_updown_ch7
            chStartbtn(8) = btn_updown_ch8
            chStartbtn(9) = btn_updown_ch9
            chStartbtn(10) = btn_updown_ch10
            chStartbtn(11) = btn_updown_ch11
            chStartbtn(12) = btn_updown_ch12
            chStartbtn(13) = btn_updown_ch13
            chStartbtn(14) = btn_updown_ch14
            chStartbtn(15) = btn_updown_ch15
            chStartbtn(16) = btn_updown_ch16
            chStartbtn(17) = btn_updown_ch17
            chStartbtn(18) = btn_updown_ch18
            chStartbtn(19) = btn_updown_ch19
            chStartbtn(20) = btn_updown_ch20

            chResetbtn(1) = btn_reset_ch1
            chResetbtn(2) = btn_reset_ch2
            chResetbtn(3) = btn_reset_ch3
            chResetbtn(4) = btn_reset_ch4
            chResetbtn(5) = btn_reset_ch5
            chResetbtn(6) = btn_reset_ch6
            chResetbtn(7) = btn_reset_ch7
            chResetbtn(8) = btn_reset_ch8
            chResetbtn(9) = btn_reset_ch9
            chResetbtn(10) = btn_reset_ch10
            chResetbtn(11) = btn_reset_ch11
            chResetbtn(12) = btn_reset_ch12
            chResetbtn(13) = btn_reset_ch13
            chResetbtn(14) = btn_reset_ch14
            chResetbtn(15) = btn_reset_ch15
            chResetbtn(16) = btn_reset_ch16
            chResetbtn(17) = btn_reset_ch17
            chResetbtn(18) = btn_reset_ch18
            chResetbtn(19) = btn_reset_ch19
            chResetbtn(20) = btn_reset_ch20

            chGroup(1) = gb_ch1
            chGroup(2) = gb_ch2
            chGroup(3) = gb_ch3
            chGroup(4) = gb_ch4
            chGroup(5) = gb_ch5
            chGroup(6) = gb_ch6
            chGroup(7) = gb_ch7
            chGroup(8) = gb_ch8
            chGroup(9) = gb_ch9
            chGroup(10) = gb_ch10
            chGroup(11) = gb_ch11
            chGroup(12) = gb_ch12
            chGroup(13) = gb_ch13
            chGroup(14) = gb_ch14
            chGroup(15) = gb_ch15
            chGroup(16) = gb_ch16
            chGroup(17) = gb_ch17
            chGroup(18) = gb_ch18
            chGroup(19) = gb_ch19
            chGroup(20) = gb_ch20

        End If

        '실린더 명령 제어 문자열
        commandSelect(commandList.nowState) = "solState"
        ' Each command string is stored at the index of its commandList member, so other code
        ' looks up a command by that enum member and not by position.
        commandSelect(commandList.upState) = "getupsol"
        commandSelect(commandList.downState) = "getdnsol"
        commandSelect(commandList.emoState) = "getemo"

        ' Both serial combo boxes are bound in either layout, because componentSetting does not
        ' resize chSerialCbb.
        chSerialCbb(serialList.serial1) = cbbPort1
        chSerialCbb(serialList.serial2) = cbbPort2

        ' Only slots 1 to portCount are set, leaving slot 0 at its default. For example, in the
        ' 20-channel layout runState(1) to runState(20) become chState.wait.
        For i As Integer = 1 To portCount
            '채널 정지 상태로 설정
            runState(i) = chState.wait
        Next

    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Releases the designer's component container only on an explicit Dispose call.
        Try
            ' When disposing is False the call comes from finalization, and managed components
            ' must not be touched then.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally guarantees the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
