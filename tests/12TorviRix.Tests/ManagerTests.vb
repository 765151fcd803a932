''' <summary>
''' Drives the manager login dialog, the manager window and the MQTT settings on the program's UI
''' thread, checking the message boxes each step raises. A click that opens a modal dialog is
''' started with Ui.Begin, the dialog's input goes through Ui.Run, which returns the texts of the
''' message boxes it closed, and the first call is finished with Ui.Wait once the dialog closes.
''' Every test calls Clean and Start before acting, and some start or stop Broker first. The MQTT
''' setting is saved in TD_Select_MQTT_Config.ini as the broker, a caret, then the topic.
''' </summary>
<Collection("Jig")>
Public Class ManagerTests

    <Fact>
    Public Sub LoginRefusesEmptyAndWrongAndOpensManagerWindowOnOk()
        Clean()
        Start()
        ' Begin is used rather than Run because the click does not return while the modal login
        ' dialog is open, so Run would poll until its 20-second limit and throw.
        Dim pending As IAsyncResult = Ui.Begin(Sub() Main.btnManager.PerformClick())
        Ui.Until(Function() Ui.Get(Function() Ui.Forms.ManagerLogin.Visible))
        Dim login = Sub(id As String, password As String)
                        Ui.Forms.ManagerLogin.txbManagerID.Text = id
                        Ui.Forms.ManagerLogin.txbManagerPW.Text = password
                        Ui.Forms.ManagerLogin.OK.PerformClick()
                    End Sub

        Assert.Equal({"아이디 혹은 비밀번호를 입력하지 않았습니다."}, Ui.Run(Sub() login("admin", "")))
        Assert.Equal({"아이디 혹은 비밀번호가 옳지 않습니다."}, Ui.Run(Sub() login("admin", "1234")))
        Assert.True(Ui.Get(Function() Ui.Forms.ManagerLogin.Visible))
        Assert.False(Ui.Get(Function() Ui.Forms.ManagerForm.Visible))

        Ui.Run(Sub() login("admin", "1233"))
        Ui.Wait(pending)
        Assert.True(Ui.Get(Function() Ui.Forms.ManagerForm.Visible))
        ' No broker is set, so the status panel is red.
        Assert.Equal(Color.Red, Manager.PanelColor())

        ' The account is the one in the program's settings when the dialog is made.
        _12.TorviRix.My.Settings("ManagerPW") = "4321"
        Try
            ' Setting the default instance to Nothing drops the open dialog, so the next access
            ' through My.Forms builds a new one that reads the changed password.
            Ui.Run(Sub() Ui.Forms.ManagerLogin = Nothing)
            pending = Ui.Begin(Sub() Main.btnManager.PerformClick())
            Ui.Until(Function() Ui.Get(Function() Ui.Forms.ManagerLogin.Visible))
            Assert.Equal({"아이디 혹은 비밀번호가 옳지 않습니다."}, Ui.Run(Sub() login("admin", "1233")))
            Assert.Empty(Ui.Run(Sub() login("admin", "4321")))
            Ui.Wait(pending)
        Finally
            ' Reload discards the in-memory password change, and the dialog is dropped again, so
            ' later tests build it with the stored password.
            _12.TorviRix.My.Settings.Reload()
            Ui.Run(Sub() Ui.Forms.ManagerLogin = Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub LoginCancelAnswersNoAndOpensNothing()
        Clean()
        Start()
        Dim answer As DialogResult
        ' ShowDialog is called directly so that its result can be kept; answer is set on the UI
        ' thread and read only after Wait has ended the call.
        Dim pending As IAsyncResult = Ui.Begin(Sub() answer = Ui.Forms.ManagerLogin.ShowDialog())
        Ui.Until(Function() Ui.Get(Function() Ui.Forms.ManagerLogin.Visible))
        Ui.Run(Sub() Ui.Forms.ManagerLogin.Cancel.PerformClick())
        Ui.Wait(pending)
        Assert.Equal(DialogResult.No, answer)
        Assert.False(Ui.Get(Function() Ui.Forms.ManagerForm.Visible))
    End Sub

    <Fact>
    Public Sub LogoDoubleClickShowsBrokerTopicAndConnection()
        Clean(mqttIni:="localhost^jig/press")
        Broker.Start()
        Start()
        Dim shown As List(Of String) = Ui.Run(Sub()
                                                  Dim logo As PictureBox = Ui.Forms.ManagerLogin.LogoPictureBox
                                                  ' OnDoubleClick is protected, so reflection calls it
                                                  ' to raise the logo's DoubleClick without a mouse,
                                                  ' and the dialog need not be shown for its handler
                                                  ' to raise the message box that Run collects.
                                                  GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(logo, {EventArgs.Empty})
                                              End Sub)
        Assert.Equal({"MQTT Broker : localhost" & vbNewLine & "MQTT Topic : jig/press" & vbNewLine & "MQTT Connection : True"}, shown)
    End Sub

    <Fact>
    Public Sub MqttSettingsAreCheckedSavedConnectedAndLoadedAtNextStart()
        Broker.Start()
        Clean()
        Start()
        Manager.Open()
        Dim closed As Boolean
        Assert.Equal({"브로커와 토픽을 제대로 입력하여 주십시오."}, Manager.SetMqtt("", "jig/press", closed))
        Assert.False(closed)
        Assert.False(File.Exists(ConfigFile("TD_Select_MQTT_Config.ini")))

        Assert.Empty(Manager.SetMqtt("localhost", "jig/press", closed))
        Assert.True(closed)
        Assert.Equal("localhost^jig/press", File.ReadAllText(ConfigFile("TD_Select_MQTT_Config.ini")))
        Assert.Equal(Color.Green, Manager.PanelColor())

        ' The next start loads the saved setting and connects without a message.
        Assert.Empty(Start())
        Assert.Equal("localhost", Ui.Get(Function() Main.mqttBroker))
        Assert.True(Ui.Get(Function() Main.mqttNowConnect()))
        Manager.Open()
        Assert.Equal(Color.Green, Manager.PanelColor())
    End Sub

    <Fact>
    Public Sub UnreachableBrokerReportsTheErrorAndTurnsThePanelRed()
        Broker.Stop()
        Clean()
        Start()
        Manager.Open()
        Dim closed As Boolean
        Dim shown As List(Of String) = Manager.SetMqtt("localhost", "jig/press", closed)
        Assert.True(closed)
        Assert.Single(shown)
        Assert.StartsWith("오류 발생 :: ", shown(0))
        Assert.Equal(Color.Red, Manager.PanelColor())
        Assert.False(Ui.Get(Function() Main.mqttNowConnect()))
    End Sub

    <Fact>
    Public Sub MqttSettingsWithACaretAreBadDataAndCancelRestoresTheSavedValues()
        Clean()
        Start()
        Manager.Open()
        Dim closed As Boolean
        ' A caret in either field would split the saved broker-caret-topic line wrongly, so it is
        ' refused and the form stays open.
        Assert.Equal({"잘못된 데이터가 존재합니다."}, Manager.SetMqtt("local^host", "jig/press", closed))
        Assert.False(closed)

        File.WriteAllText(ConfigFile("TD_Select_MQTT_Config.ini"), "savedhost^saved/topic")
        ' btnMqtt opens the MQTT form modally, hence Begin, and Until waits for the form to show
        ' before anything is typed.
        Dim pending As IAsyncResult = Ui.Begin(Sub() Ui.Forms.ManagerForm.btnMqtt.PerformClick())
        Ui.Until(Function() Ui.Get(Function() Ui.Forms.MqttForm.Visible))
        Ui.Run(Sub()
                   Ui.Forms.MqttForm.txbMqttAd.Text = "typed"
                   Ui.Forms.MqttForm.Cancel.PerformClick()
               End Sub)
        Ui.Wait(pending)
        ' Cancel replaced the typed host with the one in the file, split at the caret.
        Assert.Equal("savedhost", Ui.Get(Function() Ui.Forms.MqttForm.txbMqttAd.Text))
        Assert.Equal("saved/topic", Ui.Get(Function() Ui.Forms.MqttForm.txbMqttTp.Text))
        Assert.Equal(Color.Red, Manager.PanelColor())
    End Sub
End Class
