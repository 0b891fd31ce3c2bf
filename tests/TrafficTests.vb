Imports FSUIPC
Imports FSUIPCExampleCode_VB.AirportDatabase
Imports FSUIPCExampleCode_VB.TrafficServices

Public Class TrafficTests

    ''' <summary>The airports database is kept for the whole run of the program; a test starts as a new run does.</summary>
    Private Shared Sub NewProgramRun()
        ' Replaces the static _AirportsDatabase field of FSUIPCConnection by reflection with a new
        ' database, so airports loaded by an earlier test cannot make Load succeed here.
        GetType(FSUIPCConnection).GetField("_AirportsDatabase", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, New AirportsDatabase())
    End Sub

    <Fact>
    Public Sub DB005LoadsTheAirportsAndListsTheDeparturesOfATypedCode()
        NewProgramRun()
        Using sim As New Sim()
            ' Each line holds the identifier, state, departure code, arrival code, arrival airport
            ' info and gate info, as the header in the AI001 test names them.
            sim.WriteFile("traffic.txt", "AFR1;TaxiingOut;LFPG;LFMN;LFMN Nice, runway 04R;Gate F22",
                          "AFR2;Cruising;LFPO;LFMN;LFMN Nice, runway 04L;Gate W4",
                          "AFR3;Parked;LFPG;LFLL;LFLL Lyon, runway 35R;Gate E34")
            sim.Open("AirportDatabase", GetType(DB005_IntegrationWithAITraffic))
            sim.Connect()
            Dim status = sim.Find(Of TextBox)("txtDBLoaded")
            Dim update = sim.Find(Of Button)("btnUpdateAITraffic")
            Assert.False(update.Enabled)

            ' No airports in the simulator: not loaded, Load can be tried again
            sim.Click("btnLoad")
            Assert.Equal("Database Not Loaded", status.Text)
            Assert.False(update.Enabled)

            ' The comment line is not an airport, hence the count of 3 below.
            sim.WriteFile("airports.txt", "# ICAO;name;latitude;longitude", "LFPG;Paris Charles de Gaulle;49.0097;2.5479",
                          "LFPO;Paris Orly;48.7233;2.3794", "LFMN;Nice;43.6584;7.2159")
            sim.Click("btnLoad")
            Assert.Equal("Database Loaded (3 Airports)", status.Text)
            Assert.True(update.Enabled)
            Assert.False(sim.Find(Of Button)("btnLoad").Enabled)

            Dim grid = sim.Find(Of DataGridView)("DGV_VOL")
            ' Each grid row becomes its cell values joined by bars, so a whole row compares as one
            ' string.
            Dim rows = Function() grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))).ToList()
            ' The code is typed in lower case and still matches LFPG, giving AFR1 and AFR3 but not
            ' AFR2, which departs from LFPO.
            sim.Find(Of TextBox)("txtICAO").Text = "lfpg"
            sim.Click("btnUpdateAITraffic")
            ' The rows hold identifier, state, arrival info and gate; the departure and arrival
            ' codes are not shown.
            Assert.Equal({"AFR1|TaxiingOut|LFMN Nice, runway 04R|Gate F22", "AFR3|Parked|LFLL Lyon, runway 35R|Gate E34"}, rows())

            ' An unknown code leaves the rows as they were, though the traffic has changed
            sim.WriteFile("traffic.txt", "AFR3;Parked;LFPG;LFLL;LFLL Lyon, runway 35R;Gate E34")
            sim.Find(Of TextBox)("txtICAO").Text = "ZZZZ"
            sim.Click("btnUpdateAITraffic")
            Assert.Equal({"AFR1|TaxiingOut|LFMN Nice, runway 04R|Gate F22", "AFR3|Parked|LFLL Lyon, runway 35R|Gate E34"}, rows())
        End Using
    End Sub

    <Fact>
    Public Sub AI001ListsEveryPlaneAndShowsTheSelectedOne()
        Using sim As New Sim()
            sim.WriteFile("traffic.txt", "# ATC identifier;state;departure;arrival;arrival airport info;gate info",
                          "AFR1;TaxiingOut;LFPG;LFMN;LFMN Nice, runway 04R;Gate F22",
                          "EZY2;approaching;LFMN;LFPO;LFPO Orly, runway 06;Gate D12")
            sim.Open("TrafficServices", GetType(AI001_GettingAITraffic))
            Assert.False(sim.Find(Of Button)("btnGetAITraffic").Enabled)
            sim.Connect()
            sim.Click("btnGetAITraffic")
            Dim list = sim.Find(Of ListView)("lvTraffic")
            Dim items = Function() list.Items.Cast(Of ListViewItem)().Select(Function(i) String.Join("|", i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToList()
            ' The header line is skipped, and the state "approaching" is shown capitalised.
            Assert.Equal({"AFR1|TaxiingOut|LFPG|LFMN", "EZY2|Approaching|LFMN|LFPO"}, items())

            list.Items(1).Selected = True
            ' The property grid holds the AIPlaneInfo of the selected list item, so its fields can
            ' be checked directly.
            Dim shown = CType(sim.Find(Of PropertyGrid)("propertyGrid1").SelectedObject, AIPlaneInfo)
            Assert.Equal("EZY2", shown.ATCIdentifier)
            Assert.Equal("Gate D12", shown.GateInfo)

            ' The traffic changes in the simulator; the button shows it, each plane once
            sim.WriteFile("traffic.txt", "EZY2;Landing;LFMN;LFPO;LFPO Orly, runway 06;Gate D12")
            sim.Click("btnGetAITraffic")
            ' The list is rebuilt rather than added to: AFR1 has gone and EZY2 appears once, with
            ' its new state.
            Assert.Equal({"EZY2|Landing|LFMN|LFPO"}, items())
        End Using
    End Sub

End Class
