' Closes a flight when the send button is pressed: it checks that the aircraft is on the ground
' with the parking brake set, asks for confirmation, then scores the flight into a bonus total in
' bon and a penalty total in mal. Scoring compares the planned time with the measured elapsed
' time, the arrival airport with the flight plan, the landing vertical speed and how far three
' service progress bars got. It then joins the six verdict strings into Label47. A second prompt
' either saves the flight row through Access and resets the form, or resets it without saving. Two
' grid refreshers and two pilot-list handlers complete the class.
Namespace BasicConcepts
Partial Public Class BC003_ReadingOffsets
    Inherits ctlExample

#Region "INSERTING DATA SEND BUTTON"

    Private Sub Enreg_Click(sender As Object, e As EventArgs) Handles Enreg.Click


        ' Both checks read display text, so the gate depends on the exact strings "Yes" and "No"
        ' in these text boxes; on the ground without the brake set, the handler stops here with a
        ' prompt that shows the key shortcut.
        If TexParkbrake.Text = "No" And txtOnGround.Text = "Yes" Then
            MsgBox("Merci d'actionner le Frein de Parking" + vbCrLf + _
                   "(CTRL-;)")
        Else
            ' An airborne aircraft is refused whatever the brake state; on-ground text that is
            ' neither "Yes" nor "No" falls through to the confirmation.
            If txtOnGround.Text = "No" Then
                MsgBox("Le vol: " + NVol.Text + "est en cours: Si vous voulez quittez , merci d'annuler le vol")
            Else

                Dim response As MsgBoxResult
                response = MsgBox("Voulez vous Terminer le vol?" + vbCrLf + _
                                       "Et passer aux résultats!", MsgBoxStyle.YesNo, _
                                       "Confirmation Dialog Box")

                ' Any other answer than Yes leaves the flight running.
                If response = MsgBoxResult.Yes Then
                    ' Any exception raised while scoring, such as TimeSpan.Parse failing on a
                    ' malformed time, is caught and dropped, and execution goes on to the save
                    ' prompt with whatever totals were reached.
                    Try
                        ' The planned duration is built as "hh:mm" from the two combo boxes, e.g.
                        ' "02" and "30" give "02:30", which TimeSpan.Parse reads as two hours
                        ' thirty.
                        Dim Temptheo As String = Comboheure.Text + ":" + Combomin.Text
                        Dim Tempsref As String = lblElapsed.Text
                        duration.Text = Temptheo
                        ' Both totals are blanked so the Integer.TryParse calls below start from
                        ' 0: TryParse on an empty string fails and sets its target to 0, so the
                        ' first adjustment to each total is written as the bare points value.
                        mal.Text = ""
                        bon.Text = ""
#Region "DURATION FLIGHT in 0"

                        'Control's Durée vols
                        Dim Tempstheo As TimeSpan
                        Dim Durée As TimeSpan
                        Dim dif As TimeSpan
                        Dim difference%
                        Dim differencen%

                        Tempstheo = TimeSpan.Parse(Temptheo)
                        Durée = TimeSpan.Parse(Tempsref)
                        ' dif is planned minus actual, so a negative value means the flight took
                        ' longer than planned: planned 02:30 and elapsed 02:45:00 give -00:15:00,
                        ' which lands in the -20 to -10 minute band and adds -50 to mal.
                        dif = Tempstheo - Durée
                        TextBox3.Text = dif.ToString


                        ' The bands run from late to early: below -20 minutes costs 100, -20 to
                        ' -10 costs 50, -10 to +10 earns 100, +10 to +35 earns 10 and 35 minutes
                        ' or more earns nothing; each branch also stores the verdict text later
                        ' shown in Label47.
                        If dif < TimeSpan.Parse("-00:20:00") Then
                            Variabledurée = "Trop de retard! Certains passagers ont raté leur correspondance(-100)"
                            ' mal collects the negative points and bon the positive ones.
                            Integer.TryParse(mal.Text, difference)
                            differencen = -100
                            ' The integer sum becomes text on assignment, so the next TryParse on
                            ' mal reads the running total back.
                            mal.Text = difference + differencen

                        ElseIf dif < TimeSpan.Parse("-00:10:00") And dif >= TimeSpan.Parse("-00:20:00") Then
                            Variabledurée = "Retard conséquent(-50)"
                            Integer.TryParse(mal.Text, difference)

                            differencen = -50
                            mal.Text = difference + differencen

                        ElseIf dif < TimeSpan.Parse("00:00:00") And dif >= TimeSpan.Parse("-00:10:00") Then
                            Variabledurée = "Vol arrivé à l'heure(+100)"
                            Integer.TryParse(bon.Text, difference)
                            differencen = 100
                            bon.Text = difference + differencen

                        ElseIf dif >= TimeSpan.Parse("00:00:00") And dif < TimeSpan.Parse("00:10:00") Then
                            Variabledurée = "Vol arrivé à l'heure(+100)"
                            Integer.TryParse(bon.Text, difference)
                            differencen = 100
                            bon.Text = difference + differencen

                        ElseIf dif >= TimeSpan.Parse("00:10:00") And dif < TimeSpan.Parse("00:35:00") Then
                            Variabledurée = "Arrivé en avance(+10)"
                            Integer.TryParse(bon.Text, difference)
                            differencen = 10
                            bon.Text = difference + differencen

                        ElseIf dif >= TimeSpan.Parse("00:35:00") Then
                            Variabledurée = "Arrivé trop en avance(+0)"
                            Integer.TryParse(bon.Text, difference)
                            differencen = 0
                            bon.Text = difference + differencen

                        End If

