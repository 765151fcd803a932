Imports System.Text.RegularExpressions

<Collection("Jig")>
Public Class SerialTests

    ''' <summary>Starts the program with both stand-in ports reopened from Config.ini.</summary>
    Private Shared Function StartConnected(minutes As Integer, seconds As Integer, Optional mqttIni As String = Nothing) As List(Of String)
        Device.Start()
        ' For (15, 0) the line is "15^0^True^/dev/ttyUSB0^/dev/ttyUSB1": minutes, seconds, True
        ' for the twenty-channel layout, then the first and the second port, in the same form the
        ' program writes back to Config.ini.
        Clean(minutes & "^" & seconds & "^True^/dev/ttyUSB0^/dev/ttyUSB1", mqttIni)
        Return Start()
    End Function

    ''' <summary>
    ''' The control is fetched inside the delegate, so both finding it and reading its Text happen
    ''' on the UI thread.
    ''' </summary>
    Private Shared Function Text(read As Func(Of Control)) As String
        Return Ui.Get(Function() read().Text)
    End Function

    <Fact>
    Public Sub ScanListsPortsConnectChecksTheChoiceOpensBothAndStartReopensThem()
        Device.Start()
        Clean()
        Start()
        ' With no port chosen, the first click fills both lists; the next click, still with no
        ' choice, is refused with one message.
        Ui.Run(Sub() Main.btnComport.PerformClick())
        Assert.Contains("/dev/ttyUSB0", Ui.Get(Function() Main.cbbPort1.Items.Cast(Of String).ToList()))
        Assert.Contains("/dev/ttyUSB1", Ui.Get(Function() Main.cbbPort2.Items.Cast(Of String).ToList()))

        Assert.Equal({"선택하지 않은 포트가 존재합니다. 확인하여 주십시오."}, Ui.Run(Sub() Main.btnComport.PerformClick()))
        Dim shown As List(Of String) = Ui.Run(Sub()
                                                  Main.cbbPort1.SelectedItem = "/dev/ttyUSB0"
                                                  ' The same port on both sides is refused, and the
                                                  ' channel groups stay disabled.
                                                  Main.cbbPort2.SelectedItem = "/dev/ttyUSB0"
                                                  Main.btnComport.PerformClick()
                                              End Sub)
        Assert.Equal({"같은 COM포트를 사용할 수 없습니다. 다시 설정하여 주십시오."}, shown)
        Assert.False(Ui.Get(Function() Main.gb_ch1.Enabled))

        Assert.Empty(Ui.Run(Sub()
                                Main.cbbPort2.SelectedItem = "/dev/ttyUSB1"
                                Main.btnComport.PerformClick()
                            End Sub))
        Assert.True(Ui.Get(Function() Main.Serial_1Port.IsOpen AndAlso Main.Serial_2Port.IsOpen))
        Assert.Equal(115200, Ui.Get(Function() Main.Serial_1Port.BaudRate))
        Assert.True(Ui.Get(Function() Main.gb_ch1.Enabled AndAlso Main.gb_ch20.Enabled))
        ' Connecting saves the default 15:00 time, the twenty-channel flag and both ports, which
        ' lets the next Start reopen them.
        Assert.Equal("15^0^True^/dev/ttyUSB0^/dev/ttyUSB1", File.ReadAllText(ConfigFile("Config.ini")))

        Assert.Empty(Start())
        Assert.True(Ui.Get(Function() Main.Serial_1Port.IsOpen AndAlso Main.Serial_2Port.IsOpen))
        Assert.True(Ui.Get(Function() Main.gb_ch20.Enabled))
    End Sub

    <Fact>
    Public Sub ChannelCountSwitchClosesThePortsAndTenChannelsUseOnePort()
        StartConnected(15, 0)
        ' Switching to ten channels closes both ports and saves the flag as False with both port
        ' fields empty, so a restart would open no port.
        Ui.Run(Sub() Main.rdbport10.Checked = True)
        Ui.Until(Function() Device.Log(0).LastOrDefault() = "closed" AndAlso Device.Log(1).LastOrDefault() = "closed")
        Assert.False(Ui.Get(Function() Main.Serial_1Port.IsOpen OrElse Main.Serial_2Port.IsOpen))
        Assert.True(Ui.Get(Function() Main.pn10Port.Visible AndAlso Not Main.pn20Port.Visible))
        Assert.Equal("15:00", Text(Function() Main.txbSglCH10))
        Assert.Equal("15^0^False^^", File.ReadAllText(ConfigFile("Config.ini")))

        Ui.Run(Sub() Main.rdbPort.Checked = True)
        ' The port group is shown first, and one click scans. Ten channels use only the first
        ' port, opened at 230400 baud rather than 115200.
        Ui.Run(Sub() Main.btnComport.PerformClick())
        Assert.Empty(Ui.Run(Sub()
                                Main.cbbPort1.SelectedItem = "/dev/ttyUSB0"
                                Main.btnComport.PerformClick()
                            End Sub))
        Assert.True(Ui.Get(Function() Main.Serial_1Port.IsOpen AndAlso Not Main.Serial_2Port.IsOpen))
        Assert.Equal(230400, Ui.Get(Function() Main.Serial_1Port.BaudRate))
        Assert.True(Ui.Get(Function() Main.gbSglCH10.Enabled))
        Assert.Equal("15^0^False^/dev/ttyUSB0^", File.ReadAllText(ConfigFile("Config.ini")))
    End Sub

    <Fact>
    Public Sub StartSendsAndCountsDownAndEarlyStopIsAFail()
        StartConnected(1, 0)
        Ui.Run(Sub() Main.btn_updown_ch1.PerformClick())
        ' Channels 1 to 10 go to the first port and 11 to 20 to the second, numbered again from 1,
        ' so channel 13 is sent as "[setsolch 3,0]" on index 1. The last field is 0 for start and
        ' 1 for stop.
        Device.Expect(0, "[setsolch 1,0]")
        Ui.Run(Sub() Main.btn_updown_ch13.PerformClick())
        Device.Expect(1, "[setsolch 3,0]")
        Assert.Equal("정  지", Text(Function() Main.btn_updown_ch1))
        ' About two seconds into the one-minute run, the timer reads 00:58.
        Ui.Until(Function() Text(Function() Main.txb_timer_ch1) = "00:58")

        Ui.Run(Sub() Main.btn_updown_ch1.PerformClick())
        Device.Expect(0, "[setsolch 1,1]")
        ' An early stop marks channel 1 red as a fail, and channel 13 on the other port keeps
        ' running.
        Assert.Equal(Color.Red, Ui.Get(Function() Main.txb_timer_ch1.BackColor))
        Assert.Equal("시  작", Text(Function() Main.btn_updown_ch1))
        Assert.Equal("정  지", Text(Function() Main.btn_updown_ch13))

        ' A stop that cannot be sent leaves the channel running, so it can be stopped again.
        Ui.Run(Sub() Main.Serial_2Port.Close())
        Assert.Contains("데이터 통신 불량", Ui.Run(Sub() Main.btn_updown_ch13.PerformClick()))
        Ui.Run(Sub() Main.Serial_2Port.Open())
        Ui.Run(Sub() Main.btn_updown_ch13.PerformClick())
        Device.Expect(1, "[setsolch 3,1]")
        Assert.Equal("시  작", Text(Function() Main.btn_updown_ch13))
    End Sub

    <Fact>
    Public Sub CountdownToZeroPassesAndIsRecordedPublishedAndCounted()
        Broker.Start()
        StartConnected(0, 3, "localhost^jig/press")
        ' mosquitto_sub exits after one message (-C 1) or after 20 seconds (-W 20). The
        ' half-second idle gives it time to subscribe before the run's result is published.
        Dim subscriber As Process = Process.Start(New ProcessStartInfo("mosquitto_sub", "-h localhost -t jig/press -C 1 -W 20") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Ui.Idle(500)

        Assert.Empty(Ui.Run(Sub() Main.btn_updown_ch1.PerformClick()))
        Assert.Empty(Ui.Until(Function() Ui.Get(Function() Main.txb_timer_ch1.BackColor) = Color.Green))
        Device.Expect(0, "[setsolch 1,1]")
        Assert.Equal("1", Text(Function() Main.txbToday))

        Dim record As String = subscriber.StandardOutput.ReadLine()
        Dim today As String = Now.ToString("yyyy-MM-dd")
        ' The published record is a JSON array of one-key objects: channel 1, today's date, a time
        ' of day, cart 1, a True result and the 00:03 run time.
        Assert.Matches("^\[\{""jigch"":""1""\},\{""testdate"":""" & today & """\},\{""testtime"":""\d\d:\d\d:\d\d""\}," &
                       "\{""cartnum"":""1""\},\{""test_result"":""True""\},\{""runtime"":""00:03""\}\]$", record)
        Dim records As String() = Directory.GetFiles(Path.Combine(Folder, "TestCount"))
        ' TestCount holds exactly one file, with a header and one CRLF-ended row of today's date
        ' and a count of 1.
        Assert.Equal("TestDate,RunCount" & vbCrLf & today & ",1" & vbCrLf, File.ReadAllText(Assert.Single(records)))
    End Sub

    <Fact>
    Public Sub AChannelWhosePortIsClosedGivesTheCommunicationMessageAndStaysIdle()
        ' "0^5^False^^" is the ten-channel layout with 5 seconds and no ports, so no frame can be
        ' sent.
        Clean("0^5^False^^")
        Start()
        Dim shown As List(Of String) = Ui.Run(Sub() Main.btnAllRun.PerformClick())
        ' Idle collects the boxes raised after the click returns. Had a channel started, 2.5
        ' seconds would have taken its 5-second timer below 00:05. The ten-channel start button's
        ' text has one space, unlike the twenty-channel buttons, and the comparison is exact.
        shown.AddRange(Ui.Idle(2500))
        Assert.Contains("통신 포트가 열리지 않았습니다.", shown)
        Assert.Contains("데이터 통신 불량", shown)
        Assert.Equal("00:05", Text(Function() Main.txbSglCH1))
        Assert.Equal("시 작", Text(Function() Main.btnSglStart10))
    End Sub

    <Fact>
    Public Sub AllRunStartsEveryIdleChannelAndPressedAgainStopsThem()
        StartConnected(1, 0)
        Ui.Run(Sub() Main.btnAllRun.PerformClick())
        Device.Expect(0, "[setsolch 10,0]")
        Device.Expect(1, "[setsolch 10,0]")
        Assert.Equal("정  지", Text(Function() Main.btn_updown_ch20))

        Ui.Run(Sub() Main.btnAllRun.PerformClick())
        Device.Expect(0, "[setsolch 1,1]")
        Device.Expect(1, "[setsolch 10,1]")
        Ui.Until(Function() Ui.Get(Function() Main.txb_timer_ch20.BackColor) = Color.Red)
        Assert.Equal(Color.Red, Ui.Get(Function() Main.txb_timer_ch1.BackColor))
        ' All twenty stops come early, so every timer turns red, and each still adds one to the
        ' day count.
        Assert.Equal("20", Text(Function() Main.txbToday))
    End Sub

    <Fact>
    Public Sub DeviceFramesStartStopAndEmergencyStopChannelsAndShowInTheLog()
        Assert.Empty(StartConnected(1, 0))
        Ui.Until(Function() Ui.Get(Function() Main.txbState.BackColor) = Color.Green)

        ' Each frame starts the same two channel numbers on its port, so channels 1, 3, 11 and 13
        ' run while 12 stays idle.
        Assert.Equal({"[setsolch 1,0]", "[setsolch 3,0]"}, Device.Send(0, "[getdnsol 5]"))
        Assert.Equal({"[setsolch 1,0]", "[setsolch 3,0]"}, Device.Send(1, "[getdnsol 5]"))
        Assert.Equal("정  지", Text(Function() Main.btn_updown_ch13))
        Assert.Equal("시  작", Text(Function() Main.btn_updown_ch12))

        Assert.Equal({"[setsolch 3,1]"}, Device.Send(0, "[getupsol 4]"))
        Assert.Equal(Color.Red, Ui.Get(Function() Main.txb_timer_ch3.BackColor))
        Assert.Equal("정  지", Text(Function() Main.btn_updown_ch1))

        ' The emergency frame on the second port stops its running channels 11 and 13. Together
        ' with channel 3 that makes three stopped runs, while channel 1 still runs.
        Assert.Equal({"[setsolch 1,1]", "[setsolch 3,1]"}, Device.Send(1, "[getemo 1]"))
        Assert.Equal(Color.Red, Ui.Get(Function() Main.txb_timer_ch13.BackColor))
        Assert.Equal("정  지", Text(Function() Main.btn_updown_ch1))
        Assert.Equal("3", Text(Function() Main.txbToday))

        ' The manager window's log holds the text received from both ports, including the frame
        ' just sent.
        Manager.Open()
        Dim received As String = Ui.Get(Function() Ui.Forms.ManagerForm.rtbState.Text)
        Assert.Contains("TH1. [solState 1]", received)
        Assert.Contains("TH2. ", received)
        Assert.Contains("[getemo 1]", received)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowStopsThePollingAndClosesThePorts()
        StartConnected(15, 0)
        Jig.Stop()
        Ui.Until(Function() Device.Log(0).LastOrDefault() = "closed" AndAlso Device.Log(1).LastOrDefault() = "closed")
        Assert.False(Ui.Get(Function() Main.Serial_1Port.IsOpen))
    End Sub

    <Fact>
    Public Sub ChannelTimeEditResetAndAllReset()
        Assert.Empty(StartConnected(15, 0))
        ' The first click opens channel 1's edit panel with its current 15 minutes and disables
        ' its start button; the second click applies 0:02 and closes the panel.
        Ui.Run(Sub() Main.btn_reg_ch1.PerformClick())
        Assert.True(Ui.Get(Function() Main.pnReg1.Visible AndAlso Not Main.btn_updown_ch1.Enabled))
        Assert.Equal("완료", Text(Function() Main.btn_reg_ch1))
        Assert.Equal(15D, Ui.Get(Function() Main.nudMin1.Value))
        Ui.Run(Sub()
                   Main.nudMin1.Value = 0
                   Main.nudSec1.Value = 2
                   Main.btn_reg_ch1.PerformClick()
               End Sub)
        Assert.Equal("00:02", Text(Function() Main.txb_timer_ch1))
        Assert.True(Ui.Get(Function() Not Main.pnReg1.Visible AndAlso Main.btn_updown_ch1.Enabled))

        Ui.Run(Sub()
                   Main.btn_updown_ch1.PerformClick()
                   Main.btn_updown_ch2.PerformClick()
               End Sub)
        ' Channel 1 passes after 2 seconds, and channel 2, stopped early, goes red. Reset puts
        ' channel 1 back to its own 00:02 and the idle colour, and All Reset puts channel 2 back
        ' to 15:00.
        Ui.Until(Function() Ui.Get(Function() Main.txb_timer_ch1.BackColor) = Color.Green)
        Ui.Run(Sub() Main.btn_updown_ch2.PerformClick())
        Assert.Equal("00:00", Text(Function() Main.txb_timer_ch1))
        Ui.Run(Sub() Main.btn_reset_ch1.PerformClick())
        Assert.Equal("00:02", Text(Function() Main.txb_timer_ch1))
        Assert.Equal(Color.FromArgb(255, 192, 128), Ui.Get(Function() Main.txb_timer_ch1.BackColor))

        Assert.Equal(Color.Red, Ui.Get(Function() Main.txb_timer_ch2.BackColor))
        Ui.Run(Sub() Main.btnAllReset.PerformClick())
        Assert.Equal("15:00", Text(Function() Main.txb_timer_ch2))
        Assert.Equal(Color.FromArgb(255, 192, 128), Ui.Get(Function() Main.txb_timer_ch2.BackColor))
    End Sub

    <Fact>
    Public Sub TheDayCountIsReadBackFromTheMonthlyRecordAtStart()
        StartConnected(0, 1)
        Ui.Run(Sub()
                   Main.btn_updown_ch1.PerformClick()
                   Main.btn_updown_ch2.PerformClick()
               End Sub)
        Ui.Until(Function() Text(Function() Main.txbToday) = "2")
        ' The file is named by year and month and keeps one row per day, rewritten in place. Two
        ' passes give ",2", the restart reads that count back, and a third pass gives ",3".
        Dim record As String = Path.Combine(Folder, "TestCount", Now.ToString("yyyy_MM") & ".csv")
        Dim today As String = Now.ToString("yyyy-MM-dd")
        Assert.Equal("TestDate,RunCount" & vbCrLf & today & ",2" & vbCrLf, File.ReadAllText(record))

        Start()
        Assert.Equal("2", Text(Function() Main.txbToday))
        Ui.Run(Sub() Main.btn_updown_ch1.PerformClick())
        Ui.Until(Function() Text(Function() Main.txbToday) = "3")
        Assert.Equal("TestDate,RunCount" & vbCrLf & today & ",3" & vbCrLf, File.ReadAllText(record))
    End Sub
End Class
