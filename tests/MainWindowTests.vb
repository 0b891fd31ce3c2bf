Imports FSUIPCExampleCode_VB.AdvancedConcepts
Imports FSUIPCExampleCode_VB.BasicConcepts

Public Class MainWindowTests

    <Fact>
    Public Sub ListsExamplesAndStartsTheChosenOneOnConnect()
        Using sim As New Sim()
            Dim tv = sim.Find(Of TreeView)("tvExamples")
            ' Folder nodes are keyed by name and show each example's class name as text; Sim.Open
            ' looks the same nodes up by the type's full name as key.
            Assert.Contains("AC003_SendKeyPresses", tv.Nodes("AdvancedConcepts").Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
            Assert.Contains("BC004_WritingOffsets", tv.Nodes("BasicConcepts").Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))

            sim.Open("AdvancedConcepts", GetType(AC003_SendKeyPresses))
            Assert.Equal("classFSUIPC_1_1FSUIPCConnection.html", sim.Find(Of ListBox)("lstReferencePages").Items(0))
            ' Example buttons stay disabled until a connection is made.
            Assert.False(sim.Find(Of Button)("btnSendP").Enabled)
            sim.Connect()
            Assert.True(sim.Find(Of Button)("btnSendP").Enabled)
            Assert.Equal("Connected", sim.Find(Of Label)("lblConnectionStatus").Text)

            ' Chosen while connected: started at once
            sim.Open("AdvancedConcepts", GetType(AC004_SendControls))
            Assert.True(sim.Find(Of GroupBox)("groupBox1").Enabled)
            sim.Click("btnDisconnect")
            Assert.False(sim.Find(Of GroupBox)("groupBox1").Enabled)
            Assert.True(sim.Find(Of Button)("btnConnect").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ConnectWithNoSimulatorSaysSoAndStaysDisconnected()
        Using sim As New Sim()
            ' Points the simulator variable, which the Sim constructor set to its folder, at a
            ' path that does not exist; Dispose clears it afterwards.
            Environment.SetEnvironmentVariable("FSUIPC_SIM", Path.Combine(sim.Folder, "missing"))
            sim.Open("AdvancedConcepts", GetType(AC003_SendKeyPresses))
            sim.Connect()
            Assert.Contains("No flight simulator is running", sim.Find(Of Label)("lblConnectionStatus").Text)
            Assert.True(sim.Find(Of Button)("btnConnect").Enabled)
            ' A failed connect leaves the example's buttons disabled, as before.
            Assert.False(sim.Find(Of Button)("btnSendP").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LostSimulatorStopsTheExampleAndShowsDisconnected()
        Using sim As New Sim("0330=16240")
            sim.Open("BasicConcepts", GetType(BC004_WritingOffsets))
            sim.Connect()
            ' 16240 at offset 0330 shows as 1015.00, which is 16240 / 16; waiting for it proves
            ' the example is reading before the folder goes.
            Assert.True(Sim.Until(Function() sim.Find(Of TextBox)("txtAltimeterPressure").Text = "1015.00"))
            ' The simulator quits
            Directory.Delete(sim.Folder, True)
            Assert.True(Sim.Until(Function() sim.Find(Of Label)("lblConnectionStatus").Text.StartsWith("Disconnected:")))
            Assert.True(sim.Find(Of Button)("btnConnect").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub BC004ShowsTheOffsetsAndWritesItsThreeClicks()
        Using sim As New Sim("2E80=1", "0264=0", "0330=16240")
            sim.Open("BasicConcepts", GetType(BC004_WritingOffsets))
            sim.Connect()
            Dim pressure = sim.Find(Of TextBox)("txtAltimeterPressure")
            Assert.True(Sim.Until(Function() pressure.Text = "1015.00"))
            Assert.Equal("ON", sim.Find(Of CheckBox)("chkAvionics").Text)
            Assert.Equal("Not paused", sim.Find(Of CheckBox)("chkPause").Text)

            ' Each of the three clicks writes one offset; they are checked together after the
            ' pressure has refreshed.
            sim.Click("chkAvionics")
            sim.Click("chkPause")
            sim.Click("btnSetStandardPressure")
            Assert.True(Sim.Until(Function() pressure.Text = "1013.25"))
            Assert.True(Sim.Until(Function() sim.Find(Of CheckBox)("chkPause").Text = "Paused"))
            Assert.Equal("OFF", sim.Find(Of CheckBox)("chkAvionics").Text)
            Assert.Equal("0", sim.Offset("2E80"))
            ' The pause click is checked at offset 0262, not at the seeded 0264.
            Assert.Equal("1", sim.Offset("0262"))
            ' Standard pressure 1013.25 x 16 gives the 16212 written to 0330.
            Assert.Equal("16212", sim.Offset("0330"))
        End Using
    End Sub

    <Fact>
    Public Sub AC003SendsKeysWithTheirModifiers()
        Using sim As New Sim()
            sim.Open("AdvancedConcepts", GetType(AC003_SendKeyPresses))
            sim.Connect()
            ' Each array holds a button, the key value expected at offset 3200 and the modifier
            ' value expected at 3204; the modifier is 0 with none, 1 for Shift and 3 for Ctrl with
            ' Shift.
            For Each press In {({"btnSendP", "80", "0"}), ({"btnSendShiftZ", "90", "1"}), ({"btnSendCtrlShiftF1", "112", "3"})}
                sim.Click(press(0))
                Assert.Equal(press(1), sim.Offset("3200"))
                Assert.Equal(press(2), sim.Offset("3204"))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AC004SendsControlsWithTheirParameters()
        Using sim As New Sim()
            sim.Open("AdvancedConcepts", GetType(AC004_SendControls))
            sim.Connect()
            ' Each array holds a button, the control expected at 3110 and its parameter at 3114;
            ' both pushback buttons must send the same control, and the zoom parameter doubles
            ' from half to normal to double.
            For Each press In {({"btnPushbackID", "66483", "0"}), ({"btnPushbackEnum", "66483", "0"}),
                               ({"btnSetZoomHalf", "65702", "32"}), ({"btnSetZoomNormal", "65702", "64"}), ({"btnSetZoomDouble", "65702", "128"}),
                               ({"btnLogShow", "1073", "0"}), ({"btnLogHide", "1074", "0"})}
                sim.Click(press(0))
                Assert.Equal(press(1), sim.Offset("3110"))
                Assert.Equal(press(2), sim.Offset("3114"))
            Next
        End Using
    End Sub

End Class
