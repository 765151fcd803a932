''' <summary>
''' Checks that the common time set in the time group reaches every channel and Config.ini. A zero
''' time is refused with one message box, and the shown times and the file stay as they were.
''' </summary>
<Collection("Jig")>
Public Class TimeTests

    <Fact>
    Public Sub CommonTimeSetsEveryChannelAndSavesOrRefusesZero()
        Clean()
        Start()
        Ui.Run(Sub()
                   Main.rdbTime.Checked = True
                   Main.nudMinute.Value = 1
                   Main.nudSecond.Value = 5
                   Main.btnTimeSet.PerformClick()
               End Sub)
        Assert.Equal("01:05", Ui.Get(Function() Main.txb_timer_ch1.Text))
        Assert.Equal("01:05", Ui.Get(Function() Main.txb_timer_ch20.Text))
        ' The saved line keeps the twenty-channel flag and leaves both port fields empty, since no
        ' port was connected.
        Assert.Equal("1^5^True^^", File.ReadAllText(ConfigFile("Config.ini")))

        Dim shown As List(Of String) = Ui.Run(Sub()
                                                  Main.nudMinute.Value = 0
                                                  Main.nudSecond.Value = 0
                                                  Main.btnTimeSet.PerformClick()
                                              End Sub)
        Assert.Equal({"카운트 할 시간이 존재하지 않습니다. 시간을 지정하여 주십시오."}, shown)
        Assert.Equal("01:05", Ui.Get(Function() Main.txb_timer_ch1.Text))
        Assert.Equal("1^5^True^^", File.ReadAllText(ConfigFile("Config.ini")))
    End Sub
End Class
