Imports FSUIPC
Imports System.Windows.Forms

Namespace AdvancedConcepts
Public Class AC004_SendControls
    Inherits ctlExample

    Private Sub btnPushbackID_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPushbackID.Click
        ' The control use here is the same as the example using the FsControl Enum (btnPushbackEnum) but uses an integer instead.
        FSUIPCConnection.SendControlToFS(66483, 0)
    End Sub

    ''' <summary>
    ''' Pushback takes no parameter, so 0 is passed.
    ''' </summary>
    Private Sub btnPushbackEnum_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPushbackEnum.Click
        ' This control will toggle the pushback (see the FsControl Enum in the FSUIPC namespace for a full list of controls that are available)
        FSUIPCConnection.SendControlToFS(FSUIPC.FsControl.Pushback_Toggle, 0)
    End Sub

    Private Sub btnSetZoomHalf_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSetZoomHalf.Click
        ' The parameter scales zoom by 64. 64 is 1x, so 32 gives 0.5x and 128 gives 2x.
        FSUIPCConnection.SendControlToFS(FSUIPC.FsControl.View_Zoom_Set, 32)
    End Sub

    Private Sub btnSetZoomNormal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSetZoomNormal.Click
        FSUIPCConnection.SendControlToFS(FSUIPC.FsControl.View_Zoom_Set, 64)
    End Sub

    Private Sub btnSetZoomDouble_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSetZoomDouble.Click
        FSUIPCConnection.SendControlToFS(FSUIPC.FsControl.View_Zoom_Set, 128)
    End Sub

    Private Sub btnLogShow_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLogShow.Click
        ' This one is an FSUIPC specific control
        FSUIPCConnection.SendControlToFS(FSUIPC.FSUIPCControl.LogShow, 0)
    End Sub

    Private Sub btnLogHide_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLogHide.Click
        FSUIPCConnection.SendControlToFS(FSUIPC.FSUIPCControl.LogHide, 0)
    End Sub

    Public Sub New()
    
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Enabling a GroupBox enables every button inside it, so buttons added to these groups need no
    ''' extra line here.
    ''' </summary>
    Protected Overrides Sub onConnected()
        ' Enable the buttons to send controls when connect is pressed
        groupBox1.Enabled = True
        groupBox2.Enabled = True
        groupBox3.Enabled = True

    End Sub

    ''' <summary>
    ''' Returns the groups to the designer's disabled state, reversing onConnected, before the base
    ''' class stops the example.
    ''' </summary>
    Public Overrides Sub StopExample()
        groupBox1.Enabled = False
        groupBox2.Enabled = False
        groupBox3.Enabled = False

        MyBase.StopExample()
    End Sub

    Protected Overrides ReadOnly Property referencePages() As System.Collections.Generic.List(Of String)
        Get
            ' Only need to look at the FSUIPCConnection webpage for this example
            referencePages = New List(Of String)() From {"classFSUIPC_1_1FSUIPCConnection.html"}
        End Get
    End Property

End Class
End Namespace
