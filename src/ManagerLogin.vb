''' <summary>
''' A manager login dialog that checks the typed ID and password against values read from
''' My.Settings. OK closes the dialog with DialogResult.OK only when both fields are filled and both
''' match; otherwise a message box appears and the dialog stays open. Cancel returns
''' DialogResult.No.
''' </summary>
Public Class ManagerLogin
    ''' <summary>
    ''' These are captured when the instance is constructed, so later changes to the settings are
    ''' not seen by this instance.
    ''' </summary>
    Dim managerID As String = My.Settings.ManagerID
    Dim managerPW As String = My.Settings.ManagerPW

    Private Sub ManagerLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Main_Form.programName & Main_Form.programVer & "-ManagerLogin"
        txbManagerID.Text = String.Empty
        txbManagerPW.Text = String.Empty
    End Sub

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        ' Blank input is checked first so it gets its own message.
        If txbManagerID.Text = String.Empty Or txbManagerPW.Text = String.Empty Then
            MsgBox("아이디 혹은 비밀번호를 입력하지 않았습니다.", MsgBoxStyle.Exclamation)
        Else
            If txbManagerID.Text <> managerID Or txbManagerPW.Text <> managerPW Then
                MsgBox("아이디 혹은 비밀번호가 옳지 않습니다.", MsgBoxStyle.Exclamation)
            Else
                Me.DialogResult = DialogResult.OK
            End If
        End If
    End Sub

    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click
        Me.DialogResult = DialogResult.No
    End Sub

    ''' <summary>
    ''' Double-clicking the logo shows the broker, the topic and the current connection flag from
    ''' Main_Form.
    ''' </summary>
    Private Sub LogoPictureBox_DoubleClick(sender As Object, e As EventArgs) Handles LogoPictureBox.DoubleClick
        MsgBox("MQTT Broker : " & Main_Form.mqttBroker & vbNewLine &
               "MQTT Topic : " & Main_Form.mqttTopic & vbNewLine &
               "MQTT Connection : " & Main_Form.mqttNowConnect, MsgBoxStyle.Information)
    End Sub

End Class
