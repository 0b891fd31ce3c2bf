' Drives a flight-logging panel over a simulator link: FSUIPC offsets supply door, ground and
' aircraft-type data, a SQLite file supplies the airport and pilot lists, and timers track flight
' time and cabin-service progress. Control runs from newvol_Click, which checks doors, ground
' state and parking brake, into btnLoad_Click, which fills the lists and the nearest airport.
' ButtonGO_Click then validates the form, checks that the doors are closed and calls
' btnStart_Click to start Timer1. Each Timer1 tick writes lblElapsed, whose TextChanged handler
' writes the remaining time into TextBox3, which the tick then reads back. stoppe_Click pauses and
' resumes by growing TotalTimePaused, and ANNULVOL_Click stops the timer and locks the fields
' again.
Imports FSUIPC
Namespace BasicConcepts
''' <summary>
''' Detects and displays the state of some FS offsets to write a log.
''' </summary>
Partial Public Class BC003_ReadingOffsets
    Inherits ctlExample

    ''' <summary>
    ''' Each Offset(Of T) field registers a read of T's size at the given address with the
    ''' connection's default group; its Value holds what the last FSUIPCConnection.Process call
    ''' fetched, not a live reading.
    ''' </summary>
    Private approach As New Offset(Of UShort)(&H800)
    Private crash As New Offset(Of UShort)(&H832)
    Private Takeoff As New Offset(Of UShort)(&H80C)

    Private pushback As New Offset(Of UShort)(&H31F0)
    Private weather As New Offset(Of UShort)(&H4CC)
    Private gear As New Offset(Of UShort)(&HBE8)
    Private gearposition As New Offset(Of UShort)(&HBEC)
    Private reverse As New Offset(Of UShort)(&H333A)
    Private spoiler As New Offset(Of UShort)(&HBD0)
    Private flaps As New Offset(Of UShort)(&HBDC)

    Private doorstat As New Offset(Of UShort)(&H3367)
    ''' <summary>
    ''' PAUSEFS and simPaused further down both use &amp;H264, so they read the same bytes.
    ''' </summary>
    Private PAUSEFS As New Offset(Of UShort)(&H264)

    Private localtimeHE As New Offset(Of UInteger)(&H238)
    Private turbulence As New Offset(Of UShort)(&HEFC)

    Private Parkbrake As New Offset(Of UShort)(&HBC8)
    Private airspeed As New Offset(Of UInteger)(&H2BC)
    Private verticalSpeed As New Offset(Of Integer)(&H2C8)
    Private compass As New Offset(Of Double)(&H2CC)
    Private onGround As New Offset(Of UShort)(&H366)
    ''' <summary>
    ''' String offsets take an explicit byte length, 24 here, and Value is the text decoded from
    ''' those bytes.
    ''' </summary>
    Private aircraftType As New Offset(Of String)(&H3160, 24)
    Private atcmodel As New Offset(Of String)(&H3500, 24)
    Private altitude As New Offset(Of UInteger)(&H3544)

    Private avionicsMaster As New Offset(Of UInteger)(&H2E80)

    Private simPaused As New Offset(Of UShort)(&H264) ' read only
    ''' <summary>
    ''' The True argument marks this offset write-only, so a Process call sends its value and never
    ''' reads it back.
    ''' </summary>
    Private pauseControl As New Offset(Of UShort)(&H262, True) ' write only
    Private altimeterPressure As New Offset(Of UShort)(&H330)
    ''' <summary>
    ''' These two belong to the named "AircraftInfo" group, so they refresh only when that group is
    ''' processed, not with the default group.
    ''' </summary>
    Private flightNo As New Offset(Of String)("AircraftInfo", &H3130, 12)
    Private tailNo As New Offset(Of String)("AircraftInfo", &H313C, 12)
    Private Snds As New MultiSounds
    Private Access As New DBControl
    Public Sub New()
        InitializeComponent()
        ' The form opens with every flight field locked and the GO and cancel buttons hidden;
        ' newvol_Click unlocks them once its aircraft checks pass.
        ButtonGO.Visible = False
        ANNULVOL.Visible = False
        Comb_AR.Enabled = False
        Pilot.Enabled = False
        Comb_DEP.Enabled = False
        Clients.Enabled = False
        Comboheure.Enabled = False
        Combomin.Enabled = False
        duration.Enabled = False
        Enreg.Visible = False
        NVol.Enabled = False
        RadioButton5.Enabled = False
        RadioButton6.Enabled = False
        RadioButton7.Enabled = False
        ' Shows the type and ATC model from whatever the offsets held when the form was built.
        txtAircraftType.Text = aircraftType.Value
        TexModelatc.Text = atcmodel.Value
        RefreshGrid()
    End Sub

    Private Sub newvol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newvol.Click
        ' The checks run in order and stop at the first failure: doorstat must be non-zero, then
        ' the displayed ground and parking-brake texts must not read "No"; those two come from
        ' labels, not offsets.
        If doorstat.Value = 0 Then
            MsgBox("les portes de l'avion doivent etre Ouvertes avant de débuter un vol" & vbNewLine & "(Shift-E)")
        ElseIf txtOnGround.Text = "No" Then
            MsgBox("l'avion doit etre au sol avant de débuter un vol")
        ElseIf TexParkbrake.Text = "No" Then
            MsgBox("Merci d'actionner le frein de Parking avant de débuter un vol" & vbNewLine & "(CTRL-;)")
        Else
            ' Comb_DEP is enabled before btnLoad_Click runs, so that method writes the nearest
            ' airport into Comb_DEP.Text rather than only into OACI.
            Comb_DEP.Enabled = True
            newvol.Text = "WAIT......."
            ' DoEvents lets the "WAIT" caption repaint before btnLoad_Click blocks the UI thread
            ' loading the airport database and the SQLite lists.
            System.Windows.Forms.Application.DoEvents()
            btnLoad_Click(sender, e)
            newvol.Enabled = False
            ButtonGO.Visible = True
            Comb_AR.Enabled = True
            Pilot.Enabled = True
            Comb_DEP.Enabled = True
            Clients.Enabled = True
            Comboheure.Enabled = True
            Combomin.Enabled = True
            duration.Enabled = True
            ANNULVOL.Visible = True
            newvol.Text = " VOL"
            NVol.Enabled = True
            RadioButton5.Enabled = False
            RadioButton6.Enabled = False
            RadioButton7.Enabled = False
            txtAircraftType.Text = aircraftType.Value
            TexModelatc.Text = atcmodel.Value
        End If
    End Sub
    Protected Overrides ReadOnly Property referencePages() As System.Collections.Generic.List(Of String)
        Get
            ' Returns one reference page name for the base class.
            Return New List(Of String) From {"classFSUIPC_1_1FSUIPCConnection.html"}
        End Get
    End Property

    ''' <summary>
    ''' Runs the same airport-database steps as btnLoad_Click, then fills only the Pilot list,
    ''' taking column 1 of each PILOTE row in PILOT order.
    ''' </summary>
    Private Sub LoadPilots()

        ' Load the Airports database
        FSUIPCConnection.AirportsDatabase.Load()

        Dim aDatabase = FSUIPCConnection.AirportsDatabase

        ' Check if it is loaded
        Dim loaded As Boolean = aDatabase.IsLoaded()

        ' select ref location
        FSUIPCConnection.AirportsDatabase.SetReferenceLocation()

        ' Collect all airports within 5 nautical miles
        Dim nearbyAirports As FsAirportCollection = FSUIPCConnection.AirportsDatabase.Airports

        ' SetReferenceLocation fixes the point the distance filter measures from, so it has to run
        ' before InRangeOfNauticalMiles.
        nearbyAirports = nearbyAirports.InRangeOfNauticalMiles(5)

        dataGridView2.DataSource = nearbyAirports
        Dim connectionString As String = "Data Source=|DataDirectory|Sample.db"
        Dim connection As Mono.Data.Sqlite.SqliteConnection = New Mono.Data.Sqlite.SqliteConnection(connectionString)
        connection.Open()

        Dim pilotsCommand As Mono.Data.Sqlite.SqliteCommand = New Mono.Data.Sqlite.SqliteCommand("SELECT * FROM PILOTE ORDER BY PILOT ASC", connection)
        Dim pilotsReader As Mono.Data.Sqlite.SqliteDataReader = pilotsCommand.ExecuteReader()


        While pilotsReader.Read()
            Pilot.Items.Add(pilotsReader(1).ToString())
        End While
        pilotsReader.Close()
        connection.Close()

    End Sub
    ''' <summary>
    ''' Binds the airports within 5 nautical miles to dataGridView2, then fills both airport combos
    ''' from OACI and the pilot list from PILOTE, using column 1 of each row. Items are appended
    ''' without clearing, so every call adds the full lists again.
    ''' </summary>
    Private Sub btnLoad_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Load the Airports database
        FSUIPCConnection.AirportsDatabase.Load()

        Dim aDatabase = FSUIPCConnection.AirportsDatabase

        ' Check if it is loaded
        Dim loaded As Boolean = aDatabase.IsLoaded()

        ' select ref location
        FSUIPCConnection.AirportsDatabase.SetReferenceLocation()

        ' Collect all airports within 5 nautical miles
        Dim nearbyAirports As FsAirportCollection = FSUIPCConnection.AirportsDatabase.Airports

        nearbyAirports = nearbyAirports.InRangeOfNauticalMiles(5)

        dataGridView2.DataSource = nearbyAirports
        Dim connectionString As String = "Data Source=|DataDirectory|Sample.db"
        Dim connection As Mono.Data.Sqlite.SqliteConnection = New Mono.Data.Sqlite.SqliteConnection(connectionString)
        connection.Open()

        'On remplit les combobox de depart et d'arrivee avec les aeroports, terrain = nom alphabetique
        '---------------------------------------------------------------------------------------------------
        Dim airportsCommand As Mono.Data.Sqlite.SqliteCommand = New Mono.Data.Sqlite.SqliteCommand("SELECT * FROM OACI ORDER BY terrain ASC", connection)

        Dim pilotsCommand As Mono.Data.Sqlite.SqliteCommand = New Mono.Data.Sqlite.SqliteCommand("SELECT * FROM PILOTE ORDER BY PILOT ASC", connection)
        ' A connection has one open reader at a time here, so airportsReader is closed before
        ' the pilot command runs.
        Dim airportsReader As Mono.Data.Sqlite.SqliteDataReader = airportsCommand.ExecuteReader()

        ' Each airport name goes into both combos, so departure and destination choose from the
        ' same sorted list.
        While airportsReader.Read()
            Comb_DEP.Items.Add(airportsReader(1).ToString())
            Comb_AR.Items.Add(airportsReader(1).ToString())
        End While
        airportsReader.Close()

        Dim pilotsReader As Mono.Data.Sqlite.SqliteDataReader = pilotsCommand.ExecuteReader()


        While pilotsReader.Read()
            Pilot.Items.Add(pilotsReader(1).ToString())
        End While
        pilotsReader.Close()
        connection.Close()

        ' Row 0 of the grid supplies the airport text; when no airport lies within range, Rows(0)
        ' throws and the empty Catch leaves both fields unchanged.
        Try
            If Comb_DEP.Enabled = False Then
                OACI.Text = CType(dataGridView2.Rows(0).Cells(0).Value, String)
            Else
                Comb_DEP.Text = CType(dataGridView2.Rows(0).Cells(0).Value, String)
            End If
            ' OACI gets the value on both branches, so the If only decides whether Comb_DEP also
            ' gets it.
            OACI.Text = CType(dataGridView2.Rows(0).Cells(0).Value, String)
        Catch
        End Try

    End Sub

    Private Sub Comb_AR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Comb_AR.KeyPress
        If Char.IsLetter(e.KeyChar) Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
        End If

    End Sub
    ''' <summary>
    ''' Turns typed letters into capitals before the key reaches the control.
    ''' </summary>
    Private Sub Comb_Plane_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsLetter(e.KeyChar) Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
        End If
    End Sub
    'validation du numero des clients
    Private Sub Clients_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Clients.KeyPress
        'Check for ToUpper
        If Char.IsLetter(e.KeyChar) Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
        End If
        'Check for characters
        If Asc(e.KeyChar) <> 8 Then 'allow the backspace key
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.Handled = True ' limite de validation des touches du Keyboard
            End If
        End If
    End Sub
    Private Sub Comboheure_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Comboheure.TextChanged
        ' Builds the "h:m" text that ButtonGO_Click and the timers parse; hours "2" and minutes
        ' "5" give "2:5", which TimeSpan.Parse reads as 2 hours 5 minutes.
        duration.Text = Comboheure.Text + ":" + Combomin.Text
    End Sub

    Private Sub Combomin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combomin.TextChanged

        duration.Text = Comboheure.Text + ":" + Combomin.Text
    End Sub
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click

        btnStart.Enabled = False
        stoppe.Enabled = True
        ' StartTime must be set before the timer starts so the first tick has a base to subtract
        ' from, and the pauses of an earlier flight must not count in this one.
        StartTime = Date.Now()
        TotalTimePaused = TimeSpan.Zero
        Timer1.Start()

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Elapsed time is wall time since StartTime minus all paused intervals; Hours is only the
        ' hours part, so a run past 24 hours wraps the display.
        Dim ts As TimeSpan = Now.Subtract(StartTime).Subtract(TotalTimePaused)
        ' Setting lblElapsed fires lblElapsed_TextChanged right away, and that handler refreshes
        ' TextBox3 before the lines below read it.
        lblElapsed.Text = ts.Hours.ToString().PadLeft(2, "0"c) + ":" + ts.Minutes.ToString().PadLeft(2, "0"c) + ":" + _
            ts.Seconds.ToString().PadLeft(2, "0"c)


        Dim delay As String = duration.Text
        Dim remaining As String = TextBox3.Text
        ' These parses sit outside the Try, so duration or TextBox3 text that does not parse
        ' raises an exception out of the tick handler.
        Dim tps1 As TimeSpan = TimeSpan.Parse(delay)
        Dim RemainingTime As TimeSpan = TimeSpan.Parse(remaining)


        ' Converts to whole seconds; for example 1:30:15 gives (1*60+30)*60+15 = 5415.
        Dim remainingSeconds As Integer = (RemainingTime.Hours * 60 + RemainingTime.Minutes) * 60 + RemainingTime.Seconds
        Dim plannedSeconds As Integer = (tps1.Hours * 60 + tps1.Minutes) * 60 + tps1.Seconds
        Try

            ProgressBar1.Minimum = 0
            ' The bar spans the planned duration in seconds and gains one step per tick. Once
            ' Value would pass Maximum, the assignment throws, the empty Catch absorbs it, and the
            ' bar stays full.
            ProgressBar1.Maximum = plannedSeconds
            ProgressBar1.Value += 1
            ' Sleep blocks the UI thread for a second on every tick, on top of the timer's own
            ' interval.
            Threading.Thread.Sleep(1000)
            If lblElapsed.Text < duration.Text Then

            Else

            End If
        Catch

        End Try


    End Sub

    Private Sub stoppe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stoppe.Click
        ' A disabled timer means the flight is paused, so this click resumes it; the time since
        ' PauseTime is added to TotalTimePaused. For example, pausing at 10:00:00 and resuming at
        ' 10:02:30 adds 2 min 30 s, and the elapsed display resumes where it stopped.
        If Not Timer1.Enabled Then
            'We are currently paused and will resume charging
            stoppe.Text = "Pause"

            'Update our total time paused
            TotalTimePaused = TotalTimePaused.Add(Now.Subtract(PauseTime))
            'Start the Timer
            Timer1.Enabled = True
        Else
            'We are currently enabled and will be disabling right now
            stoppe.Text = "Resume"

            ' Disabling rather than Stop keeps StartTime and TotalTimePaused, so resuming
            ' continues the same count.
            Timer1.Enabled = False

            'Determine when exactly we paused at
            PauseTime = Now
        End If
    End Sub

    Private Sub lblElapsed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblElapsed.TextChanged
        ' Rebuilds the duration from the hour and minute combos, then subtracts the elapsed label.
        ' For example, "1:30" minus "00:10:05" gives 01:19:55 in TextBox3, and going past the
        ' planned time gives a negative value such as "-00:00:05". Parse failures are ignored,
        ' leaving TextBox3 as it was.
        Dim Delay1 As String = Comboheure.Text + ":" + Combomin.Text
        Dim elapse1 As String = _lblElapsed.Text
        Dim tps1 As TimeSpan
        Dim ElapseTime1 As TimeSpan
        duration.Text = Delay1

        Try
            tps1 = TimeSpan.Parse(Delay1)
            ElapseTime1 = TimeSpan.Parse(elapse1)
            Dim tota As TimeSpan = tps1 - ElapseTime1
            TextBox3.Text = tota.ToString
        Catch
        End Try


    End Sub
    ' Record du vol
    Private Sub ButtonGO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGO.Click
        ' Only the first missing or invalid field is reported; the TryParse result value is
        ' discarded, so that step checks the duration format alone.
        If Pilot.Text = "" Then
            MsgBox("Merci de renseigner le pilote")
        ElseIf NVol.Text = "" Then
            MsgBox("Merci de renseigner le numéro de VOL")
        ElseIf Comb_AR.Text = "" Then
            MsgBox("Merci de renseigner un aéroport de DESTINATION")
        ElseIf Comb_DEP.Text = "" Then
            MsgBox("Merci de renseigner un aéroport de DEPART")
        ElseIf Clients.Text = "" Then
            MsgBox("Merci de renseigner le Nombre de passagers")
        ElseIf Comboheure.Text = "" Then
            MsgBox("Merci de compléter les heures pour la durée du vol")
        ElseIf Combomin.Text = "" Then
            MsgBox("Merci de compléter les minutes pour la durée du vol")
        ElseIf Not TimeSpan.TryParse(duration.Text, New TimeSpan) Then
            MsgBox("Merci de renseigner une durée de vol valide (h : min)")
        ElseIf doorstat.Value = 1 Then
            MsgBox("les portes doivent fermées avant de débuter un vol" & vbNewLine & "(Shift-E)")
        Else
            System.Windows.Forms.Application.DoEvents()
            ' Starts the elapsed-time timer through btnStart_Click, which also resets StartTime
            ' and the paused total.
            btnStart_Click(sender, e)
            Pilot.Enabled = False
            Comb_AR.Enabled = False
            Comb_DEP.Enabled = False
            duration.Enabled = False
            Comboheure.Enabled = False
            Combomin.Enabled = False
            Clients.Enabled = False
            NVol.Enabled = False
            ButtonGO.Enabled = False
            newvol.Enabled = False
            ANNULVOL.Visible = True
            Enreg.Visible = True
            newvol.Visible = False

            ' The three radio buttons become usable only while a flight is running.
            RadioButton5.Enabled = True
            RadioButton6.Enabled = True
            RadioButton7.Enabled = True
            ButtonGO.Text = "Vol en cours....."
            Dim player As New System.Media.SoundPlayer(Application.StartupPath + "\Sound\welcomeonboard.wav")
            player.Play()
        End If
    End Sub
    'annulation du vol 
    Private Sub ANNULVOL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ANNULVOL.Click
        Dim dd As MsgBoxResult = MsgBox("Voulez vous annuler le vol en cours?", MsgBoxStyle.YesNo, "Confirmation Dialog Box")
        ' On Yes the timer stops and the bar resets; InitializeComponent then runs the designer
        ' setup again, and the lines after it repeat the constructor's locked state for the flight
        ' fields.
        If dd = MsgBoxResult.Yes Then
            ANNULVOL.Text = "Annulation en cours...."
            Timer1.Stop()
            ProgressBar1.Value = 0
            Comb_DEP.Enabled = True

            InitializeComponent()
            ButtonGO.Visible = False
            ANNULVOL.Visible = False
            Comb_AR.Enabled = False
            Pilot.Enabled = False
            Comb_DEP.Enabled = False
            Clients.Enabled = False
            Comboheure.Enabled = False
            Combomin.Enabled = False
            duration.Enabled = False
            Enreg.Visible = False
            NVol.Enabled = False
            ANNULVOL.Text = "ANNULER"
            MsgBox("Le vol est annulé!")

        Else

        End If
    End Sub
    Private Sub Comb_AR_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Comb_AR.Validated
        Dim Location As Integer
        ' IndexOf is an exact match against the loaded airport names, so text typed by hand that
        ' differs in any character gives -1. Validated runs after validation is over, so the
        ' message cannot keep focus or undo the entry.
        Location = Comb_AR.Items.IndexOf(Comb_AR.Text)

        If Location = -1 Then
            MsgBox("Cet aéroport de Destination n'existe pas.")
        Else
        End If
    End Sub

    Private Sub Comb_DEP_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Comb_DEP.Validated
        Dim Location As Integer
        Location = Comb_DEP.Items.IndexOf(Comb_DEP.Text)

        If Location = -1 Then
            MsgBox("Cet aéroport de départ n'existe pas.")
        Else
        End If
    End Sub

    Private Sub NVol_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NVol.KeyPress
        If Char.IsLetter(e.KeyChar) Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        RefreshGrid()
        Form1.Show()


    End Sub
    ''' <summary>
    ''' Returns True only when Access.Exception is null or empty; with Report set, the error text is
    ''' shown before False is returned.
    ''' </summary>
    Private Function NoErrors(Optional ByVal Report As Boolean = False) As Boolean
        ' Declares if there are any errors in the dataset that need to be dealt with.
        If Not String.IsNullOrEmpty(Access.Exception) Then
            If Report = True Then
                MsgBox(Access.Exception)
            End If
            Return False
        Else : Return True
        End If
    End Function
    Private Sub BC003_ReadingOffsets_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Registers each sound under a key equal to its file name without ".wav", read from the
        ' Sound folder beside the executable, so callers refer to a clip by that key.
        Snds.AddSound("crew8_aftland", Application.StartupPath + "\Sound\crew8_aftland.wav")
        Snds.AddSound("welcomeonboard", Application.StartupPath + "\Sound\welcomeonboard.wav")

        Snds.AddSound("applause_small2", Application.StartupPath + "\Sound\applause_small2.wav")
        Snds.AddSound("applause_big1", Application.StartupPath + "\Sound\applause_big1.wav")
        Snds.AddSound("applause_big3", Application.StartupPath + "\Sound\applause_big3.wav")
        Snds.AddSound("aboard", Application.StartupPath + "\Sound\aboard.wav")
        Snds.AddSound("servehotfood", Application.StartupPath + "\Sound\servehotfood.wav")
        Snds.AddSound("servesandwich", Application.StartupPath + "\Sound\servesandwich.wav")
        Snds.AddSound("servedrink", Application.StartupPath + "\Sound\servedrink.wav")
        Snds.AddSound("dontserveyetclimb", Application.StartupPath + "\Sound\dontserveyetclimb.wav")
        Snds.AddSound("dontserveground", Application.StartupPath + "\Sound\dontserveground.wav")
        Snds.AddSound("cpl_spoilerin", Application.StartupPath + "\Sound\cpl_spoilerin.wav")
        Snds.AddSound("cpl_spoilerout", Application.StartupPath + "\Sound\cpl_spoilerout.wav")
        Snds.AddSound("climbingdevice", Application.StartupPath + "\Sound\climbingdevice.wav")
        Snds.AddSound("crew_cantservdest", Application.StartupPath + "\Sound\crew_cantservdest.wav")
        Snds.AddSound("cpl_fl100a", Application.StartupPath + "\Sound\cpl_fl100a.wav")
        Snds.AddSound("cpl_fl100b", Application.StartupPath + "\Sound\cpl_fl100b.wav")
        Snds.AddSound("cpl_60kts", Application.StartupPath + "\Sound\cpl_60kts.wav")
        Snds.AddSound("cpl_80kts", Application.StartupPath + "\Sound\cpl_80kts.wav")
        Snds.AddSound("cpl_fl180a", Application.StartupPath + "\Sound\cpl_fl180a.wav")
        Snds.AddSound("cpl_fl180b", Application.StartupPath + "\Sound\cpl_fl180b.wav")
        Snds.AddSound("cpl_geardown", Application.StartupPath + "\Sound\cpl_geardown.wav")
        Snds.AddSound("cpl_gearup", Application.StartupPath + "\Sound\cpl_gearup.wav")
        Snds.AddSound("cpl_herewego", Application.StartupPath + "\Sound\cpl_herewego.wav")

        Snds.AddSound("-10", Application.StartupPath + "\Sound\-10.wav")
        Snds.AddSound("-20", Application.StartupPath + "\Sound\-20.wav")
        Snds.AddSound("-30", Application.StartupPath + "\Sound\-30.wav")
        Snds.AddSound("-40", Application.StartupPath + "\Sound\-40.wav")
        Snds.AddSound("-50", Application.StartupPath + "\Sound\-50.wav")
        Snds.AddSound("-100", Application.StartupPath + "\Sound\-100.wav")
        Snds.AddSound("-200", Application.StartupPath + "\Sound\-200.wav")
        Snds.AddSound("-300", Application.StartupPath + "\Sound\-300.wav")
        Snds.AddSound("-400", Application.StartupPath + "\Sound\-400.wav")
        Snds.AddSound("-500", Application.StartupPath + "\Sound\-500.wav")
        Snds.AddSound("-1000", Application.StartupPath + "\Sound\-1000.wav")
        Snds.AddSound("-2500", Application.StartupPath + "\Sound\-2500.wav")
    End Sub
    Private Sub Pilot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsLetter(e.KeyChar) Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Increment caps at Maximum, so this bar stops at 100 without raising an error, unlike
        ' Value += 1 in Timer1_Tick.
        ProgressBar2.Minimum = 0
        ProgressBar2.Maximum = 100
        ProgressBar2.Increment(1)
        Label47.Text = CStr(ProgressBar2.Value) + " % des passagers satisfaits des boissons"
        ' Each service tick blocks the UI thread for two seconds before refreshing the summary.
        Threading.Thread.Sleep(2000)
        ' The summary joins five labels with line feeds, so the last value written by any of the
        ' three service timers shows up in it.
        LabelTot.Text = Label13.Text + vbLf + Label45.Text + vbLf + Label47.Text + vbLf + Label48.Text + vbLf + Label49.Text

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ProgressBar3.Minimum = 0
        ProgressBar3.Maximum = 100

        ProgressBar3.Increment(1)
        Label48.Text = CStr(ProgressBar3.Value) + " % des passagers satisfaits des sandwichs"
        Threading.Thread.Sleep(2000)
        LabelTot.Text = Label13.Text + vbLf + Label45.Text + vbLf + Label47.Text + vbLf + Label48.Text + vbLf + Label49.Text

    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        ProgressBar4.Minimum = 0
        ProgressBar4.Maximum = 100

        ProgressBar4.Increment(1)
        Label49.Text = CStr(ProgressBar4.Value) + " % des passagers satisfaits du repas"
        Threading.Thread.Sleep(2000)
        LabelTot.Text = Label13.Text + vbLf + Label45.Text + vbLf + Label47.Text + vbLf + Label48.Text + vbLf + Label49.Text
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim Msg, Title As String
        Dim Response As DialogResult
        Msg = "Voulez-vous vraiment quitter?"    ' Define message.
        Title = "Exit Application"
        ' Button1 is the default, so pressing Enter confirms the exit.
        Response = MessageBox.Show(Msg, Title, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

        If Response = DialogResult.Yes Then
            ' Closes the default frmMain instance only when the user answers Yes.
            frmMain.Close()
        End If

    End Sub
End Class
End Namespace
