Imports FSUIPC

Namespace AdvancedConcepts
Public Class AC003_SendKeyPresses
    Inherits ctlExample

    Private Sub btnSendP_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSendP.Click
        ' ParentForm is passed so focus returns to this form after the simulator window is given
        ' focus to take the key.
        FSUIPCConnection.SendKeyToFS(Keys.P, ParentForm)
    End Sub

    Private Sub btnSendShiftZ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSendShiftZ.Click
        FSUIPCConnection.SendKeyToFS(Keys.Z, SendModifierKeys.Shift, ParentForm)
    End Sub

    Private Sub btnSendCtrlShiftF1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSendCtrlShiftF1.Click
        ' Modifiers are combined by adding their values, so list each modifier only once.
        FSUIPCConnection.SendKeyToFS(Keys.F1, SendModifierKeys.Shift + SendModifierKeys.Ctrl, ParentForm)
    End Sub

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Protected Overrides Sub onConnected()
        ' Enable the buttons to send key presses when connect is pressed
        btnSendCtrlShiftF1.Enabled = True
        btnSendP.Enabled = True
        btnSendShiftZ.Enabled = True
    End Sub

    ''' <summary>
    ''' Puts the buttons back to the designer's disabled state so no key can be sent after the
    ''' example stops.
    ''' </summary>
    Public Overrides Sub StopExample()
        btnSendCtrlShiftF1.Enabled = False
        btnSendP.Enabled = False
        btnSendShiftZ.Enabled = False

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
