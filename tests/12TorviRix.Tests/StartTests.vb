<Collection("Jig")>
Public Class StartTests

    <Fact>
    Public Sub StartsWithDefaultsWhenNoConfig()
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
        Clean("1^30^False^^")
        Assert.Empty(Start())
        Ui.Run(Sub()
                   Assert.True(Main.pn10Port.Visible)
                   Assert.False(Main.pn20Port.Visible)
                   Assert.Equal("01:30", Main.txbSglCH1.Text)
                   Assert.Equal("01:30", Main.txbSglCH10.Text)
               End Sub)
    End Sub
End Class
