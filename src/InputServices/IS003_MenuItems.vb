Imports FSUIPC
Namespace InputServices
Public Partial Class IS003_MenuItems
    Inherits ctlExample

    ' The aim of this example is to show how to add Start, Stop and Colour menu items to the Sim.
    ' The Colour menu has 4 sub items (None, Red, Green and Blue)

    ' ===========================================================
    ' Event Handlers
    ' ===========================================================
#Region "Event Handlers"

    Private Sub chkAddMenuItems_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAddMenuItems.CheckedChanged

        ' When the check box is checked, we will add the menu items.
        If chkAddMenuItems.Checked Then
            addMenuItems()
        Else
            removeMenuItems()
        End If

    End Sub

#End Region

    ' ===========================================================
    ' Add the menu items
    ' ===========================================================
#Region "Add Menu Items"

    Private Sub addMenuItems()

        With FSUIPCConnection.UserInputServices
            ' Create the menu commands
            .AddMenuItem("Start", "Start Flight", False)
            .AddMenuItem("Stop", "Stop Flight", True)
            .AddMenuItem("Colour", "Set Colour", False)
            ' The second argument is the parent ID, so it must match the "Colour" item added
            ' above.
            .AddSubMenuItem("None", "Colour", "None")
            .AddSubMenuItem("Red", "Colour", "Red")
            .AddSubMenuItem("Green", "Colour", "Green")
            .AddSubMenuItem("Blue", "Colour", "Blue")

            ' Subscribe to the menu selected event.
            AddHandler .MenuSelected, AddressOf input_MenuSelected
        End With

        ' Start monitoring for menu selections.
        timerMain.Start()
        ' Calls KeepMenuItemsAlive every 10 seconds (Interval = 10000) for as long as the items
        ' are added.
        timerKeepAlive.Start()

    End Sub

#End Region

    ' ===========================================================
    ' Menu Selected event
    ' ===========================================================
#Region "Menu Selected Event"

    Dim flightStarted As Boolean
    Dim startDateTime As DateTime
    Dim flightEnded As Boolean
    Dim endDateTime As DateTime

    Private Sub input_MenuSelected(ByVal sender As Object, ByVal e As UserInputMenuEventArgs)
        ' Deal with the user clicking on menu items
        Select Case e.ID
            Case "Start"
                ' Start always restarts timing and clears any previous end, so pressing it again
                ' begins a new flight.
                startDateTime = Date.Now
                endDateTime = Nothing
                flightStarted = True
                flightEnded = False

                ' Starting a flight also takes the sim out of pause.
                FSUIPCConnection.SendControlToFS(FsControl.PAUSE_OFF, 0)

            Case "Stop"
                ' A Stop before any Start is ignored, so an end time is never paired with an unset
                ' start. A second Stop moves the end time later.
                If flightStarted Then
                    endDateTime = Date.Now
                    flightEnded = True
                End If

            ' Restores the designer's starting background.
            Case "None"
                txtColour.BackColor = SystemColors.Control

            Case "Red"
                txtColour.BackColor = Color.Red

            Case "Green"
                txtColour.BackColor = Color.Green

            Case "Blue"
                txtColour.BackColor = Color.Blue

        End Select

    End Sub

#End Region

    ' ===========================================================
    ' Remove the menu items
    ' ===========================================================
#Region "Remove Menu Items"

    Private Sub removeMenuItems()

        With FSUIPCConnection.UserInputServices

            ' Although the aircraft has been disconnected from FSUIPC, it may still be connected to the Sim
            ' so we should write tidy code and remove the menu items
            timerKeepAlive.Stop()
            timerMain.Stop()

            ' Unsubscribe from menu selected events
            RemoveHandler .MenuSelected, AddressOf input_MenuSelected

            ' Remove the menu items
            .RemoveMenuItem("Start")
            .RemoveMenuItem("Stop")
            .RemoveMenuItem("Colour")
        End With

    End Sub

#End Region

    ' ===========================================================
    ' Event Monitoring
    ' ===========================================================
#Region "Event Monitoring"

    Protected Overrides Sub timerMain_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        FSUIPCConnection.UserInputServices.CheckForInput()
        ' The time boxes refresh only from this tick, so they keep their last values once
        ' timerMain stops.
        setFlightTimeInfo()
    End Sub

    Private Sub timerKeepAlive_Tick(sender As System.Object, e As System.EventArgs) Handles timerKeepAlive.Tick
        FSUIPCConnection.UserInputServices.KeepMenuItemsAlive()
    End Sub

    ''' <summary>
    ''' Durations use the TimeSpan hours field, so whole days are dropped. A start at 10:15:00 with
    ''' now at 10:47:30 shows 00:32:30, but 25 hours shows 01:00:00.
    ''' </summary>
    Private Sub setFlightTimeInfo()
        If flightStarted Then
            txtStartTime.Text = startDateTime.ToLongTimeString

            txtFlightTime.Text = (Date.Now - startDateTime).ToString("hh\:mm\:ss")
        Else
            txtStartTime.Text = "N/A"
            txtFlightTime.Text = "N/A"
        End If

        ' flightEnded is only set after a Start, so startDateTime is valid for the difference
        ' below, which overwrites the running time set above.
        If flightEnded Then
            txtEndTime.Text = endDateTime.ToLongTimeString

            ' When the flight ends this is the end time, just use it to cacluate the difference
            txtFlightTime.Text = (endDateTime - startDateTime).ToString("hh\:mm\:ss")
        Else
            txtEndTime.Text = "N/A"
        End If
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

        ' Replaces the designer's "0" placeholders with N/A before any flight starts.
        setFlightTimeInfo()

    End Sub

    Protected Overrides Sub onConnected()
        MyBase.onConnected()

        ' Stop monitoring the FSUIPC link if Auto-run is enabled (by default it's on)
        timerMain.Stop()

        ' Allow the user to add the menu items
        chkAddMenuItems.Enabled = True

    End Sub

    ''' <summary>
    ''' Unchecking first raises CheckedChanged, which removes the menu items and stops both timers
    ''' before the base class stops the example.
    ''' </summary>
    Public Overrides Sub StopExample()

        chkAddMenuItems.Checked = False
        chkAddMenuItems.Enabled = False

        MyBase.StopExample()

    End Sub
#End Region

    ' ===========================================================
    ' Main Form Properties
    ' ===========================================================
#Region "Form Properties"

    Protected Overrides ReadOnly Property referencePages As List(Of String)
        Get
            Return New List(Of String) From {"classFSUIPC_1_1UserInputServices.html", "classFSUIPC_1_1UserInputMenuEventArgs.html"}
        End Get
    End Property

#End Region

End Class
End Namespace