#End Region
#Region "Airport Arrivé"
                        ' btnLoad_Click runs with the same arguments before the check, so
                        ' OACI.Text is compared in whatever state that handler leaves it; a
                        ' mismatch with the chosen destination costs 200.
                        btnLoad_Click(sender, e)

                        'Control's aeroport d'arrivés

                        If OACI.Text <> Comb_AR.Text Then
                            VariableArrivée = "Vous n'avez pas atteri sur l'aéroport du plan de vol(-200)"
                            Integer.TryParse(mal.Text, difference)
                            differencen = -200
                            mal.Text = difference + differencen

                        End If
#End Region
#Region "Vs value"
                        'controle note atterrissage Vs

                        If VSText.Text > -50 And VSText.Text < -0.5 Then
                            ' Landing vertical speed bands from VSText: -0.5 to -50 earns 50, -50
                            ' to -200 earns 20, -200 to -300 earns 10, -300 to -500 earns 5, and
                            ' below -500 costs 300; each verdict also carries the raw VS text.
                            Variableflare = "Excellent atterissage(+50)" & vbLf & "Vs:" + VSText.Text
                            Integer.TryParse(bon.Text, difference)
                            differencen = 50
                            bon.Text = difference + differencen

                        ElseIf VSText.Text > -200 And VSText.Text < -50 Then
                            Variableflare = "Bon atterissage (+20)" & vbLf & "Vs:" + VSText.Text
                            Integer.TryParse(bon.Text, difference)
                            differencen = 20
                            bon.Text = difference + differencen

                        ElseIf VSText.Text > -300 And VSText.Text < -200 Then
                            Variableflare = "Atterissage moyen (+10) " & vbLf & "Vs:" + VSText.Text
                            Integer.TryParse(bon.Text, difference)
                            differencen = 10
                            bon.Text = difference + differencen

                        ElseIf VSText.Text > -500 And VSText.Text < -300 Then
                            Variableflare = "Atterissage laborieux(+5) " & vbLf & "Vs:" + VSText.Text
                            Integer.TryParse(bon.Text, difference)
                            differencen = 5
                            bon.Text = difference + differencen

                        ElseIf VSText.Text < -500 Then
                            Variableflare = "Trés mauvais atterissage(-300)" & vbLf & "Vs:" + VSText.Text
                            Integer.TryParse(mal.Text, difference)
                            differencen = -300
                            mal.Text = difference + differencen
                        End If
