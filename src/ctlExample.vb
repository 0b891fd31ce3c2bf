Imports FSUIPC

''' <summary>
''' The base of every example. frmMain hosts one example at a time, starts it once connected and
''' stops it on disconnect or before another example is shown.
''' </summary>
Public Class ctlExample
    Inherits UserControl

    Protected WithEvents timerMain As New Timer() With {.Interval = 200}

    ''' <summary>
    ''' Raised when a tick finds the link to the simulator lost; the example has stopped already.
    ''' </summary>
    Public Event ConnectionLost(ByVal message As String)

    ''' <summary>
    ''' Called by frmMain once the connection is open.
    ''' </summary>
    Public Sub StartExample()
        onConnected()
    End Sub

    ''' <summary>
    ''' The reference pages that frmMain lists for the example.
    ''' </summary>
    Public ReadOnly Property ReferencePageList() As List(Of String)
        Get
            Return referencePages
        End Get
    End Property

    Protected Overridable Sub onConnected()
        ' Auto-run the example's timer; by default it's on
        timerMain.Start()
    End Sub

    Public Overridable Sub StopExample()
        timerMain.Stop()
    End Sub

    Protected Overridable ReadOnly Property referencePages() As List(Of String)
        Get
            Return New List(Of String)
        End Get
    End Property

    Protected Overridable Sub timerMain_Tick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub timerMain_Elapsed(ByVal sender As Object, ByVal e As EventArgs) Handles timerMain.Tick
        Try
            timerMain_Tick(sender, e)
        Catch ex As FSUIPCException
            StopExample()
            RaiseEvent ConnectionLost(ex.Message)
        End Try
    End Sub

End Class
