''' <summary>
''' Starts and stops the program's main window as the program does, with the files it reads
''' beside the executable.
''' </summary>
Friend Module Jig
    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory

    Public Function ConfigFile(name As String) As String
        Return Path.Combine(Folder, "Config", name)
    End Function

    ''' <summary>
    ''' Removes what earlier runs left (settings and records), then writes the given settings.
    ''' </summary>
    Public Sub Clean(Optional configIni As String = Nothing, Optional mqttIni As String = Nothing)
        For Each name As String In {"Config", "TestCount"}
            If Directory.Exists(Path.Combine(Folder, name)) Then Directory.Delete(Path.Combine(Folder, name), True)
        Next
        Directory.CreateDirectory(Path.Combine(Folder, "Config"))
        If configIni IsNot Nothing Then File.WriteAllText(ConfigFile("Config.ini"), configIni)
        If mqttIni IsNot Nothing Then File.WriteAllText(ConfigFile("TD_Select_MQTT_Config.ini"), mqttIni)
    End Sub

    Public ReadOnly Property Main As _12.TorviRix.Main_Form
        Get
            Return Ui.Forms.Main_Form
        End Get
    End Property

    ''' <summary>Shows the main window afresh; returns the message boxes that start-up raised.</summary>
    Public Function Start() As List(Of String)
        [Stop]()
        ' A person takes a moment to start the program again; meanwhile the device sends a status
        ' frame, which the first poll reads.
        Thread.Sleep(400)
        Return Ui.Run(Sub() Ui.Forms.Main_Form.Show())
    End Function

    ''' <summary>Closes the main window and the manager windows, as closing the program does.</summary>
    Public Sub [Stop]()
        Ui.Run(Sub()
                   For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                       If open.Visible AndAlso open.Modal = False Then open.Close()
                   Next
               End Sub)
    End Sub
End Module

Friend NotInheritable Class Manager
    ''' <summary>Opens the manager window through the login dialog, as the manager does.</summary>
    Public Shared Sub Open()
        Dim pending As IAsyncResult = Ui.Begin(Sub() Main.btnManager.PerformClick())
        Ui.Until(Function() Ui.Get(Function() Ui.Forms.ManagerLogin.Visible))
        Ui.Run(Sub()
                   Ui.Forms.ManagerLogin.txbManagerID.Text = "admin"
                   Ui.Forms.ManagerLogin.txbManagerPW.Text = "1233"
                   Ui.Forms.ManagerLogin.OK.PerformClick()
               End Sub)
        Ui.Wait(pending)
    End Sub

    Public Shared Function PanelColor() As Color
        Return Ui.Get(Function() Ui.Forms.ManagerForm.pnOnoff.BackColor)
    End Function

    ''' <summary>
    ''' Opens the MQTT settings from the manager window, types broker and topic, presses OK, and
    ''' returns the message boxes and whether the dialog closed.
    ''' </summary>
    Public Shared Function SetMqtt(brokerName As String, topic As String, ByRef closed As Boolean) As List(Of String)
        Dim pending As IAsyncResult = Ui.Begin(Sub() Ui.Forms.ManagerForm.btnMqtt.PerformClick())
        Ui.Until(Function() Ui.Get(Function() Ui.Forms.MqttForm.Visible))
        Dim shown As List(Of String) = Ui.Run(Sub()
                                                  Ui.Forms.MqttForm.txbMqttAd.Text = brokerName
                                                  Ui.Forms.MqttForm.txbMqttTp.Text = topic
                                                  Ui.Forms.MqttForm.OK.PerformClick()
                                              End Sub)
        shown.AddRange(Ui.Idle(200))
        closed = Not Ui.Get(Function() Ui.Forms.MqttForm.Visible)
        If Not closed Then Ui.Run(Sub() Ui.Forms.MqttForm.Cancel.PerformClick())
        shown.AddRange(Ui.Wait(pending))
        Return shown
    End Function
End Class