#End Region
#Region "CAPTURE PROGRESS BAR"
                        ' Bars 2, 3 and 4 track drinks, sandwiches and meals; a service left
                        ' partly done, strictly between 0 and 100, costs 300.
                        If ProgressBar2.Value < 100 And ProgressBar2.Value > 0 Then
                            'les differentes variables contre les bonus
                            Variableboisson = "Tous les passagers n'ont pas été servis en boisson(-300)"
                            Integer.TryParse(mal.Text, difference)
                            differencen = -300
                            mal.Text = difference + differencen
                        End If
                        If ProgressBar3.Value < 100 And ProgressBar3.Value > 0 Then
                            'les differentes variables contre les bonus
                            Variablesandwich = "Tous les passagers n'ont pas été servis en sandwich(-300)"
                            Integer.TryParse(mal.Text, difference)
                            differencen = -300
                            mal.Text = difference + differencen
                        End If
                        If ProgressBar4.Value < 100 And ProgressBar4.Value > 0 Then
                            'les differentes variables contre les bonus
                            Variablerepas = "Tous les passagers n'ont pas eu leur repas(-300)"
                            Integer.TryParse(mal.Text, difference)
                            differencen = -300
                            mal.Text = difference + differencen
                        End If

                        ' An untouched service is judged by the measured duration Durée: drinks
                        ' are expected on flights over two hours, sandwiches between two and four
                        ' hours, meals over four hours; shorter flights get a zero-point "your
                        ' choice" verdict.
                        If ProgressBar2.Value = 0 And Durée > TimeSpan.Parse("02:00:00") Then
                            Variableboisson = "Les passagers ont eu soif(-300)"
                            Integer.TryParse(mal.Text, difference)
                            differencen = -300
                            mal.Text = difference + differencen

                        ElseIf ProgressBar2.Value = 0 And Durée < TimeSpan.Parse("02:00:00") Then
                            Variableboisson = "Pas de boissons servis au cours du vol : c'est votre choix(0)"
                            ' Adding 0 leaves mal unchanged; only the verdict text matters in
                            ' these branches.
                            Integer.TryParse(mal.Text, difference)
                            differencen = 0
                            mal.Text = difference + differencen
                        End If

                        If ProgressBar3.Value = 0 And Durée > TimeSpan.Parse("02:00:00") And Durée < TimeSpan.Parse("04:00:00") Then
                            Variablesandwich = "Pas de sandwichs servis au cours du vol : Les passagers ont eu faim(-300)"
                            Integer.TryParse(mal.Text, difference)
                            differencen = -300
                            mal.Text = difference + differencen

                        ElseIf ProgressBar3.Value = 0 And Durée < TimeSpan.Parse("02:00:00") Then
                            Variablesandwich = "Pas de sandwichs servis au cours du vol : c'est votre choix(0)"
                            Integer.TryParse(mal.Text, difference)
                            differencen = 0
                            mal.Text = difference + differencen
                        End If

                        If ProgressBar4.Value = 0 And Durée > TimeSpan.Parse("04:00:00") Then
                            Variablerepas = "Pas de repas servis au cours du vol : Les passagers ont eu faim(-300)"
                            Integer.TryParse(mal.Text, difference)
                            differencen = -300
                            mal.Text = difference + differencen

                        ElseIf ProgressBar4.Value = 0 And Durée < TimeSpan.Parse("04:00:00") Then
                            Variablerepas = "Pas de repas servis au cours du vol : c'est votre choix(0)"
                            Integer.TryParse(mal.Text, difference)
                            differencen = 0
                            mal.Text = difference + differencen
                        End If

                        ' A full bar, value 100, earns 400 for that service.
                        If ProgressBar2.Value = 100 Then
                            Variableboisson = "Tous les passagers ont été servis en boisson(+400)"
                            Integer.TryParse(bon.Text, difference)
                            differencen = 400
                            bon.Text = difference + differencen
                        End If
                        If ProgressBar3.Value = 100 Then
                            Variablesandwich = "Tous les passagers ont été servis en sandwichs(+400)"
                            Integer.TryParse(bon.Text, difference)
                            differencen = 400
                            bon.Text = difference + differencen
                        End If
                        If ProgressBar4.Value = 100 Then
                            Variablerepas = "Tous les passagers ont eu leurs repas(+400)"
                            Integer.TryParse(bon.Text, difference)
                            differencen = 400
                            bon.Text = difference + differencen
                        End If
                        ' Six labels are blanked and Label47 receives the six verdicts, one per
                        ' line, in the order duration, arrival, landing, drinks, sandwiches,
                        ' meals.
                        Label45.Text = ""
                        Label48.Text = ""
                        Label49.Text = ""
                        Label1.Text = ""
                        Label6.Text = ""
                        Label13.Text = ""
                        Label47.Text = Variabledurée + vbLf + VariableArrivée + vbLf + Variableflare + vbLf + Variableboisson + vbLf + Variablesandwich + vbLf + Variablerepas
                    Catch : End Try
