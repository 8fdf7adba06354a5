''' <summary>
''' Handler signature for TCP events, receiving the sender and a TcpEventArgs.
''' </summary>
Public Delegate Sub TcpEvent(ByVal sender As Object, ByVal e As TcpEventArgs)
