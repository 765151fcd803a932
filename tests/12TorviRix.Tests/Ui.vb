''' <summary>
''' Runs the program's forms on one UI thread with its own message loop, as the program does, and
''' closes every message box that they raise, keeping its text.
''' </summary>
Friend NotInheritable Class Ui
    Private Shared ReadOnly boxText As Reflection.FieldInfo =
        GetType(MessageBox).GetNestedType("MessageBoxForm", Reflection.BindingFlags.NonPublic).
        GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
    Private Shared pumpControl As Control

    ''' <summary>A control of the UI thread, which starts on first use.</summary>
    Private Shared ReadOnly Property pump As Control
        Get
            SyncLock boxText
                If pumpControl Is Nothing Then
                    Dim ready As New ManualResetEvent(False)
                    Dim thread As New Thread(Sub()
                                                 pumpControl = New Control()
                                                 pumpControl.CreateControl()
                                                 ready.Set()
                                                 Application.Run()
                                             End Sub)
                    thread.SetApartmentState(ApartmentState.STA)
                    thread.IsBackground = True
                    thread.Start()
                    ready.WaitOne()
                End If
                Return pumpControl
            End SyncLock
        End Get
    End Property

    ''' <summary>The program's My.Forms, whose default instances belong to the UI thread.</summary>
    Public Shared ReadOnly Property Forms As _12.TorviRix.My.MyProject.MyForms
        Get
            Return [Get](Function() _12.TorviRix.My.MyProject.Forms)
        End Get
    End Property

    ''' <summary>Reads a value on the UI thread; no message box may open meanwhile.</summary>
    Public Shared Function [Get](Of T)(read As Func(Of T)) As T
        Return CType(pump.Invoke(read), T)
    End Function

    Public Shared Function Begin(action As Action) As IAsyncResult
        Return pump.BeginInvoke(action)
    End Function

    ''' <summary>Runs the action and returns the texts of the message boxes it showed.</summary>
    Public Shared Function Run(action As Action) As List(Of String)
        Return Wait(Begin(action))
    End Function

    ''' <summary>Waits for a begun action, closing message boxes on the way.</summary>
    Public Shared Function Wait(pending As IAsyncResult) As List(Of String)
        Dim shown As List(Of String) = Until(Function() pending.IsCompleted)
        pump.EndInvoke(pending)
        Return shown
    End Function

    ''' <summary>Lets the UI run for a while (timers, poll threads), closing message boxes.</summary>
    Public Shared Function Idle(milliseconds As Integer) As List(Of String)
        Dim stopAt As Date = Now.AddMilliseconds(milliseconds)
        Return Until(Function() Now > stopAt)
    End Function

    ''' <summary>
    ''' Lets the UI run until the condition holds (20 s at most), closing message boxes and
    ''' returning their texts.
    ''' </summary>
    Public Shared Function Until(done As Func(Of Boolean)) As List(Of String)
        Dim shown As New List(Of String)
        Dim deadline As Date = Now.AddSeconds(20)
        Do
            pump.Invoke(Sub()
                            For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                                If box.GetType().Name = "MessageBoxForm" AndAlso box.Visible Then
                                    shown.Add(CStr(boxText.GetValue(box)))
                                    box.Close()
                                End If
                            Next
                        End Sub)
            If done() Then Return shown
            If Now > deadline Then Throw New TimeoutException("The UI did not get there: " & String.Join(" | ", shown))
            Thread.Sleep(50)
        Loop
    End Function
End Class