#End Region


                    'Confirmation d'enregistrement
                    Dim nouvolm As String
                    Dim nouvols As String
                    nouvolm = "Voulez-vous enregistrer le Vol?"
                    nouvols = "Enregistrement du Vol"


                    ' Answering No resets the form as after a save but returns before any row is
                    ' written; Yes continues to the insert.
                    If MessageBox.Show(nouvolm, nouvols, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = System.Windows.Forms.DialogResult.No Then

                        'REMISE A ZERO
                        InitializeComponent()
                        Pilot.Text = ""
                        Comb_AR.Text = ""
                        Comb_DEP.Text = ""
                        Comboheure.Text = "00"
                        Combomin.Text = "00"
                        Clients.Text = ""
                        TextBox3.Text = ""
                        lblElapsed.Text = ""
                        duration.Text = ""
                        ' On this path the aircraft fields are refilled from aircraftType and
                        ' atcmodel rather than left blank, so the current simulator aircraft stays
                        ' shown.
                        txtAircraftType.Text = aircraftType.Value
                        TexModelatc.Text = atcmodel.Value
                        ButtonGO.Text = "VOL"

                        ' Hiding ButtonGO, ANNULVOL and Enreg and disabling the flight inputs
                        ' returns the form to its idle state.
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

                        Exit Sub

                    End If

#Region "ENREGISTREMENT"

                    ' Each parameter takes a control's current text: bon and mal carry the totals
                    ' from scoring, Label47 the joined verdicts and duration the planned "hh:mm"
                    ' time.
                    Access.AddParam("@vol", (NVol.Text))
                    Access.AddParam("@avion", (TexModelatc.Text))
                    Access.AddParam("@DEPART", (Comb_DEP.Text))
                    Access.AddParam("@DEST", (Comb_AR.Text))
                    Access.AddParam("@TEMPS", (duration.Text))
                    Access.AddParam("@PASSAGERS", (Clients.Text))
                    Access.AddParam("@RESULTAT", (Label47.Text))
                    Access.AddParam("@PILOTE", (Pilot.Text))
                    Access.AddParam("@BONUS", (bon.Text))
                    Access.AddParam("@MALUS", (mal.Text))
                    Access.AddParam("@RealFlightTime", (lblElapsed.Text))
                    ' The date comes from the picker's date part only, formatted day first as
                    ' dd/MM/yyyy text.
                    Access.AddParam("@date", DateTimePicker1.Value.Date.ToString("dd/MM/yyyy"))

                    ' ExecQuery receives the statement with the twelve named placeholders queued
                    ' above.
                    Access.ExecQuery("INSERT INTO Vols ([FLIGHT N°],PLANE,DEP,DEST,[Estimated Elapsed Time],PAX,[Flight status],PILOT,BONUS,PENALTY,[Real Flight Time],[FLIGHT DATE]) VALUES (@vol,@avion,@DEPART,@DEST,@TEMPS,@PASSAGERS,@RESULTAT,@PILOTE,@BONUS,@MALUS,@date,@RealFlightTime); ")
#End Region

#Region "REMISE A ZERO et insertion des variables pils et avions"

                    'REMISE A ZERO

                    InitializeComponent()
                    Pilot.Text = ""
                    Comb_AR.Text = ""
                    Comb_DEP.Text = ""
                    Comboheure.Text = "00"
                    Combomin.Text = "00"
                    Clients.Text = ""
                    TextBox3.Text = ""
                    lblElapsed.Text = ""
                    duration.Text = ""
                    ' After a save the aircraft boxes are blanked first and refilled from
                    ' aircraftType and atcmodel further down, ending with the same values as the
                    ' no-save path.
                    txtAircraftType.Text = ""
                    TexModelatc.Text = ""
                    ButtonGO.Text = "VOL"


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
                    txtAircraftType.Text = aircraftType.Value
                    TexModelatc.Text = atcmodel.Value
                    MsgBox("Vol enregistré")
                    ButtonGO.Text = "VOL"

#End Region


                End If
            End If

        End If
    End Sub
#End Region
    '******************* SELECT QUERY  *******************

    Public Sub RefreshGrid2()
        ' RefreshGrid2 and RefreshGrid both fill Form1.DGV_VOL from Access.DBDT, the first with
        ' the PILOTE table and the second with Vols, each sorted by ID; if NoErrors(True) returns
        ' False the grid is left as it was.
        Access.ExecQuery("SELECT * FROM PILOTE ORDER BY ID ASC")
        If NoErrors(True) = False Then Exit Sub
        Form1.DGV_VOL.DataSource = Access.DBDT
    End Sub
    Public Sub RefreshGrid()
        Access.ExecQuery("SELECT * FROM Vols ORDER BY ID ASC")
        If NoErrors(True) = False Then Exit Sub
        Form1.DGV_VOL.DataSource = Access.DBDT
    End Sub

    Private Sub Pilot_Click(sender As Object, e As EventArgs) Handles Pilot.Click
        ' An empty pilot list brings up a hint on where to create pilots and how to refresh the
        ' list; with any entries the click does nothing.
        If Pilot.Items.Count = 0 Then
            MsgBox("Vous pouvez créer et ajouter un pilote dans la section Paramétres" & vbLf & " Puis rafraichir la liste des pilotes")
        Else
            Return

        End If

    End Sub

    ''' <summary>
    ''' Clicking the picture is the list refresh that the hint in Pilot_Click points to.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' The list is emptied before LoadPilots() runs.
        Pilot.Items.Clear()
        Call LoadPilots()
    End Sub
End Class
End Namespace
