' Keeps an MQTT broker and topic as one "^"-joined line in Config\TD_Select_MQTT_Config.ini under
' the application base directory, and loads them back into the text boxes and into Main_Form's
' mqttBroker and mqttTopic. OK saves and then reloads, so Main_Form gets the values only by
' reading back what was written. Cancel reloads the saved pair, which discards unsaved edits. Both
' file routines call dirUse first so the Config folder exists.
Imports System.IO
Imports System.Text

Public Class MqttForm

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click

        ' If either box is empty, a warning is shown and DialogResult stays unset, so the dialog
        ' remains open.
        If txbMqttAd.Text = String.Empty Or txbMqttTp.Text = String.Empty Then

            MsgBox("브로커와 토픽을 제대로 입력하여 주십시오.", MsgBoxStyle.Exclamation)

        Else

            ' If either step fails, control jumps to emptyFalse, which clears both boxes and keeps
            ' the dialog open.
            If saveMqtt() = False Then : GoTo emptyFalse : End If
            If loadMqtt() = False Then : GoTo emptyFalse : End If

            Me.DialogResult = DialogResult.OK

            Exit Sub
        End If

        ' 입력값이 정상적이지 않았을 경우
emptyFalse:

        Me.txbMqttAd.Text = String.Empty
        Me.txbMqttTp.Text = String.Empty
        Me.txbMqttAd.Focus()

    End Sub

    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click

        ' With no valid saved pair, the boxes are cleared so no stale text stays in the form.
        If loadMqtt() = False Then
            txbMqttAd.Text = String.Empty
            txbMqttTp.Text = String.Empty
        End If

        Me.DialogResult = DialogResult.No
    End Sub


    ''' <summary>
    ''' 사용자가 입력한 broker정보와 topic을 저장한다.
    ''' </summary>
    Private Function saveMqtt() As Boolean

        Try

            Dim resultPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Config"
            dirUse(resultPath)
            Dim resultFilePath As String = resultPath + "\TD_Select_MQTT_Config.ini"

            ' Neither value may contain "^": such input gets the bad-data message and the saved
            ' file is left as it was.
            Dim wContent As String = txbMqttAd.Text + "^" + txbMqttTp.Text
            ' For example, broker "a^b" with topic "t" gives "a^b^t", which splits into three
            ' parts, so UBound is 2.
            If UBound(Split(wContent, "^")) > 1 Then : MsgBox("잘못된 데이터가 존재합니다.", MsgBoxStyle.Critical) : Return False : End If

            ' 이미 있으면 지웁니다.
            If File.Exists(resultFilePath) Then : File.Delete(resultFilePath) : End If
            ' 파일 생성 + 값 입력
            File.WriteAllText(resultFilePath, wContent, Encoding.UTF8)

            Return True

        Catch ex As Exception
            MsgBox("등록 오류 ::" + ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' 해당 파일이 있을 경우 값을 뿌려주고 없을 경우 False를 반환합니다.
    ''' </summary>
    Public Function loadMqtt() As Boolean
        Try

            Dim resultPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Config"
            dirUse(resultPath)
            Dim resultFilePath As String = resultPath + "\TD_Select_MQTT_Config.ini"

            If File.Exists(resultFilePath) Then

                Dim rContent As String = File.ReadAllText(resultFilePath, Encoding.UTF8)

                ' An empty file returns False.
                If rContent <> Nothing Or rContent <> "" Then

                    Dim arrContent As String() = Split(rContent, "^")

                    ' UBound is 1 only when there is exactly one "^". Content with no "^" gives
                    ' UBound 0 and returns False with no message.
                    If UBound(arrContent) = 1 Then

                        ' Mid and InStr are 1-based. For "host^topic", InStr gives 5, so the
                        ' broker is Mid(1, 4) = "host" and the topic starts at 6. A length past
                        ' the end is cut off at the end of the string.
                        txbMqttAd.Text = Mid(rContent, 1, InStr(rContent, "^") - 1)
                        txbMqttTp.Text = Mid(rContent, InStr(rContent, "^") + 1, rContent.Length)

                        Main_Form.mqttBroker = txbMqttAd.Text
                        Main_Form.mqttTopic = txbMqttTp.Text

                        Return True

                    ElseIf UBound(arrContent) > 1 Then
                        MsgBox("잘못된 데이터가 존재합니다.", MsgBoxStyle.Critical)
                        Return False
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            Else
                Return False
            End If

        Catch ex As Exception
            MsgBox("오류 발생 :: " + ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' 설정 폴더가 해당 경로에 있는지 판단 후
    ''' 없으면 생성한다
    ''' </summary>
    Private Sub dirUse(ByVal filePath As String)
        ' Dir returns "" when no directory matches, and only then is the folder created.
        If Dir(filePath, FileAttribute.Directory) = "" Then
            MkDir(filePath)
        End If
    End Sub

    Private Sub MqttForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim fileVersion = "1.0.0"
        Me.Text = "WELNODEX Aging Util V1.2.0_" + fileVersion + "- MQTT Setting"

    End Sub
End Class
