Imports FSUIPCExampleCode_VB.InputServices

Public Class InputTests

    ''' <summary>Runs the message loop (timers included) for the given time.</summary>
    Private Shared Sub Pump(ByVal milliseconds As Integer)
        ' Unlike Sim.Until, Pump has no exit condition, so it serves where a test must let time
        ' pass and then check that nothing changed.
        Dim limit = DateTime.Now.AddMilliseconds(milliseconds)
        Do While DateTime.Now < limit
            ' DoEvents runs the form's timer ticks on this thread, and the sleep keeps the loop
            ' from spinning at full speed.
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    <Fact>
    Public Sub IS002CountsButton0PressesAndShowsButton3State()
        Using sim As New Sim()
            Dim buttons = Path.Combine(sim.Folder, "buttons.txt")
            ' Each line names a joystick, a button and its state; both buttons start released and
            ' are written before the example opens, so nothing counts at first.
            File.WriteAllLines(buttons, {"1 0 0", "1 3 0"})
            sim.Open("InputServices", GetType(IS002_ButtonPresses))
            sim.Connect()
            sim.Click("chkListenForButtonPresses")
            Dim count = sim.Find(Of TextBox)("txtCount0")
            Dim state = sim.Find(Of TextBox)("txtBtn3State")

            ' Button 0: presses count, releases don't; the same button of another joystick doesn't
            File.WriteAllLines(buttons, {"1 0 1", "1 3 0"})
            Assert.True(Sim.Until(Function() count.Text = "1"))
            ' Button 0 of joystick 1 is released while button 0 of joystick 2 is pressed, and
            ' neither may raise the count.
            File.WriteAllLines(buttons, {"1 0 0", "1 3 0", "2 0 1"})
            ' Gives the example's timers time to read the release, so the next write is a new
            ' press rather than a held button.
            Pump(600)
            File.WriteAllLines(buttons, {"1 0 1", "1 3 0"})
            Assert.True(Sim.Until(Function() count.Text = "2"))

            ' Button 3: press and release
            File.WriteAllLines(buttons, {"1 0 1", "1 3 1"})
            Assert.True(Sim.Until(Function() state.Text = "ON"))
            Assert.Equal(Drawing.Color.DarkGreen, state.BackColor)
            File.WriteAllLines(buttons, {"1 0 1", "1 3 0"})
            Assert.True(Sim.Until(Function() state.Text = "OFF"))
            Assert.Equal(Drawing.Color.DarkRed, state.BackColor)
            ' The button 3 changes left the count of button 0 untouched.
            Assert.Equal("2", count.Text)

            sim.Click("btnReset")
            ' Reset acts inside the click, so no waiting is needed.
            Assert.Equal("0", count.Text)

            ' Unchecked: no more events
            sim.Click("chkListenForButtonPresses")
            ' A release and then a press of button 0, with button 3 pressed, must all go unseen
            ' once listening is off.
            File.WriteAllLines(buttons, {"1 0 0", "1 3 1"})
            Pump(300)
            File.WriteAllLines(buttons, {"1 0 1", "1 3 1"})
            Pump(600)
            Assert.Equal("0", count.Text)
            Assert.Equal("OFF", state.Text)
        End Using
    End Sub

    <Fact>
    Public Sub IS003AddsMenuItemsAndHandlesTheirSelection()
        Using sim As New Sim("0264=0")
            Dim menu = Path.Combine(sim.Folder, "menu.txt")
            sim.Open("InputServices", GetType(IS003_MenuItems))
            sim.Connect()
            sim.Click("chkAddMenuItems")
            ' Comment lines are skipped and each line is trimmed, so sub items compare flat with
            ' the top items.
            Dim items = Function() File.ReadAllLines(menu).Where(Function(l) Not l.StartsWith("#")).Select(Function(l) l.Trim()).ToArray()
            ' The bare "selected=" line means no item is chosen; each other entry is an id, then
            ' its text after the equals sign.
            Dim added = {"selected=", "Start=Start Flight", "Stop=Stop Flight (pauses)", "Colour=Set Colour",
                         "None=None", "Red=Red", "Green=Green", "Blue=Blue"}
            Assert.Equal(added, items())

            ' A person selects an item in the simulator's menu; the next check takes it
            Dim selectItem = Sub(id As String)
                                 ' Writes the item's id into the selected line, as the simulator
                                 ' does when a person picks it.
                                 File.WriteAllLines(menu, File.ReadAllLines(menu).Select(Function(l) If(l.StartsWith("selected="), "selected=" & id, l)))
                                 ' The example clears the selected line once it has handled the
                                 ' choice, so waiting for that lets the next assertions see the
                                 ' result.
                                 Assert.True(Sim.Until(Function() File.ReadAllLines(menu).Contains("selected=")))
                             End Sub
            Dim startTime = sim.Find(Of TextBox)("txtStartTime")
            Dim endTime = sim.Find(Of TextBox)("txtEndTime")
            Dim flightTime = sim.Find(Of TextBox)("txtFlightTime")

            ' Stop before Start does nothing but pause the simulator
            selectItem("Stop")
            ' Pausing writes 1 to offset 0264, which was seeded as 0.
            Assert.Equal("1", sim.Offset("0264"))
            Assert.Equal({"N/A", "N/A", "N/A"}, {startTime.Text, endTime.Text, flightTime.Text})

            selectItem("Start")
            Assert.True(Sim.Until(Function() startTime.Text <> "N/A"))
            Assert.Equal("66491", sim.Offset("3110"))
            Assert.Equal("0", sim.Offset("0264"))
            Assert.Equal("N/A", endTime.Text)
            ' More than a second passes, so the flight time checked below lies between one and two
            ' seconds.
            Pump(1100)
            selectItem("Stop")
            Assert.True(Sim.Until(Function() endTime.Text <> "N/A"))
            ' The flight time is fixed at the end time
            Dim flown = flightTime.Text
            Assert.InRange(TimeSpan.Parse(flown).TotalSeconds, 1, 2)
            Pump(1100)
            Assert.Equal(flown, flightTime.Text)

            Dim colour = sim.Find(Of TextBox)("txtColour")
            selectItem("Red")
            ' selectItem has already waited for the choice to be handled, so the colour is checked
            ' without Until.
            Assert.Equal(Drawing.Color.Red, colour.BackColor)
            selectItem("None")
            Assert.Equal(Drawing.SystemColors.Control, colour.BackColor)

            ' Unchecked: the items leave the simulator's menu, sub items too; checked again: back once
            sim.Click("chkAddMenuItems")
            Assert.Equal({"selected="}, items())
            sim.Click("chkAddMenuItems")
            Assert.Equal(added, items())
        End Using
    End Sub

End Class
