''' <summary>
''' All tests share the program's one UI thread and the broker, so they run as one collection, one
''' at a time; at the end the windows close and the broker stops.
''' </summary>
<CollectionDefinition("Jig")>
Public Class Session
    Implements ICollectionFixture(Of Session), IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Jig.Stop()
        Device.Stop()
        Broker.Stop()
    End Sub
End Class
