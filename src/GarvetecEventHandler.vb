''' <summary>
''' Signature for handlers that receive the sender and a StatusEventArgs.
''' </summary>
Public Delegate Sub GarvetecEventHandler(ByVal sender As Object, ByVal e As StatusEventArgs)
