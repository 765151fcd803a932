Imports System.Threading
Imports uPLibrary.Networking.M2Mqtt

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    Private Enum chState
        wait    'PLC to Cartridge Film Pressing JIG
        start   'Cartridge Film Pressing JIG to PLC
        play    'Cartridge Film Pressing JIG State
        middleStop
        endStop 'Cartridge Film Pressing JIG to PLC
    End Enum

    Private Enum serialList
        serial1
        serial2
    End Enum

    Private Enum saveList
        min
        sec
        chCount
        com1
        com2
    End Enum

    Private Enum commandList
        nowState
        upState
        downState
        emoState
    End Enum

    Private Delegate Sub uploadDelegate(ByVal serialNum As Short, ByVal thName As String)

End Class
