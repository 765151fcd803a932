''' <summary>
''' Checks the program's first state after Start, with no Config.ini line or with one passed to
''' Clean, and checks that the view radio buttons swap the port and time groups; an empty result
''' from Start means no message box appeared.
''' </summary>
<Collection("Jig")>
Public Class StartTests

    <Fact>
    Public Sub StartsWithDefaultsWhenNoConfig()
        ' With no config, every channel shows 15:00 in the twenty-channel layout, and the day
        ' count is 0.
        Clean()
        Assert.Empty(Start())
        Ui.Run(Sub()
                   Assert.True(Main.pn20Port.Visible)
                   Assert.Equal("15:00", Main.txb_timer_ch1.Text)
                   Assert.Equal("15:00", Main.txb_timer_ch20.Text)
                   Assert.Equal("0", Main.txbToday.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub StartsWithTenChannelsFromConfig()
        ' False selects ten channels, and 1 and 30 give 01:30 on each of them.
        Clean("1^30^False^^")
        Assert.Empty(Start())
        Ui.Run(Sub()
                   Assert.True(Main.pn10Port.Visible)
                   Assert.False(Main.pn20Port.Visible)
                   Assert.Equal("01:30", Main.txbSglCH1.Text)
                   Assert.Equal("01:30", Main.txbSglCH10.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ViewSwitchShowsThePortOrTheTimeGroup()
        Clean()
        Start()
        Ui.Run(Sub() Main.rdbTime.Checked = True)
        Assert.True(Ui.Get(Function() Main.gbTimeSet.Visible AndAlso Not Main.gb_comport.Visible))
        Ui.Run(Sub() Main.rdbPort.Checked = True)
        Assert.True(Ui.Get(Function() Main.gb_comport.Visible AndAlso Not Main.gbTimeSet.Visible))
    End Sub
End Class
