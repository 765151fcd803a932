' Holds the main form's shared state: the program title and version, the 20 and 10 channel counts
' for FULL and HALF production, slots for two channel threads, an M2Mqtt client, a CSV header and
' the designer-created controls.
Option Strict On
Option Explicit On
Option Infer Off

Imports System.ComponentModel
Imports System.IO.File
Imports System.IO.Ports
Imports System.Threading
Imports System.Threading.Thread
Imports uPLibrary.Networking.M2Mqtt
Imports uPLibrary.Networking.M2Mqtt.Messages
Imports Task = System.Threading.Tasks.Task

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    Public Const programName As String = "WELNODEX Cartridge Film Pressing JIG Program_"
    Public Const programVer As String = "Ver 1.1.0"
    ' ch20 = FULL 생산
    Private Const ch20FullCount As Int16 = 20
    ' ch10 = HALF 생산
    Private Const ch10FullCount As Int16 = 10

    '--0---Ready---START---REG---FINNISH--
    '--PROGRAM Loding 확인용--
    '--FULL or HALF 확인용--
    Private portCount As Int16
    Private defSecond As Integer
    '--UPDOWN 확인용--


    '--GUI시에 사용--
    Dim runCH1_Thread As Thread
    Dim runCH2_Thread As Thread

    Dim uploadDelegateFunc As uploadDelegate
    Dim rxMessage As String
    '--일반화 파트--
    Private MQTClient As MqttClient
    ''' <summary>
    ''' Header row for the saved CSV, with two comma-separated columns, TestDate and RunCount.
    ''' </summary>
    Private Const csvSaveForm As String = "TestDate,RunCount"

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pn20Port As Panel
    Friend WithEvents btnManager As Button
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can update controls such
    ''' as txbState directly, unlike code running on the channel threads.
    ''' </summary>
    Friend WithEvents playTimer As System.Windows.Forms.Timer
    Friend WithEvents txbState As TextBox

End Class
