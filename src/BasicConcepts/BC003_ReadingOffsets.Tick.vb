' Polls FSUIPC on each main-timer tick and writes flight values into the form's text boxes and
' labels. It then reads those same texts back to drive cabin and cockpit sound announcements and
' the three cabin-service timers, so comparisons later in the handler use the formatted text
' rather than the raw offsets. Several controls (Texttem, TextBoxpbrake, TextBoxspolier,
' TextBoxtrain, speedText, Label13) carry state between ticks, so a sound plays once per
' transition instead of on every tick. Timer2, Timer3 and Timer4 pair with
' ProgressBar2/RadioButton5, ProgressBar3/RadioButton6 and ProgressBar4/RadioButton7, and
' altitude, turbulence, ground and pause checks start or stop them. Many branches sleep the
' handler for seconds after starting a sound, so one tick can last far longer than the timer
' interval.
Imports FSUIPC

Namespace BasicConcepts
Partial Public Class BC003_ReadingOffsets
    Inherits ctlExample

    ''' <summary>
    ''' Runs in a fixed order: refresh, display, sounds and service checks, pause handling, then the
    ''' brake, spoiler and gear trackers. The first two Try blocks swallow any exception; the code
    ''' after them does not.
    ''' </summary>
    Protected Overrides Sub timerMain_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim pm As PayloadServices = FSUIPCConnection.PayloadServices

        ' Process must run before any .Value below is read, because it refreshes the registered
        ' offsets in one exchange; RefreshData then updates the payload data held by pm.
        FSUIPCConnection.Process()
        pm.RefreshData()

        ' Get offset values from FSUIPC  
        Dim localtime As Double = localtimeHE.Value

        ' The raw value is divided by 128 before display, so 19200 shows as 150.00. Later checks
        ' compare this two-decimal text, not the raw offset.
        Dim speed = airspeed.Value / 128
        txtAirspeed.Text = speed.ToString("F2")

        Dim altitu As Double = altitude.Value
        altitudeText.Text = altitu.ToString("F2")

        ' Dividing by 256 gives metres per second, and ×60 ×3.28084 turns that into feet per
        ' minute. For example, raw -640 gives -2.5 m/s, then -492.1, shown as "-492". Negative
        ' means descending in every check below.
        Dim metresPerSecond = verticalSpeed.Value / 256
        Dim feet = (metresPerSecond * 60) * 3.28084
        txtVerticalSpeed.Text = feet.ToString("F0")

        ' These "Yes"/"No" strings are compared as text throughout the handler, so their spelling
        ' must stay exactly as it is.
        Dim ispaused As String = If(PAUSEFS.Value = 1, "Yes", "No")
        textPAUSEFS.Text = ispaused

        Dim iscrash As String = If(crash.Value = 1, "Yes", "No")
        textcrash.Text = iscrash

        Dim pushbacks As String = If(pushback.Value = 0, "Yes", "No")
        textpush.Text = pushbacks

        Dim takeoffsText As String = If(Takeoff.Value = 0, "Yes", "No")
        takeoffText.Text = takeoffsText

        Dim isParkbrakeSet As String = If(Parkbrake.Value = 32767, "Yes", "No")
        TexParkbrake.Text = isParkbrakeSet

        Dim isFlapsLowered As String = If(flaps.Value = 1, "Yes", "No")

        ' The raw weather value is stored as text, and later compared with 0, 1 and 2 to choose
        ' the passenger message.
        Textweather.Text = weather.Value

        Dim isGearExtended As String = If(gear.Value = 16383, "Yes", "No")

        Dim isSpoilersOpen As String = If(spoiler.Value = 0, "Yes", "No")
        textspoiler.Text = isSpoilersOpen

        Dim isappOn As String = If(approach.Value = 1, "Yes", "No")
        textapproach.Text = isappOn

        ' Any positive value counts as on the ground; zero or negative means airborne.
        Dim isOnTheGround As String = If(onGround.Value > 0, "Yes", "No")
        txtOnGround.Text = isOnTheGround

        Texdoorstat.Text = doorstat.Value
        Texturbulence.Text = turbulence.Value

        'sound

        If takeoffText.Text = "No" Then
            ' Plays on every tick where takeoffText reads "No". Play returns at once, so the
            ' one-second sleep sets how long the tick pauses afterwards.
            Dim myplayer3 As New Media.SoundPlayer(Application.StartupPath + "\Sound\cpl_herewego.wav")
            myplayer3.Play()
            System.Threading.Thread.Sleep(1000)
        End If

        ' With approach on and descending, an altitude strictly between 2650 and 2700 (for example
        ' 2675.30) plays the belt announcement, and the handler then waits 5 s.
        If textapproach.Text = "Yes" And altitudeText.Text < 2700 And altitudeText.Text > 2650 And txtVerticalSpeed.Text < 0 Then

            Dim myplayer2 As New Media.SoundPlayer(Application.StartupPath + "\Sound\descentautobelt.wav")
            myplayer2.Play()
            System.Threading.Thread.Sleep(5000)

        End If


        ' Any exception here, such as a failed TimeSpan.Parse of the elapsed label, is swallowed
        ' and skips only the rest of this block; the next Try still runs.
        Try
            If Textweather.Text = 1 Then
                Label45.Text = "Les passagers sont anxieux à cause de la pluie battante"

            ElseIf Textweather.Text = 2 Then
                Label45.Text = "Les passagers sont anxieux à cause de la neige tombante"

            ElseIf Textweather.Text = 0 Then
                Label45.Text = (" ")

            End If

            ' The thirst and hunger labels change only once the elapsed time exceeds two hours;
            ' before that they keep whatever text they already hold.
            Dim myTimeSpan As TimeSpan = TimeSpan.Parse(_lblElapsed.Text)
            If myTimeSpan > TimeSpan.Parse("02:00:00") Then

                If ProgressBar2.Value = 0 Then

                    Label1.Text = ("Les passagers ont soif")
                Else

                    Label1.Text = (" ")

                End If

                ' Hunger needs both food bars empty; a value left in either bar clears the
                ' message.
                If ProgressBar3.Value = 0 And ProgressBar4.Value = 0 Then

                    Label6.Text = ("Les passagers ont faim")
                Else

                    Label6.Text = (" ")
                End If
            End If

            ''''''Turbulences''''''

            If (Texturbulence.Text = (216) Or Texturbulence.Text = (252) Or Texturbulence.Text = (144)) And txtOnGround.Text = "No" Then


                ' Label13 doubles as a flag. While it is blank, the seatbelt announcement plays
                ' once and the label is filled, so later turbulent ticks skip the announcement
                ' until a calm airborne tick blanks the label again.
                If Label13.Text = (" ") Then

                    Dim i As Integer

                    For i = 1 To 1

                        Dim playerz As New Media.SoundPlayer(Application.StartupPath + "\Sound\fastenwindd.wav")
                        playerz.Play()
                        System.Threading.Thread.Sleep(6000)



                    Next

                    Label13.Text = ("Inconfort des passagers lié aux turbulences")

                End If

                ' Any running service is interrupted with an announcement, and all three service
                ' timers stop, whichever one was running.
                If Timer2.Enabled Or Timer3.Enabled Or Timer4.Enabled Then


                    Dim i As Integer


                    For i = 1 To 1

                        Dim playerza As New Media.SoundPlayer(Application.StartupPath + "\Sound\serveturbul.wav")
                        playerza.Play()
                        System.Threading.Thread.Sleep(5000)

                    Next
                    Timer2.Stop()
                    Timer3.Stop()
                    Timer4.Stop()

                End If
            ElseIf Texturbulence.Text = (0) And txtOnGround.Text = "No" Then

                ' Calm and airborne: this re-arms the turbulence announcement and resumes each
                ' service whose bar is above zero, but only above 10700.
                Label13.Text = (" ")


                If ProgressBar3.Value > 0 And altitudeText.Text > 10700 Then

                    Timer3.Start()

                End If

                If ProgressBar4.Value > 0 And altitudeText.Text > 10700 Then

                    Timer4.Start()

                End If

                If ProgressBar2.Value > 0 And altitudeText.Text > 10700 Then

                    Timer2.Start()
                End If
            Else

                ' Reached on the ground or with any other turbulence value: all service timers
                ' stop.
                Timer2.Stop()
                Timer3.Stop()
                Timer4.Stop()


            End If

            ''''''''''''''''''''''''''


            If txtAirspeed.Text > 85 And txtAirspeed.Text < 155 And txtVerticalSpeed.Text < (-0.5) Then

                ' Marks an approach-speed descent (85–155 and sinking faster than -0.5). The
                ' landing check below grades a touchdown only while speedText holds 29.
                speedText.Text = (29)

            End If

            ' Speed callouts fire on the ground in narrow windows just under 60 and 80, repeating
            ' on each tick spent inside a window.
            If txtAirspeed.Text > 58 And txtAirspeed.Text < 65 And txtOnGround.Text = "Yes" Then

                Dim myplayer5 As New Media.SoundPlayer(Application.StartupPath + "\Sound\cpl_60kts.wav")
                myplayer5.Play()
                System.Threading.Thread.Sleep(2000)

            End If

            If txtAirspeed.Text > 78 And txtAirspeed.Text < 85 And txtOnGround.Text = "Yes" Then

                Dim myplayer6 As New Media.SoundPlayer(Application.StartupPath + "\Sound\cpl_80kts.wav")
                myplayer6.Play()
                System.Threading.Thread.Sleep(2000)

            End If

            ' Texttem is "11" from the pushback until aboard.wav has played once, then "12" until
            ' pushback reads "No".
            If textpush.Text = "Yes" And isOnTheGround = "Yes" And isParkbrakeSet = "No" And Texttem.Text <> "12" Then

                Texttem.Text = "11"

            ElseIf textpush.Text = "No" Then

                Texttem.Text = "10"

            End If

            If Texttem.Text = "11" Then

                Dim i As Integer

                For i = 1 To 1

                    Dim playerzs As New Media.SoundPlayer(Application.StartupPath + "\Sound\aboard.wav")
                    playerzs.Play()
                    ' The 30-second sleep holds this tick while the boarding sound runs, so
                    ' Texttem moves to "12" only after it.
                    System.Threading.Thread.Sleep(30000)


                Next
                Texttem.Text = "12"

            End If


            If isOnTheGround = "Yes" Then

                ' Each ground tick appends the current vertical speed, and the list is cleared
                ' whenever airborne, so item 0 is the rate from the first ground tick after
                ' touchdown.
                ListBox1.Items.Add(feet.ToString("F0"))
                If ListBox1.SelectedItems.Count <> -1 Then
                    ' VSText therefore keeps the touchdown rate for the whole ground roll, not the
                    ' current rate.
                    VSText.Text = ListBox1.Items(0)
                End If

                ' Grades the touchdown: item 0 of "-250" with speedText at 29 picks the second
                ' band and applause_big1. Setting speedText to 100 stops any band from matching
                ' again until another approach sets 29. Values exactly on -500, -300, -50 or -1
                ' match no band.
                If VSText.Text > (-500) And VSText.Text < (-300) And speedText.Text = (29) Then

                    System.Threading.Thread.Sleep(3000)

                    Dim myplayer4 As New Media.SoundPlayer(Application.StartupPath + "\Sound\applause_small2.wav")
                    myplayer4.Play()
                    System.Threading.Thread.Sleep(18000)

                    Dim myplayer5 As New Media.SoundPlayer(Application.StartupPath + "\Sound\crew8_aftland.wav")
                    myplayer5.Play()
                    speedText.Text = (100)


                ElseIf VSText.Text > (-300) And VSText.Text < (-50) And speedText.Text = (29) Then

                    System.Threading.Thread.Sleep(3000)

                    Dim myplayer6 As New Media.SoundPlayer(Application.StartupPath + "\Sound\applause_big1.wav")
                    myplayer6.Play()
                    System.Threading.Thread.Sleep(18000)

                    Dim myplayer7 As New Media.SoundPlayer(Application.StartupPath + "\Sound\crew8_aftland.wav")
                    myplayer7.Play()
                    speedText.Text = (100)

                ElseIf VSText.Text > (-50) And VSText.Text < (-1) And speedText.Text = (29) Then

                    System.Threading.Thread.Sleep(3000)
                    Dim myplayer8 As New Media.SoundPlayer(Application.StartupPath + "\Sound\applause_big3.wav")
                    myplayer8.Play()
                    System.Threading.Thread.Sleep(18000)

                    Dim myplayer9 As New Media.SoundPlayer(Application.StartupPath + "\Sound\crew8_aftland.wav")
                    myplayer9.Play()
                    speedText.Text = (100)

                End If
            Else

                ' Airborne: empties the list so the next landing's first value lands in item 0.
                ListBox1.Items.Clear()

            End If

            If isParkbrakeSet = "Yes" Then
                If ListBox1.SelectedItems.Count <> -1 Then
                    VSText.Text = ListBox1.Items(0)
                End If
            End If


            txtAircraftType.Text = aircraftType.Value
            TexModelatc.Text = atcmodel.Value


            ' The running flight clock pauses on the first paused tick, so the button text becomes
            ' "Resume" for the resume branch below; the services stop on every paused tick.
            If ispaused = "Yes" Then

                If Timer1.Enabled Then stoppe_Click(sender, e)
                Timer4.Stop()
                Timer3.Stop()
                Timer2.Stop()

            End If


            ' On the first unpaused tick after a pause, stoppe_Click is called again to restart
            ' the clock. Each service timer resumes only if its bar is above zero and the aircraft
            ' is above 10700.
            If ispaused = "No" And stoppe.Text = "Resume" Then

                stoppe_Click(sender, e)

                If ProgressBar2.Value > 0 And altitudeText.Text > 10700 Then

                    Timer2.Start()


                Else

                    Timer2.Stop()

                End If

                If ProgressBar3.Value > 0 And altitudeText.Text > 10700 Then

                    Timer3.Start()


                Else

                    Timer3.Stop()

                End If

                If ProgressBar4.Value > 0 And altitudeText.Text > 10700 Then

                    Timer4.Start()


                Else

                    Timer4.Stop()

                End If

            End If


        Catch

        End Try

        Try

            ' Descending callouts: bands are checked in this order and the first match wins.
            ' Bounds are strict, so 35.20 plays "-40" while exactly 40.00 plays nothing. Each
            ' branch then waits 5 s.
            If altitudeText.Text > 30 And altitudeText.Text < 40 And txtVerticalSpeed.Text < 0 Then


                Snds.Play("-40")
                System.Threading.Thread.Sleep(5000)


            ElseIf altitudeText.Text > 40 And altitudeText.Text < 50 And txtVerticalSpeed.Text < 0 Then

                Snds.Play("-50")
                System.Threading.Thread.Sleep(5000)

            ElseIf altitudeText.Text > 90 And altitudeText.Text < 100 And txtVerticalSpeed.Text < 0 Then

                Snds.Play("-100")
                System.Threading.Thread.Sleep(5000)

            ElseIf altitudeText.Text > 150 And altitudeText.Text < 200 And txtVerticalSpeed.Text < 0 Then

                Snds.Play("-200")
                System.Threading.Thread.Sleep(5000)

            ElseIf altitudeText.Text > 250 And altitudeText.Text < 300 And txtVerticalSpeed.Text < 0 Then

                Snds.Play("-300")
                System.Threading.Thread.Sleep(5000)

            ElseIf altitudeText.Text > 350 And altitudeText.Text < 400 And txtVerticalSpeed.Text < 0 Then

                Snds.Play("-400")
                System.Threading.Thread.Sleep(5000)

            ElseIf altitudeText.Text > 490 And altitudeText.Text < 500 And txtVerticalSpeed.Text < 0 Then

                Snds.Play("-500")
                System.Threading.Thread.Sleep(5000)

            ElseIf altitudeText.Text > 990 And altitudeText.Text < 1000 And txtVerticalSpeed.Text < 0 Then

                Snds.Play("-1000")
                System.Threading.Thread.Sleep(5000)

            ElseIf altitudeText.Text > 2450 And altitudeText.Text < 2500 And txtVerticalSpeed.Text < 0 Then

                Snds.Play("-2500")
                System.Threading.Thread.Sleep(5000)

            ElseIf altitudeText.Text > 0 And altitudeText.Text < 10 And txtVerticalSpeed.Text < 0 Then

                Snds.Play("-10")
                System.Threading.Thread.Sleep(5000)

            ElseIf altitudeText.Text > 10 And altitudeText.Text < 20 And txtVerticalSpeed.Text < 0 Then

                Snds.Play("-20")
                System.Threading.Thread.Sleep(5000)


            End If


            Dim D1 As String
            Dim DX As String
            Dim elapse As String

            Dim time_Duration As TimeSpan

            Dim time_elapsed As TimeSpan

            Dim rems As TimeSpan

            ' Remaining time is the chosen duration (hours and minutes from the two combo boxes)
            ' minus the elapsed clock; for example, 02:00 minus 00:39:30 gives 1:20:30.
            D1 = Comboheure.Text & (":") & Combomin.Text
            elapse = _lblElapsed.Text

            duration.Text = D1

            time_Duration = TimeSpan.Parse(D1)


            time_elapsed = TimeSpan.Parse(elapse)

            rems = time_Duration - time_elapsed

            Dim timeTotalSeconds As Integer

            ' Uses only the Hours, Minutes and Seconds components, so 1:20:30 gives (60+20)·60+30
            ' = 4830 s.
            timeTotalSeconds = (rems.Hours * 60 + rems.Minutes) * 60 + rems.Seconds

            ' 4830 is below 5400, so DX becomes "1000"; a value of 5400 or more leaves DX unset.
            If timeTotalSeconds < 5400 Then
                DX = 1000
            ElseIf timeTotalSeconds < 5400 And timeTotalSeconds > 3600 Then
                DX = 2000
            ElseIf timeTotalSeconds < 3600 Then
                DX = 3000
            End If

            ' A drink request is refused on the ground (Timer2 stopped) and served above 10500
            ' (Timer2 started). In between it stays checked and is retried on each tick; the
            ' button is cleared only in the first two cases.
            If RadioButton5.Checked = True Then

                If txtOnGround.Text = "Yes" Then

                    Dim f As Integer

                    For f = 1 To 1

                        Dim playe As New Media.SoundPlayer(Application.StartupPath + "\Sound\dontserveground.wav")
                        playe.Play()

                        System.Threading.Thread.Sleep(2000)

                    Next
                    RadioButton5.Checked = False
                    Timer2.Stop()

                Else

                    If altitudeText.Text > 10500 Then

                        Dim f As Integer

                        For f = 1 To 1

                            Dim playe As New Media.SoundPlayer(Application.StartupPath + "\Sound\servedrink.wav")
                            playe.Play()
                            System.Threading.Thread.Sleep(5000)

                        Next
                        RadioButton5.Checked = False

                        Timer2.Start()

                    End If


                End If
            End If

            If RadioButton6.Checked = True Then

                If txtOnGround.Text = "Yes" Then

                    Dim f As Integer

                    For f = 1 To 1

                        Dim playe As New Media.SoundPlayer(Application.StartupPath + "\Sound\dontserveground.wav")
                        playe.Play()

                        System.Threading.Thread.Sleep(2000)

                    Next
                    RadioButton6.Checked = False
                    Timer3.Stop()
                    ' Returns from the handler here, so this tick skips the hot-food request, the
                    ' altitude checks and the brake, spoiler and gear trackers.
                    Exit Sub

                ElseIf altitudeText.Text > 10500 Then

                    Dim f As Integer

                    For f = 1 To 1

                        Dim player As New Media.SoundPlayer(Application.StartupPath + "\Sound\servesandwich.wav")
                        player.Play()
                        System.Threading.Thread.Sleep(5000)

                    Next
                    RadioButton6.Checked = False

                    Timer3.Start()

                End If


            End If

            If RadioButton7.Checked = True Then

                If txtOnGround.Text = "Yes" Then

                    Dim f As Integer

                    For f = 1 To 1

                        Dim players As New Media.SoundPlayer(Application.StartupPath + "\Sound\dontserveground.wav")
                        players.Play()

                        System.Threading.Thread.Sleep(2000)

                    Next
                    RadioButton7.Checked = False
                    Timer4.Stop()

                Else

                    If altitudeText.Text > 10500 Then

                        Dim f As Integer

                        For f = 1 To 1

                            Dim player As New Media.SoundPlayer(Application.StartupPath + "\Sound\servehotfood.wav")
                            player.Play()
                            System.Threading.Thread.Sleep(5000)

                        Next
                        RadioButton7.Checked = False

                        Timer4.Start()

                    End If


                End If


            End If

            ' Between 1000 and 10700 a pending request is refused. The vertical-speed test holds
            ' for any number, so only the radio buttons decide. Requests above 10500 were already
            ' served and cleared above, so only those pending lower reach here.
            If altitudeText.Text > 1000 And altitudeText.Text < 10700 Then

                If txtVerticalSpeed.Text >= 0 Or txtVerticalSpeed.Text <= 0 Then

                    If RadioButton5.Checked = True Or RadioButton6.Checked = True Or RadioButton7.Checked = True Then

                        Dim fs As Integer

                        For fs = 1 To 1

                            Dim player As New Media.SoundPlayer(Application.StartupPath + "\Sound\crew_dontserveyetclimb.wav")
                            player.Play()
                            System.Threading.Thread.Sleep(4000)

                        Next


                        RadioButton7.Checked = False
                        RadioButton6.Checked = False
                        RadioButton5.Checked = False


                        ' Services already running with a non-empty bar are stopped as well, and
                        ' the refusal is repeated through Snds after a 5 s wait.
                        If ProgressBar2.Value > 0 Or ProgressBar3.Value > 0 Or ProgressBar4.Value > 0 Then

                            Timer4.Stop()
                            Timer3.Stop()
                            Timer2.Stop()

                            Dim fe As Integer

                            For fe = 1 To 1

                                System.Threading.Thread.Sleep(5000)
                                Snds.Play("dontserveyetclimb")
                            Next

                            RadioButton7.Checked = False
                            RadioButton6.Checked = False
                            RadioButton5.Checked = False

                        End If


                    End If
                End If
            End If

        Catch
        End Try

        ' Outside any Try, so an exception from here on reaches the caller. Descending through
        ' 10700–11000 stops every service and clears all requests, repeating on each tick spent in
        ' the band.
        If altitudeText.Text > 10700 And altitudeText.Text < 11000 And txtVerticalSpeed.Text < 0 Then

            Timer4.Stop()
            Timer3.Stop()
            Timer2.Stop()

            Dim f As Integer

            For f = 1 To 1

                Dim players As New Media.SoundPlayer(Application.StartupPath + "\Sound\crew_dontserveyetclimb.wav")
                players.Play()
                System.Threading.Thread.Sleep(5000)


            Next
            RadioButton7.Checked = False
            RadioButton6.Checked = False
            RadioButton5.Checked = False

        End If


        ' Crossing callouts near 8000, 10000 and 18000 feet: the sign of the vertical speed picks
        ' the climb or descent sound, and exactly 1 matches neither. Here the sleep comes before
        ' the sound.
        If altitudeText.Text > 8000 And altitudeText.Text < 8100 And txtVerticalSpeed.Text > 1 Then

            Dim f As Integer
            For f = 1 To 1
                System.Threading.Thread.Sleep(3000)
                Dim playe As New Media.SoundPlayer(Application.StartupPath + "\Sound\crew3_climbingdevice.wav")
                playe.Play()

            Next

        ElseIf altitudeText.Text > 9900 And altitudeText.Text < 10050 And txtVerticalSpeed.Text > 1 Then

            Dim f As Integer
            For f = 1 To 1

                System.Threading.Thread.Sleep(5000)
                Snds.Play("cpl_fl100a")


            Next

        ElseIf altitudeText.Text > 9900 And altitudeText.Text < 10050 And txtVerticalSpeed.Text < 1 Then

            Dim f As Integer
            For f = 1 To 1

                System.Threading.Thread.Sleep(5000)
                Snds.Play("cpl_fl100b")


            Next

        ElseIf altitudeText.Text > 17900 And altitudeText.Text < 18050 And txtVerticalSpeed.Text < 1 Then

            Dim f As Integer
            For f = 1 To 1

                System.Threading.Thread.Sleep(5000)
                Snds.Play("cpl_fl180b")


            Next

        ElseIf altitudeText.Text > 17900 And altitudeText.Text < 18050 And txtVerticalSpeed.Text > 1 Then

            Dim f As Integer
            For f = 1 To 1

                System.Threading.Thread.Sleep(5000)
                Snds.Play("cpl_fl180a")

            Next

        End If

        ' TextBoxpbrake flips between "fl" and "fs". The sound plays only on the first ground tick
        ' reading 32767 after a tick reading 0, not on every tick.
        If Parkbrake.Value = 32767 And txtOnGround.Text = "Yes" Then

            If TextBoxpbrake.Text = "fl" Then

                Dim myplayer As New Media.SoundPlayer(Application.StartupPath + "\Sound\parkbrakes.wav")
                myplayer.Play()
                TextBoxpbrake.Text = "fs"
            Else

                TextBoxpbrake.Text = "fs"


            End If
        End If

        ' Re-arms the brake sound; both branches store "fl".
        If Parkbrake.Value = 0 And txtOnGround.Text = "Yes" Then

            If TextBoxpbrake.Text = "fs" Then

                TextBoxpbrake.Text = "fl"
            Else

                TextBoxpbrake.Text = "fl"

            End If

        End If

        ' On the ground both spoiler readings clear the tracker, so the first airborne tick sets
        ' it without playing a sound.
        If spoiler.Value = 0 And txtOnGround.Text = "Yes" Then

            If TextBoxspolier.Text = "ss" Or TextBoxspolier.Text = "sr" Then

                TextBoxspolier.Text = ""
            Else

                TextBoxspolier.Text = ""

            End If

        End If

        If spoiler.Value = 16384 And txtOnGround.Text = "Yes" Then

            If TextBoxspolier.Text = "ss" Or TextBoxspolier.Text = "sr" Then

                TextBoxspolier.Text = ""
            Else

                TextBoxspolier.Text = ""

            End If

        End If

        ' Airborne, the spoiler-out sound plays only on a move from "sr" to "ss"; a tracker
        ' cleared on the ground gives no sound on the first airborne tick.
        If spoiler.Value = 16384 And txtOnGround.Text = "No" Then

            If TextBoxspolier.Text = "sr" Then

                Dim myplayer1 As New Media.SoundPlayer(Application.StartupPath + "\Sound\cpl_spoilerout.wav")
                myplayer1.Play()
                TextBoxspolier.Text = "ss"

            Else

                TextBoxspolier.Text = "ss"

            End If
        End If


        ' Mirror of the check above: the spoiler-in sound plays only on a move from "ss" to "sr".
        If spoiler.Value = 0 And txtOnGround.Text = "No" Then
            If TextBoxspolier.Text = "ss" Then

                Dim myplayer1 As New Media.SoundPlayer(Application.StartupPath + "\Sound\cpl_spoilerin.wav")
                myplayer1.Play()
                TextBoxspolier.Text = "sr"

            Else

                TextBoxspolier.Text = "sr"

            End If
        End If

        ' On the ground with gear at 16383, leurre.wav plays if the tracker held "ts". Every path
        ' ends with an empty tracker.
        If gear.Value = 16383 And txtOnGround.Text = "Yes" Then

            If TextBoxtrain.Text = "ts" Then

                Dim myplayer4 As New Media.SoundPlayer(Application.StartupPath + "\Sound\leurre.wav")
                myplayer4.Play()
                TextBoxtrain.Text = ""
            Else

                TextBoxtrain.Text = ""
            End If

            TextBoxtrain.Text = ""
        End If

        ' Airborne with gear at 0, the gear-up callout plays only from "ts", and the tracker
        ' always ends as "tr".
        If gear.Value = 0 And txtOnGround.Text = "No" Then
            If TextBoxtrain.Text = "ts" Then

                Dim myplayer7 As New Media.SoundPlayer(Application.StartupPath + "\Sound\cpl_gearup.wav")
                myplayer7.Play()
                TextBoxtrain.Text = "tr"
            Else
            End If

            TextBoxtrain.Text = "tr"
        End If

        ' Airborne with gear at 16383, the gear-down callout plays only from "tr". After the
        ' ground, a cleared tracker moves to "ts" without a sound.
        If gear.Value = 16383 And txtOnGround.Text = "No" Then

            If TextBoxtrain.Text = "tr" Then

                Dim myplayer7 As New Media.SoundPlayer(Application.StartupPath + "\Sound\cpl_geardown.wav")
                myplayer7.Play()
                TextBoxtrain.Text = "ts"
            Else
                TextBoxtrain.Text = "ts"
            End If
            TextBoxtrain.Text = "ts"
        End If


    End Sub

End Class
End Namespace
