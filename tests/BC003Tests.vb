Imports System.Reflection
Imports FSUIPCExampleCode_VB.BasicConcepts

''' <summary>
''' BC003, the cabin-crew flight logger, as frmMain hosts it, against a stand-in
''' folder of the test's own and a flight log database made afresh from Sample.sql.
''' </summary>
Public Class BC003Tests
    Implements IDisposable

    ''' <summary>An aircraft parked at LFPG: on the ground, parking brake set, no pushback, doors open.</summary>
    Private Shared ReadOnly Parked As String() = {"6010=49.0097", "6018=2.5479", "0366=1", "0BC8=32767", "31F0=3", "3367=1", "3500=A320"}

    ''' <summary>
    ''' Set by Start, which each test calls first; Find, SetOffsets and ClickAnswered rely on it,
    ''' and Dispose skips it when it is still Nothing.
    ''' </summary>
    Private sim As Sim

    Private Sub Start(ByVal offsets() As String)
        ' The flight log database is deleted first, so the later query on the Vols table can
        ' expect exactly one row, the flight of this test.
        File.Delete(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Sample.db"))
        ' The code plays Application.StartupPath\Sound\*.wav: under the test runner, the runner's folder
        Dim sounds As String = Path.Combine(Application.StartupPath, "Sound")
        Directory.CreateDirectory(sounds)
        ' Copies are made with overwrite on, so a second test or run finds the files already there
        ' without failing.
        For Each f In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Sound"))
            File.Copy(f, Path.Combine(sounds, Path.GetFileName(f)), True)
        Next
        sim = New Sim(offsets)
        ' Each line is "code;name;latitude;longitude"; the LFPG line's position equals the 6010
        ' and 6018 values of Parked and of the new-flight test.
        sim.WriteFile("airports.txt", "LFPG;Paris CDG;49.0097;2.5479", "LFPO;Paris Orly;48.7233;2.3794")
        sim.Open("BasicConcepts", GetType(BC003_ReadingOffsets))
        sim.Connect()
        ' The form is only asserted on once its first reading has filled txtOnGround; before that
        ' every box is empty.
        Assert.True(Sim.Until(Function() Find(Of TextBox)("txtOnGround").Text <> "", 30))
    End Sub

    Private Function Find(Of T As Control)(ByVal name As String) As T
        Return sim.Find(Of T)(name)
    End Function

    ''' <summary>Changes offsets in the simulator's file ("address=value").</summary>
    Private Sub SetOffsets(ByVal ParamArray lines() As String)
        ' The offsets file must already exist here: ReadAllLines throws when it is missing.
        Dim file As String = Path.Combine(sim.Folder, "offsets.txt")
        Dim all = IO.File.ReadAllLines(file).ToList()
        For Each l In lines
            ' A line is matched by its first five characters, a four-digit hexadecimal address and
            ' "=", so lines must be written as "0BC8=0", not "BC8=0"; "0BC8=0" removes
            ' "0BC8=32767" and is appended.
            all.RemoveAll(Function(x) x.StartsWith(l.Substring(0, 5)))
            all.Add(l)
        Next
        IO.File.WriteAllLines(file, all)
    End Sub

    ''' <summary>Clicks a button and waits for the given number of answered dialogs.</summary>
    Private Sub ClickAnswered(ByVal name As String, ByVal ParamArray results() As DialogResult)
        ' Said counts the dialogs shown so far, so the wait below holds only when the click shows
        ' exactly as many dialogs as answers given.
        Dim before As Integer = sim.Said.Count
        sim.Answer(results)
        sim.Click(name)
        Assert.True(Sim.Until(Function() sim.Said.Count = before + results.Length, 30))
    End Sub

    ''' <summary>Raises a control's event as the user's input does (OnKeyPress, OnValidated, OnClick).</summary>
    Private Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        ' The On* methods are protected members of Control, so they are reached by reflection;
        ' invoking them runs the form's handlers as real input would.
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    ''' <summary>New flight, then a filled flight plan from LFPG to LFPG, 1 minute, doors closed, GO.</summary>
    Private Sub FlyFrom()
        sim.Click("newvol")
        Find(Of ComboBox)("Pilot").Text = "DUPONT"
        Find(Of TextBox)("NVol").Text = "AF123"
        Find(Of ComboBox)("Comb_AR").Text = "LFPG"
        Find(Of TextBox)("Clients").Text = "150"
        Find(Of ComboBox)("Comboheure").Text = "00"
        Find(Of ComboBox)("Combomin").Text = "01"
        ' A flight only starts with doors closed ("portes doivent fermées" in the GO test), so the
        ' closed state must reach Texdoorstat before GO.
        SetOffsets("3367=0")
        Assert.True(Sim.Until(Function() Find(Of TextBox)("Texdoorstat").Text = "0", 30))
        Go()
    End Sub

    ''' <summary>
    ''' Under Mono, closing the main window validates every box, so the airport checks of empty
    ''' departure and destination boxes may speak first: their messages are answered.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' A 50 ms timer answers OK to each modal dialog still open; it is started before the main
        ' window closes, so dialogs raised while it closes are answered too.
        Dim t As New Timer() With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                   f.DialogResult = DialogResult.OK
                               Next
                           End Sub
        t.Start()
        If sim IsNot Nothing Then sim.Dispose()
        t.Dispose()
    End Sub

    ''' <summary>
    ''' GO, with the clock's bar shown full: each tick that fills it sleeps a second, and under Mono
    ''' Application.DoEvents then runs those ticks back to back until the bar is full.
    ''' </summary>
    Private Sub Go()
        sim.Click("ButtonGO")
        Find(Of ProgressBar)("ProgressBar1").Value = 100
    End Sub

    <Fact>
    Public Sub TickShowsTheAircraftAndThePassengersMood()
        ' 02C8 is in 1/256 m/s, as the landing test below notes: 1280 / 256 = 5 m/s, about 984
        ' ft/min, the vertical speed asserted next.
        Start({"0366=1", "0BC8=32767", "0264=0", "02BC=15360", "02C8=1280", "3544=2000", "04CC=1", "3160=Airbus A320", "31F0=3", "0EFC=216"})
        Assert.True(Sim.Until(Function() Find(Of TextBox)("txtAirspeed").Text = "120.00", 30))
        ' The expected texts pair up, in order, with the box names of the second array.
        Assert.Equal({"984", "2000.00", "Yes", "Yes", "No", "Airbus A320"},
                     {"txtVerticalSpeed", "altitudeText", "txtOnGround", "TexParkbrake", "textPAUSEFS", "txtAircraftType"}.Select(Function(n) Find(Of TextBox)(n).Text).ToArray())
        Assert.Equal("Les passagers sont anxieux à cause de la pluie battante", Find(Of Label)("Label45").Text)
        ' Turbulence on the ground troubles no one
        Assert.Equal(" ", Find(Of Label)("Label13").Text)
        ' Pushback with the brake off: the boarding announcement and its 30-second wait come once, not each tick
        SetOffsets("0BC8=0", "31F0=0")
        Assert.True(Sim.Until(Function() Find(Of TextBox)("textpush").Text = "Yes", 60))
        ' Timed from before the speed change: ten seconds is well under the 30-second wait that
        ' must come only once.
        Dim started = Date.Now
        SetOffsets("02BC=0")
        Assert.True(Sim.Until(Function() Find(Of TextBox)("txtAirspeed").Text = "0.00", 60))
        Assert.True(Date.Now - started < TimeSpan.FromSeconds(10))
    End Sub

    <Fact>
    Public Sub NewFlightChecksDoorsGroundAndBrakeThenFillsTheLists()
        Start({"6010=49.0097", "6018=2.5479", "0366=1", "0BC8=32767", "31F0=3", "3367=0"})
        ' Each case is: offsets to set, split at "|", the box that shows them, its expected text,
        ' and a word of the refusal; each case clears the last case's fault and adds one new one,
        ' so each click meets exactly one refusal.
        For Each c In {({"3367=0", "Texdoorstat", "0", "portes"}), ({"3367=1|0366=0", "txtOnGround", "No", "au sol"}),
                       ({"0366=1|0BC8=0", "TexParkbrake", "No", "frein de Parking"})}
            SetOffsets(c(0).Split("|"c))
            Assert.True(Sim.Until(Function() Find(Of TextBox)(c(1)).Text = c(2), 30))
            ClickAnswered("newvol", DialogResult.OK)
            Assert.Contains(c(3), sim.Said.Last())
        Next
        ' With doors open, on the ground and brake set, every check passes and the flight form
        ' opens.
        SetOffsets("0BC8=32767")
        Assert.True(Sim.Until(Function() Find(Of TextBox)("TexParkbrake").Text = "Yes", 30))
        sim.Click("newvol")
        ' The codes are expected sorted, though airports.txt lists only LFPG and LFPO.
        Dim codes = {"LFLL", "LFMN", "LFPB", "LFPG", "LFPO"}
        Assert.Equal(codes, Find(Of ComboBox)("Comb_DEP").Items.Cast(Of String)().ToArray())
        Assert.Equal(codes, Find(Of ComboBox)("Comb_AR").Items.Cast(Of String)().ToArray())
        Assert.Equal({"DUPONT"}, Find(Of ComboBox)("Pilot").Items.Cast(Of String)().ToArray())
        Assert.Equal("LFPG", Find(Of ComboBox)("Comb_DEP").Text)
        Assert.Equal("LFPG", Find(Of TextBox)("OACI").Text)
        Assert.True(Find(Of Button)("ButtonGO").Visible)
    End Sub

    <Fact>
    Public Sub GoRefusesEachEmptyFieldThenStartsTheClockWhichPauses()
        Start(Parked)
        ' The simulator paused and run again before any flight leaves the clock alone
        For Each p In {"1", "0"}
            ' The pause indicator 0264 is written directly; the OffsetArea copy from 0262 only
            ' happens when the program writes the control.
            SetOffsets("0264=" & p)
            Assert.True(Sim.Until(Function() Find(Of TextBox)("textPAUSEFS").Text = If(p = "1", "Yes", "No"), 30))
        Next
        ' The result is ignored: the call only gives the clock time to move if it wrongly were
        ' running.
        Sim.Until(Function() False, 2)
        Assert.Equal("00:00:00", Find(Of Label)("lblElapsed").Text)
        sim.Click("newvol")
        ' Emptied so the departure check is reached in the order of the rows below.
        Find(Of ComboBox)("Comb_DEP").Text = ""
        ' Each row: the field to fill after the refusal, its value, and a word of that refusal;
        ' e.g. empty Combomin gives "minutes", then "90" is refused as "durée de vol valide", then
        ' "01" passes, leaving only the open doors.
        For Each f In {({"Pilot", "DUPONT", "pilote"}), ({"NVol", "AF123", "numéro de VOL"}), ({"Comb_AR", "LFPO", "DESTINATION"}),
                       ({"Comb_DEP", "LFPG", "DEPART"}), ({"Clients", "150", "Nombre de passagers"}), ({"Comboheure", "00", "heures"}),
                       ({"Combomin", "90", "minutes"}), ({"Combomin", "01", "durée de vol valide"}), ({"", "", "portes doivent fermées"})}
            ClickAnswered("ButtonGO", DialogResult.OK)
            Assert.Contains(f(2), sim.Said.Last())
            If f(0) <> "" Then Find(Of Control)(f(0)).Text = f(1)
        Next
        SetOffsets("3367=0")
        Assert.True(Sim.Until(Function() Find(Of TextBox)("Texdoorstat").Text = "0", 30))
        Go()
        Assert.Equal("Vol en cours.....", Find(Of Button)("ButtonGO").Text)
        Assert.True(Find(Of RadioButton)("RadioButton5").Enabled)
        Dim elapsed = Find(Of Label)("lblElapsed")
        ' Fixed-width "hh:mm:ss" texts compare as strings in time order, so ">=" works here.
        Assert.True(Sim.Until(Function() elapsed.Text >= "00:00:02", 30))
        ' Remaining time: planned minus elapsed
        Assert.Equal(TimeSpan.FromMinutes(1), TimeSpan.Parse(elapsed.Text) + TimeSpan.Parse(Find(Of TextBox)("TextBox3").Text))
        ' The simulator paused: the clock stops, and goes on once it runs again
        SetOffsets("0264=1")
        Assert.True(Sim.Until(Function() Find(Of Button)("stoppe").Text = "Resume", 30))
        Dim paused As String = elapsed.Text
        ' Eight seconds of pause must leave the clock unchanged; after resuming it may gain at
        ' most three seconds, so the paused time is not counted.
        Sim.Until(Function() False, 8)
        Assert.Equal(paused, elapsed.Text)
        SetOffsets("0264=0")
        Assert.True(Sim.Until(Function() Find(Of Button)("stoppe").Text = "Pause" And elapsed.Text > paused, 30))
        Assert.True(TimeSpan.Parse(elapsed.Text) - TimeSpan.Parse(paused) <= TimeSpan.FromSeconds(3))
        ' A new flight's clock counts none of the last one's pauses
        ClickAnswered("ANNULVOL", DialogResult.Yes, DialogResult.OK)
        ' Doors are opened again, since a new flight is refused with closed doors ("portes" in the
        ' new-flight test) and FlyFrom then closes them.
        SetOffsets("3367=1")
        Assert.True(Sim.Until(Function() Find(Of TextBox)("Texdoorstat").Text = "1", 30))
        FlyFrom()
        Assert.True(Sim.Until(Function() Find(Of Label)("lblElapsed").Text <> "00:00:00", 30))
        ' Only single-digit seconds: the new clock starts near zero instead of carrying the last
        ' flight's time.
        Assert.Matches("^00:00:0[0-9]$", Find(Of Label)("lblElapsed").Text)
    End Sub

    <Fact>
    Public Sub ServiceIsRefusedOnTheGroundAndFillsItsBarInTheAir()
        Start(Parked)
        FlyFrom()
        ' On the ground the service choice is undone by the form.
        Find(Of RadioButton)("RadioButton6").Checked = True
        Assert.True(Sim.Until(Function() Not Find(Of RadioButton)("RadioButton6").Checked, 30))
        SetOffsets("0366=0", "3544=11500")
        Assert.True(Sim.Until(Function() Find(Of TextBox)("altitudeText").Text = "11500.00", 30))
        Find(Of RadioButton)("RadioButton5").Checked = True
        Assert.True(Sim.Until(Function() Find(Of ProgressBar)("ProgressBar2").Value > 0, 30))
        ' Only the chosen service's bar fills; the other stays at zero.
        Assert.Equal(0, Find(Of ProgressBar)("ProgressBar3").Value)
        Assert.Contains("% des passagers satisfaits des boissons", Find(Of Label)("Label47").Text)
    End Sub

    <Fact>
    Public Sub EndScoresSavesTheFlightResetsTheScreenAndTheLogListsIt()
        Start(Parked)
        FlyFrom()
        SetOffsets("0366=0")
        Assert.True(Sim.Until(Function() Find(Of TextBox)("txtOnGround").Text = "No", 30))
        ' Saving while airborne is refused with a message that the flight is still going on.
        ClickAnswered("Enreg", DialogResult.OK)
        Assert.Contains("est en cours", sim.Said.Last())
        ' Touchdown at -39/256 m/s: -30 ft/min
        SetOffsets("0366=1", "02C8=-39")
        Assert.True(Sim.Until(Function() Find(Of TextBox)("VSText").Text = "-30", 30))
        ' The three services done (a hundred of their slow ticks each)
        For Each bar In {"ProgressBar2", "ProgressBar3", "ProgressBar4"}
            Find(Of ProgressBar)(bar).Value = 100
        Next
        ' Two Yes answers confirm the save and one OK acknowledges it.
        ClickAnswered("Enreg", DialogResult.Yes, DialogResult.Yes, DialogResult.OK)
        Assert.Contains("Vol enregistré", sim.Said.Last())

        Dim log As New DBControl()
        log.ExecQuery("SELECT * FROM Vols")
        ' Single fails unless the save wrote exactly one row.
        Dim row = log.DBDT.Rows.Cast(Of DataRow)().Single()
        Assert.Equal("1350", row("BONUS"))
        Assert.Equal("", row("PENALTY"))
        Assert.Matches("^00:00:[0-5][0-9]$", CStr(row("Real Flight Time")))
        Assert.Equal(Date.Today.ToString("dd/MM/yyyy"), row("FLIGHT DATE"))
        Assert.Equal({"AF123", "A320", "LFPG", "LFPG", "00:01", "150", "DUPONT"},
                     {"FLIGHT N°", "PLANE", "DEP", "DEST", "Estimated Elapsed Time", "PAX", "PILOT"}.Select(Function(c) CStr(row(c))).ToArray())
        Assert.Contains("Excellent atterissage(+50)", CStr(row("Flight status")))

        ' A fresh screen, the only one shown
        Assert.True(Find(Of Button)("newvol").Visible And Find(Of Button)("newvol").Enabled)
        Assert.False(Find(Of Button)("ButtonGO").Visible)
        Assert.Equal("", Find(Of ComboBox)("Pilot").Text)

        sim.Click("Button1")
        Dim flightLog = Application.OpenForms.OfType(Of Form1)().Single()
        Dim grid = CType(flightLog.Controls("DGV_VOL"), DataGridView)
        Assert.Equal("AF123", grid.Rows(0).Cells("FLIGHT N°").Value)
        ' Closed here so the log window is not left open when Dispose closes the main window.
        flightLog.Close()
    End Sub

    <Fact>
    Public Sub CancelAsksThenResetsTheScreen()
        Start(Parked)
        FlyFrom()
        ' No keeps the flight, so the cancel button stays.
        ClickAnswered("ANNULVOL", DialogResult.No)
        Assert.True(Find(Of Button)("ANNULVOL").Visible)
        ClickAnswered("ANNULVOL", DialogResult.Yes, DialogResult.OK)
        Assert.Contains("Le vol est annulé!", sim.Said.Last())
        Assert.False(Find(Of Button)("ANNULVOL").Visible)
        Assert.True(Find(Of Button)("newvol").Visible And Find(Of Button)("newvol").Enabled)
        Assert.False(Find(Of ComboBox)("Comb_DEP").Enabled)
        Dim elapsed = Find(Of Label)("lblElapsed").Text
        ' After cancelling, the clock must stay frozen.
        Sim.Until(Function() False, 2)
        Assert.Equal(elapsed, Find(Of Label)("lblElapsed").Text)
    End Sub

    <Fact>
    Public Sub FieldsTakeUppercaseAndDigitsAirportsAreCheckedPilotsReload()
        Start(Parked)
        sim.Click("newvol")
        Dim key As New KeyPressEventArgs("a"c)
        Raise(Find(Of TextBox)("NVol"), "OnKeyPress", key)
        ' The flight number box turns a lowercase key into uppercase by changing KeyChar.
        Assert.Equal("A"c, key.KeyChar)
        ' Passenger count: a letter is handled, so rejected; a digit and backspace (character 8)
        ' go through.
        For Each k In {("a"c, True), ("7"c, False), (ChrW(8), False)}
            key = New KeyPressEventArgs(k.Item1)
            Raise(Find(Of TextBox)("Clients"), "OnKeyPress", key)
            Assert.Equal(k.Item2, key.Handled)
        Next
        For Each c In {({"Comb_AR", "XXXX", "Destination n'existe pas"}), ({"Comb_DEP", "ZZZZ", "départ n'existe pas"})}
            Find(Of ComboBox)(c(0)).Text = c(1)
            ' The answer is queued before validation, as the unknown-code message is a modal
            ' dialog.
            sim.Answer(DialogResult.OK)
            Raise(Find(Of ComboBox)(c(0)), "OnValidated", EventArgs.Empty)
            Assert.Contains(c(2), sim.Said.Last())
        Next

        Dim db As New DBControl()
        ' The pilot goes into PILOTE through a query parameter; clicking PictureBox1 must reload
        ' the pilot list from the table.
        db.AddParam("@pilot", "MARTIN")
        db.ExecQuery("INSERT INTO PILOTE (PILOT) VALUES (@pilot)")
        Raise(Find(Of PictureBox)("PictureBox1"), "OnClick", EventArgs.Empty)
        Assert.Equal({"DUPONT", "MARTIN"}, Find(Of ComboBox)("Pilot").Items.Cast(Of String)().ToArray())
    End Sub

End Class
