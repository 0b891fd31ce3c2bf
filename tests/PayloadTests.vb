Imports FSUIPCExampleCode_VB.PayloadFuelServices

Public Class PayloadTests

    ''' <summary>Opens PS002 against a folder whose payload.txt holds the given lines, connects and reads.</summary>
    Private Shared Function Start(ByVal sim As Sim, ParamArray payload() As String) As ListView
        sim.WriteFile("payload.txt", payload)
        sim.Open("PayloadFuelServices", GetType(PS002_PayloadStations))
        sim.Connect()
        sim.Click("btnReadPayloadStations")
        Return sim.Find(Of ListView)("lvPayloadStations")
    End Function

    Private Shared Function Rows(ByVal lv As ListView) As String()
        ' Each row reads as the station name, then its second column, which is the weight with its
        ' unit.
        Return lv.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & ": " & i.SubItems(1).Text).ToArray()
    End Function

    <Fact>
    Public Sub PS002ReadListsEveryStationInEachUnit()
        Using sim As New Sim()
            Dim lv = Start(sim, "# weights in lbs", "Pilot=100", "Cabin=2400")
            Dim units = sim.Find(Of ComboBox)("cbxMassUnits")
            ' Weights in the file are pounds and kilograms are shown first: 100 x 0.45359237 =
            ' 45.36 kg.
            Assert.Equal({"Pilot: 45.36 kg", "Cabin: 1088.62 kg"}, Rows(lv))
            ' Changing the unit redraws the rows at once from the weights already read.
            units.SelectedIndex = 1
            Assert.Equal({"Pilot: 100.00 lbs", "Cabin: 2400.00 lbs"}, Rows(lv))
            units.SelectedIndex = 2
            ' Newtons use pound-force, 100 x 4.44822 = 444.82 N; slugs divide by 32.174, 100 /
            ' 32.174 = 3.11.
            Assert.Equal({"Pilot: 444.82 N", "Cabin: 10675.73 N"}, Rows(lv))
            units.SelectedIndex = 3
            Assert.Equal({"Pilot: 3.11 slug", "Cabin: 74.59 slug"}, Rows(lv))
            Assert.True(sim.Find(Of Button)("btnWritePayloadStations").Enabled)

            ' A station changed in the simulator shows at the next read
            sim.WriteFile("payload.txt", "Pilot=250", "Cabin=2400", "Cargo=0")
            sim.Click("btnReadPayloadStations")
            ' The read takes the changed Pilot weight (250 / 32.174 = 7.77) and the new Cargo
            ' station, and keeps slugs as the unit.
            Assert.Equal({"Pilot: 7.77 slug", "Cabin: 74.59 slug", "Cargo: 0.00 slug"}, Rows(lv))
        End Using
    End Sub

    <Fact>
    Public Sub PS002SetsAWeightInOneUnitShowsItInTheOthersAndWritesIt()
        Using sim As New Sim()
            Dim lv = Start(sim, "# weights in lbs", "Pilot=100", "Rear cargo=250")
            Dim units = sim.Find(Of ComboBox)("cbxMassUnits")
            Dim edit = sim.Find(Of GroupBox)("grpEditBox")
            Dim weight = sim.Find(Of NumericUpDown)("nudWeight")
            units.SelectedIndex = 3
            Assert.False(edit.Enabled)
            lv.Items(1).Selected = True
            Assert.True(edit.Enabled)
            Assert.Equal("Rear cargo", sim.Find(Of TextBox)("txtName").Text)
            ' The edit box shows the weight in the selected unit, 250 lbs / 32.174 = 7.77 slug,
            ' compared after rounding to two places.
            Assert.Equal(7.77D, Math.Round(weight.Value, 2))

            weight.Value = 10D
            sim.Click("btnSetNewWeight")
            Assert.False(edit.Enabled)
            Assert.Equal({"Pilot: 3.11 slug", "Rear cargo: 10.00 slug"}, Rows(lv))
            units.SelectedIndex = 0
            ' 10 slug is 321.74 lbs, so 321.74 x 0.45359 = 145.94 kg, and in newtons 321.74 x
            ' 4.44822 = 1431.17.
            Assert.Equal("Rear cargo: 145.94 kg", Rows(lv)(1))
            units.SelectedIndex = 1
            Assert.Equal("Rear cargo: 321.74 lbs", Rows(lv)(1))
            units.SelectedIndex = 2
            Assert.Equal("Rear cargo: 1431.17 N", Rows(lv)(1))

            ' Only Write sends it to the simulator
            Assert.Equal("Rear cargo=250", File.ReadAllLines(Path.Combine(sim.Folder, "payload.txt"))(2))
            sim.Click("btnWritePayloadStations")
            ' Writing keeps the comment and the untouched Pilot line, and stores the new weight in
            ' pounds with more decimals than the list shows, 10 x 32.174049.
            Assert.Equal({"# weights in lbs", "Pilot=100", "Rear cargo=321.74049"}, File.ReadAllLines(Path.Combine(sim.Folder, "payload.txt")))
        End Using
    End Sub

End Class
