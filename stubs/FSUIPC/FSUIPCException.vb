' Stand-in for the simulator link library: the error it raises when the simulator can't be reached.
Public Class FSUIPCException
    Inherits Exception

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub
End Class
