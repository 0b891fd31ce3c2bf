Imports FSUIPC
Namespace InputServices
Public Partial Class IS002_ButtonPresses
    Inherits ctlExample

    ' Subscribe to and handle button press events for 2 joystick buttons.

    ' ===========================================================
    ' Event Handlers
    ' ===========================================================
#Region "Event Handlers"

    ''' <summary>
    ''' This checkbox is the only path to register and unregister, so the two calls always
    ''' alternate. StopExample clears it to tear everything down.
    ''' </summary>
    Private Sub chkListenForButtonPresses_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkListenForButtonPresses.CheckedChanged
        If chkListenForButtonPresses.Checked Then
            registerButtonPresses()
        Else
            unregisterButtonPresses()
        End If
    End Sub

#End Region

    ' ===========================================================
    ' Register for button press events
    ' ===========================================================
#Region "Register for Button Press Events"

    Private Sub registerButtonPresses()

        With FSUIPCConnection.UserInputServices

            ' Ask to be notified of Joy 1 Button 0 press.
            .AddJoystickButtonPress("Btn0", 1, 0, StateChange.Pressed)

            ' Ask to be notified of Joy 1 Button 3 press or release.
            .AddJoystickButtonPress("Btn3", 1, 3, StateChange.Either)

            ' Subscribe to button press events
            AddHandler .ButtonPressed, AddressOf input_ButtonPressed
        End With

        ' Start monitoring for button press events.
        timerMain.Start()

    End Sub

#End Region

    ' ===========================================================
    ' Button Press event
    ' ===========================================================
#Region "Button Press Event"

    ''' <summary>
    ''' Kept across unregister and re-register. Only Reset Counter sets it back to zero.
    ''' </summary>
    Dim count0 As Integer = 0

    Private Sub input_ButtonPressed(ByVal sender As Object, ByVal e As UserInputButtonEventArgs)

        ' IDs here must match those given to AddJoystickButtonPress and RemoveJoystickButtonPress.
        ' Any other ID falls through and is ignored.
        Select Case e.ID
            Case "Btn0"
                ' We don't care if button 0 was pressed or released.
                ' We know from our set up that this button was pressed, so we know what happened.
                count0 += 1
                txtCount0.Text = count0.ToString

            Case "Btn3"

                ' We are listening for both press and release events, so we need to check which it was.
                If e.ButtonState Then
                    ' Button was pressed.
                    txtBtn3State.ForeColor = Color.WhiteSmoke
                    txtBtn3State.BackColor = Color.DarkGreen
                    txtBtn3State.Text = "ON"
                Else
                    ' Button was released.
                    txtBtn3State.ForeColor = Color.LightGray
                    ' These match the designer's starting values, so a release restores the
                    ' initial OFF look.
                    txtBtn3State.BackColor = Color.DarkRed
                    txtBtn3State.Text = "OFF"
                End If

        End Select

    End Sub


#End Region

    ' ===========================================================
    ' Unregister interest in button press events
    ' ===========================================================
#Region "Unregister for Button Press Events"

    ''' <summary>
    ''' Polling is stopped before the handler and button registrations are removed, so no further
    ''' CheckForInput call runs against them.
    ''' </summary>
    Private Sub unregisterButtonPresses()

        With FSUIPCConnection.UserInputServices

            ' Although the aircraft has been disconnected from FSUIPC, it may still be connected to the Sim
            ' so we should write tidy code and unregister for button events
            timerMain.Stop()

            ' Unsubscribe from button press events
            RemoveHandler .ButtonPressed, AddressOf input_ButtonPressed

            ' Tell the FSUIPC Class that we are no longer interested in button press events for these buttons.
            .RemoveJoystickButtonPress("Btn0")
            .RemoveJoystickButtonPress("Btn3")

        End With

    End Sub

#End Region

    ' ===========================================================
    ' Event Monitoring
    ' ===========================================================
#Region "Event Monitoring"

    ''' <summary>
    ''' Button events are picked up by this poll, so they arrive only while timerMain runs, and only
    ''' on its tick.
    ''' </summary>
    Protected Overrides Sub timerMain_Tick(ByVal sender As Object, ByVal e As System.EventArgs)

        FSUIPCConnection.UserInputServices.CheckForInput()

    End Sub

    Private Sub btnReset_Click(sender As System.Object, e As System.EventArgs) Handles btnReset.Click
        count0 = 0
        txtCount0.Text = count0.ToString
    End Sub

#End Region

    ' ===========================================================
    ' Form Initialisation
    ' ===========================================================
#Region "Form Initialisation"

    Public Sub New()
        MyBase.New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The checkbox is disabled in the designer and enabled only here, so registration cannot
    ''' happen before a connection is made.
    ''' </summary>
    Protected Overrides Sub onConnected()
        MyBase.onConnected()

        ' Stop monitoring the FSUIPC link if Auto-run is enabled (by default it's on)
        timerMain.Stop()

        ' Allow the user to register for events
        chkListenForButtonPresses.Enabled = True
    End Sub

    ''' <summary>
    ''' Unchecking first raises CheckedChanged, which unregisters the buttons and stops polling
    ''' before the base class stops the example. If the box is already clear, no event fires and
    ''' nothing is registered.
    ''' </summary>
    Public Overrides Sub StopExample()

        chkListenForButtonPresses.Checked = False
        chkListenForButtonPresses.Enabled = False

        MyBase.StopExample()

    End Sub

#End Region

    ' ===========================================================
    ' Main Form Properties
    ' ===========================================================
#Region "Form Properties"

    Protected Overrides ReadOnly Property referencePages As List(Of String)
        Get
            Return New List(Of String) From {"classFSUIPC_1_1UserInputServices.html", "classFSUIPC_1_1UserInputButtonEventArgs.html"}
        End Get
    End Property

#End Region

End Class
End Namespace
