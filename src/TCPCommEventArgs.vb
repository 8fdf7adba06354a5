''' <summary>
''' Declares handler signatures for connection, disconnection and raw data events; both connection
''' delegates take ConnectionEventArgs.
''' </summary>
Public Delegate Sub ConnectionEvent(ByVal sender As Object, ByVal e As ConnectionEventArgs)
Public Delegate Sub disConnectionEvent(ByVal sender As Object, ByVal e As ConnectionEventArgs)
Public Delegate Sub RawDataReceivedEvent(ByVal sender As Object, ByVal e As RawDataReceivedEventArgs)
