''' <summary>
''' Shows the MQTT connection state as a panel colour and opens the MQTT settings dialog. On load,
''' the panel turns red when the broker or topic in Main_Form is empty, and otherwise green or red
''' by Main_Form.mqttNowConnect. After the dialog returns OK, the panel is recoloured from
''' Main_Form.mqttConnect. Any other result leaves it as it was.
''' </summary>
Public Class ManagerForm
    Private Sub ManagerForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Main_Form.programName & Main_Form.programVer & "-ManagerForm"

        pnOnoff.BackColor = Color.Yellow

        If Main_Form.mqttBroker = String.Empty Or Main_Form.mqttTopic = String.Empty Then
            pnOnoff.BackColor = Color.Red
        Else
            If Main_Form.mqttNowConnect = True Then
                pnOnoff.BackColor = Color.Green
            Else
                pnOnoff.BackColor = Color.Red
            End If
        End If
    End Sub

    Private Sub btnMqtt_Click(sender As Object, e As EventArgs) Handles btnMqtt.Click
        If MqttForm.ShowDialog() = DialogResult.OK Then
            If Main_Form.mqttConnect = True Then
                pnOnoff.BackColor = Color.Green
            Else
                pnOnoff.BackColor = Color.Red
            End If
        End If
    End Sub
End Class
