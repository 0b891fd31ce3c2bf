Namespace BasicConcepts
    Partial Public Class BC003_ReadingOffsets
        Inherits ctlExample

        'Form remplace la méthode Dispose pour nettoyer la liste des composants.
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

        Private Sub InitializeComponent()
            ' ANNULVOL_Click and Enreg_Click call this again to reset the screen: the timers and controls
            ' of the last call are let go first, so that only the fresh ones run and are shown.
            If Me.components IsNot Nothing Then Me.components.Dispose()
            Me.Controls.Clear()
            Me.components = New System.ComponentModel.Container()
            Me.GroupBox3 = New System.Windows.Forms.GroupBox()
            Me.Label8 = New System.Windows.Forms.Label()
            Me.txtAirspeed = New System.Windows.Forms.TextBox()
            Me.Label9 = New System.Windows.Forms.Label()
            Me.txtVerticalSpeed = New System.Windows.Forms.TextBox()
            Me.Label11 = New System.Windows.Forms.Label()
            Me.altitudeText = New System.Windows.Forms.TextBox()
            Me.Label12 = New System.Windows.Forms.Label()
            Me.txtOnGround = New System.Windows.Forms.TextBox()
            Me.Label21 = New System.Windows.Forms.Label()
            Me.TexParkbrake = New System.Windows.Forms.TextBox()
            Me.Label23 = New System.Windows.Forms.Label()
            Me.textPAUSEFS = New System.Windows.Forms.TextBox()
            Me.label5 = New System.Windows.Forms.Label()
            Me.txtAircraftType = New System.Windows.Forms.TextBox()
            Me.Label24 = New System.Windows.Forms.Label()
            Me.TexModelatc = New System.Windows.Forms.TextBox()
            Me.Label25 = New System.Windows.Forms.Label()
            Me.Texdoorstat = New System.Windows.Forms.TextBox()
            Me.Label26 = New System.Windows.Forms.Label()
            Me.textpush = New System.Windows.Forms.TextBox()
            Me.Label3 = New System.Windows.Forms.Label()
            Me.takeoffText = New System.Windows.Forms.TextBox()
            Me.Label36 = New System.Windows.Forms.Label()
            Me.textcrash = New System.Windows.Forms.TextBox()
            Me.Label37 = New System.Windows.Forms.Label()
            Me.textspoiler = New System.Windows.Forms.TextBox()
            Me.Label10 = New System.Windows.Forms.Label()
            Me.textapproach = New System.Windows.Forms.TextBox()
            Me.Label54 = New System.Windows.Forms.Label()
            Me.Textweather = New System.Windows.Forms.TextBox()
            Me.Label51 = New System.Windows.Forms.Label()
            Me.Texturbulence = New System.Windows.Forms.TextBox()
            Me.Label15 = New System.Windows.Forms.Label()
            Me.VSText = New System.Windows.Forms.TextBox()
            Me.GroupBox4 = New System.Windows.Forms.GroupBox()
            Me.newvol = New System.Windows.Forms.Button()
            Me.ANNULVOL = New System.Windows.Forms.Button()
            Me.capPilot = New System.Windows.Forms.Label()
            Me.Pilot = New System.Windows.Forms.ComboBox()
            Me.PictureBox1 = New System.Windows.Forms.PictureBox()
            Me.capNVol = New System.Windows.Forms.Label()
            Me.NVol = New System.Windows.Forms.TextBox()
            Me.capDep = New System.Windows.Forms.Label()
            Me.Comb_DEP = New System.Windows.Forms.ComboBox()
            Me.capAr = New System.Windows.Forms.Label()
            Me.Comb_AR = New System.Windows.Forms.ComboBox()
            Me.capClients = New System.Windows.Forms.Label()
            Me.Clients = New System.Windows.Forms.TextBox()
            Me.capDuree = New System.Windows.Forms.Label()
            Me.Comboheure = New System.Windows.Forms.ComboBox()
            Me.Combomin = New System.Windows.Forms.ComboBox()
            Me.duration = New System.Windows.Forms.TextBox()
            Me.ButtonGO = New System.Windows.Forms.Button()
            Me.capElapsed = New System.Windows.Forms.Label()
            Me.lblElapsed = New System.Windows.Forms.Label()
            Me.capRemaining = New System.Windows.Forms.Label()
            Me.TextBox3 = New System.Windows.Forms.TextBox()
            Me.stoppe = New System.Windows.Forms.Button()
            Me.btnStart = New System.Windows.Forms.Button()
            Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
            Me.Enreg = New System.Windows.Forms.Button()
            Me.capDate = New System.Windows.Forms.Label()
            Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
            Me.GroupBox10 = New System.Windows.Forms.GroupBox()
            Me.RadioButton5 = New System.Windows.Forms.RadioButton()
            Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
            Me.Label47 = New System.Windows.Forms.Label()
            Me.RadioButton6 = New System.Windows.Forms.RadioButton()
            Me.ProgressBar3 = New System.Windows.Forms.ProgressBar()
            Me.Label48 = New System.Windows.Forms.Label()
            Me.RadioButton7 = New System.Windows.Forms.RadioButton()
            Me.ProgressBar4 = New System.Windows.Forms.ProgressBar()
            Me.Label49 = New System.Windows.Forms.Label()
            Me.Label45 = New System.Windows.Forms.Label()
            Me.Label1 = New System.Windows.Forms.Label()
            Me.Label6 = New System.Windows.Forms.Label()
            Me.Label13 = New System.Windows.Forms.Label()
            Me.LabelTot = New System.Windows.Forms.Label()
            Me.capGrid = New System.Windows.Forms.Label()
            Me.dataGridView2 = New System.Windows.Forms.DataGridView()
            Me.capOACI = New System.Windows.Forms.Label()
            Me.OACI = New System.Windows.Forms.TextBox()
            Me.capBonus = New System.Windows.Forms.Label()
            Me.bon = New System.Windows.Forms.TextBox()
            Me.capMalus = New System.Windows.Forms.Label()
            Me.mal = New System.Windows.Forms.TextBox()
            Me.Button1 = New System.Windows.Forms.Button()
            Me.Button4 = New System.Windows.Forms.Button()
            Me.speedText = New System.Windows.Forms.TextBox()
            Me.Texttem = New System.Windows.Forms.TextBox()
            Me.TextBoxpbrake = New System.Windows.Forms.TextBox()
            Me.TextBoxspolier = New System.Windows.Forms.TextBox()
            Me.TextBoxtrain = New System.Windows.Forms.TextBox()
            Me.ListBox1 = New System.Windows.Forms.ListBox()
            Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
            Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
            Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
            Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
            Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
            Me.GroupBox3.SuspendLayout()
            Me.GroupBox4.SuspendLayout()
            Me.GroupBox10.SuspendLayout()
            CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'GroupBox3
            '
            Me.GroupBox3.Controls.Add(Me.Label8)
            Me.GroupBox3.Controls.Add(Me.txtAirspeed)
            Me.GroupBox3.Controls.Add(Me.Label9)
            Me.GroupBox3.Controls.Add(Me.txtVerticalSpeed)
            Me.GroupBox3.Controls.Add(Me.Label11)
            Me.GroupBox3.Controls.Add(Me.altitudeText)
            Me.GroupBox3.Controls.Add(Me.Label12)
            Me.GroupBox3.Controls.Add(Me.txtOnGround)
            Me.GroupBox3.Controls.Add(Me.Label21)
            Me.GroupBox3.Controls.Add(Me.TexParkbrake)
            Me.GroupBox3.Controls.Add(Me.Label23)
            Me.GroupBox3.Controls.Add(Me.textPAUSEFS)
            Me.GroupBox3.Controls.Add(Me.label5)
            Me.GroupBox3.Controls.Add(Me.txtAircraftType)
            Me.GroupBox3.Controls.Add(Me.Label24)
            Me.GroupBox3.Controls.Add(Me.TexModelatc)
            Me.GroupBox3.Controls.Add(Me.Label25)
            Me.GroupBox3.Controls.Add(Me.Texdoorstat)
            Me.GroupBox3.Controls.Add(Me.Label26)
            Me.GroupBox3.Controls.Add(Me.textpush)
            Me.GroupBox3.Controls.Add(Me.Label3)
            Me.GroupBox3.Controls.Add(Me.takeoffText)
            Me.GroupBox3.Controls.Add(Me.Label36)
            Me.GroupBox3.Controls.Add(Me.textcrash)
            Me.GroupBox3.Controls.Add(Me.Label37)
            Me.GroupBox3.Controls.Add(Me.textspoiler)
            Me.GroupBox3.Controls.Add(Me.Label10)
            Me.GroupBox3.Controls.Add(Me.textapproach)
            Me.GroupBox3.Controls.Add(Me.Label54)
            Me.GroupBox3.Controls.Add(Me.Textweather)
            Me.GroupBox3.Controls.Add(Me.Label51)
            Me.GroupBox3.Controls.Add(Me.Texturbulence)
            Me.GroupBox3.Controls.Add(Me.Label15)
            Me.GroupBox3.Controls.Add(Me.VSText)
            Me.GroupBox3.Location = New System.Drawing.Point(5, 5)
            Me.GroupBox3.Name = "GroupBox3"
            Me.GroupBox3.Size = New System.Drawing.Size(250, 455)
            Me.GroupBox3.TabIndex = 0
            Me.GroupBox3.Text = "Avion"
            '
            'Label8
            '
            Me.Label8.Location = New System.Drawing.Point(8, 25)
            Me.Label8.Name = "Label8"
            Me.Label8.Size = New System.Drawing.Size(125, 15)
            Me.Label8.TabIndex = 1
            Me.Label8.Text = "Vitesse (kts)"
            '
            'txtAirspeed
            '
            Me.txtAirspeed.ReadOnly = True
            Me.txtAirspeed.Location = New System.Drawing.Point(135, 22)
            Me.txtAirspeed.Name = "txtAirspeed"
            Me.txtAirspeed.Size = New System.Drawing.Size(105, 20)
            Me.txtAirspeed.TabIndex = 2
            '
            'Label9
            '
            Me.Label9.Location = New System.Drawing.Point(8, 50)
            Me.Label9.Name = "Label9"
            Me.Label9.Size = New System.Drawing.Size(125, 15)
            Me.Label9.TabIndex = 3
            Me.Label9.Text = "Vitesse verticale (ft/min)"
            '
            'txtVerticalSpeed
            '
            Me.txtVerticalSpeed.ReadOnly = True
            Me.txtVerticalSpeed.Location = New System.Drawing.Point(135, 47)
            Me.txtVerticalSpeed.Name = "txtVerticalSpeed"
            Me.txtVerticalSpeed.Size = New System.Drawing.Size(105, 20)
            Me.txtVerticalSpeed.TabIndex = 4
            '
            'Label11
            '
            Me.Label11.Location = New System.Drawing.Point(8, 75)
            Me.Label11.Name = "Label11"
            Me.Label11.Size = New System.Drawing.Size(125, 15)
            Me.Label11.TabIndex = 5
            Me.Label11.Text = "Altitude (ft)"
            '
            'altitudeText
            '
            Me.altitudeText.ReadOnly = True
            Me.altitudeText.Location = New System.Drawing.Point(135, 72)
            Me.altitudeText.Name = "altitudeText"
            Me.altitudeText.Size = New System.Drawing.Size(105, 20)
            Me.altitudeText.TabIndex = 6
            '
            'Label12
            '
            Me.Label12.Location = New System.Drawing.Point(8, 100)
            Me.Label12.Name = "Label12"
            Me.Label12.Size = New System.Drawing.Size(125, 15)
            Me.Label12.TabIndex = 7
            Me.Label12.Text = "Au sol"
            '
            'txtOnGround
            '
            Me.txtOnGround.ReadOnly = True
            Me.txtOnGround.Location = New System.Drawing.Point(135, 97)
            Me.txtOnGround.Name = "txtOnGround"
            Me.txtOnGround.Size = New System.Drawing.Size(105, 20)
            Me.txtOnGround.TabIndex = 8
            '
            'Label21
            '
            Me.Label21.Location = New System.Drawing.Point(8, 125)
            Me.Label21.Name = "Label21"
            Me.Label21.Size = New System.Drawing.Size(125, 15)
            Me.Label21.TabIndex = 9
            Me.Label21.Text = "Frein de parking"
            '
            'TexParkbrake
            '
            Me.TexParkbrake.ReadOnly = True
            Me.TexParkbrake.Location = New System.Drawing.Point(135, 122)
            Me.TexParkbrake.Name = "TexParkbrake"
            Me.TexParkbrake.Size = New System.Drawing.Size(105, 20)
            Me.TexParkbrake.TabIndex = 10
            '
            'Label23
            '
            Me.Label23.Location = New System.Drawing.Point(8, 150)
            Me.Label23.Name = "Label23"
            Me.Label23.Size = New System.Drawing.Size(125, 15)
            Me.Label23.TabIndex = 11
            Me.Label23.Text = "Pause"
            '
            'textPAUSEFS
            '
            Me.textPAUSEFS.ReadOnly = True
            Me.textPAUSEFS.Location = New System.Drawing.Point(135, 147)
            Me.textPAUSEFS.Name = "textPAUSEFS"
            Me.textPAUSEFS.Size = New System.Drawing.Size(105, 20)
            Me.textPAUSEFS.TabIndex = 12
            '
            'label5
            '
            Me.label5.Location = New System.Drawing.Point(8, 175)
            Me.label5.Name = "label5"
            Me.label5.Size = New System.Drawing.Size(125, 15)
            Me.label5.TabIndex = 13
            Me.label5.Text = "Type d'avion"
            '
            'txtAircraftType
            '
            Me.txtAircraftType.ReadOnly = True
            Me.txtAircraftType.Location = New System.Drawing.Point(135, 172)
            Me.txtAircraftType.Name = "txtAircraftType"
            Me.txtAircraftType.Size = New System.Drawing.Size(105, 20)
            Me.txtAircraftType.TabIndex = 14
            '
            'Label24
            '
            Me.Label24.Location = New System.Drawing.Point(8, 200)
            Me.Label24.Name = "Label24"
            Me.Label24.Size = New System.Drawing.Size(125, 15)
            Me.Label24.TabIndex = 15
            Me.Label24.Text = "Modèle ATC"
            '
            'TexModelatc
            '
            Me.TexModelatc.ReadOnly = True
            Me.TexModelatc.Location = New System.Drawing.Point(135, 197)
            Me.TexModelatc.Name = "TexModelatc"
            Me.TexModelatc.Size = New System.Drawing.Size(105, 20)
            Me.TexModelatc.TabIndex = 16
            '
            'Label25
            '
            Me.Label25.Location = New System.Drawing.Point(8, 225)
            Me.Label25.Name = "Label25"
            Me.Label25.Size = New System.Drawing.Size(125, 15)
            Me.Label25.TabIndex = 17
            Me.Label25.Text = "Portes"
            '
            'Texdoorstat
            '
            Me.Texdoorstat.ReadOnly = True
            Me.Texdoorstat.Location = New System.Drawing.Point(135, 222)
            Me.Texdoorstat.Name = "Texdoorstat"
            Me.Texdoorstat.Size = New System.Drawing.Size(105, 20)
            Me.Texdoorstat.TabIndex = 18
            '
            'Label26
            '
            Me.Label26.Location = New System.Drawing.Point(8, 250)
            Me.Label26.Name = "Label26"
            Me.Label26.Size = New System.Drawing.Size(125, 15)
            Me.Label26.TabIndex = 19
            Me.Label26.Text = "Pushback"
            '
            'textpush
            '
            Me.textpush.ReadOnly = True
            Me.textpush.Location = New System.Drawing.Point(135, 247)
            Me.textpush.Name = "textpush"
            Me.textpush.Size = New System.Drawing.Size(105, 20)
            Me.textpush.TabIndex = 20
            '
            'Label3
            '
            Me.Label3.Location = New System.Drawing.Point(8, 275)
            Me.Label3.Name = "Label3"
            Me.Label3.Size = New System.Drawing.Size(125, 15)
            Me.Label3.TabIndex = 21
            Me.Label3.Text = "Décollage"
            '
            'takeoffText
            '
            Me.takeoffText.ReadOnly = True
            Me.takeoffText.Location = New System.Drawing.Point(135, 272)
            Me.takeoffText.Name = "takeoffText"
            Me.takeoffText.Size = New System.Drawing.Size(105, 20)
            Me.takeoffText.TabIndex = 22
            '
            'Label36
            '
            Me.Label36.Location = New System.Drawing.Point(8, 300)
            Me.Label36.Name = "Label36"
            Me.Label36.Size = New System.Drawing.Size(125, 15)
            Me.Label36.TabIndex = 23
            Me.Label36.Text = "Crash"
            '
            'textcrash
            '
            Me.textcrash.ReadOnly = True
            Me.textcrash.Location = New System.Drawing.Point(135, 297)
            Me.textcrash.Name = "textcrash"
            Me.textcrash.Size = New System.Drawing.Size(105, 20)
            Me.textcrash.TabIndex = 24
            '
            'Label37
            '
            Me.Label37.Location = New System.Drawing.Point(8, 325)
            Me.Label37.Name = "Label37"
            Me.Label37.Size = New System.Drawing.Size(125, 15)
            Me.Label37.TabIndex = 25
            Me.Label37.Text = "Spoilers"
            '
            'textspoiler
            '
            Me.textspoiler.ReadOnly = True
            Me.textspoiler.Location = New System.Drawing.Point(135, 322)
            Me.textspoiler.Name = "textspoiler"
            Me.textspoiler.Size = New System.Drawing.Size(105, 20)
            Me.textspoiler.TabIndex = 26
            '
            'Label10
            '
            Me.Label10.Location = New System.Drawing.Point(8, 350)
            Me.Label10.Name = "Label10"
            Me.Label10.Size = New System.Drawing.Size(125, 15)
            Me.Label10.TabIndex = 27
            Me.Label10.Text = "Approche"
            '
            'textapproach
            '
            Me.textapproach.ReadOnly = True
            Me.textapproach.Location = New System.Drawing.Point(135, 347)
            Me.textapproach.Name = "textapproach"
            Me.textapproach.Size = New System.Drawing.Size(105, 20)
            Me.textapproach.TabIndex = 28
            '
            'Label54
            '
            Me.Label54.Location = New System.Drawing.Point(8, 375)
            Me.Label54.Name = "Label54"
            Me.Label54.Size = New System.Drawing.Size(125, 15)
            Me.Label54.TabIndex = 29
            Me.Label54.Text = "Météo"
            '
            'Textweather
            '
            Me.Textweather.ReadOnly = True
            Me.Textweather.Location = New System.Drawing.Point(135, 372)
            Me.Textweather.Name = "Textweather"
            Me.Textweather.Size = New System.Drawing.Size(105, 20)
            Me.Textweather.TabIndex = 30
            '
            'Label51
            '
            Me.Label51.Location = New System.Drawing.Point(8, 400)
            Me.Label51.Name = "Label51"
            Me.Label51.Size = New System.Drawing.Size(125, 15)
            Me.Label51.TabIndex = 31
            Me.Label51.Text = "Turbulences"
            '
            'Texturbulence
            '
            Me.Texturbulence.ReadOnly = True
            Me.Texturbulence.Location = New System.Drawing.Point(135, 397)
            Me.Texturbulence.Name = "Texturbulence"
            Me.Texturbulence.Size = New System.Drawing.Size(105, 20)
            Me.Texturbulence.TabIndex = 32
            '
            'Label15
            '
            Me.Label15.Location = New System.Drawing.Point(8, 425)
            Me.Label15.Name = "Label15"
            Me.Label15.Size = New System.Drawing.Size(125, 15)
            Me.Label15.TabIndex = 33
            Me.Label15.Text = "Vs au toucher (ft/min)"
            '
            'VSText
            '
            Me.VSText.ReadOnly = True
            Me.VSText.Location = New System.Drawing.Point(135, 422)
            Me.VSText.Name = "VSText"
            Me.VSText.Size = New System.Drawing.Size(105, 20)
            Me.VSText.TabIndex = 34
            '
            'GroupBox4
            '
            Me.GroupBox4.Controls.Add(Me.newvol)
            Me.GroupBox4.Controls.Add(Me.ANNULVOL)
            Me.GroupBox4.Controls.Add(Me.capPilot)
            Me.GroupBox4.Controls.Add(Me.Pilot)
            Me.GroupBox4.Controls.Add(Me.PictureBox1)
            Me.GroupBox4.Controls.Add(Me.capNVol)
            Me.GroupBox4.Controls.Add(Me.NVol)
            Me.GroupBox4.Controls.Add(Me.capDep)
            Me.GroupBox4.Controls.Add(Me.Comb_DEP)
            Me.GroupBox4.Controls.Add(Me.capAr)
            Me.GroupBox4.Controls.Add(Me.Comb_AR)
            Me.GroupBox4.Controls.Add(Me.capClients)
            Me.GroupBox4.Controls.Add(Me.Clients)
            Me.GroupBox4.Controls.Add(Me.capDuree)
            Me.GroupBox4.Controls.Add(Me.Comboheure)
            Me.GroupBox4.Controls.Add(Me.Combomin)
            Me.GroupBox4.Controls.Add(Me.duration)
            Me.GroupBox4.Controls.Add(Me.ButtonGO)
            Me.GroupBox4.Controls.Add(Me.capElapsed)
            Me.GroupBox4.Controls.Add(Me.lblElapsed)
            Me.GroupBox4.Controls.Add(Me.capRemaining)
            Me.GroupBox4.Controls.Add(Me.TextBox3)
            Me.GroupBox4.Controls.Add(Me.stoppe)
            Me.GroupBox4.Controls.Add(Me.btnStart)
            Me.GroupBox4.Controls.Add(Me.ProgressBar1)
            Me.GroupBox4.Controls.Add(Me.Enreg)
            Me.GroupBox4.Controls.Add(Me.capDate)
            Me.GroupBox4.Controls.Add(Me.DateTimePicker1)
            Me.GroupBox4.Location = New System.Drawing.Point(260, 5)
            Me.GroupBox4.Name = "GroupBox4"
            Me.GroupBox4.Size = New System.Drawing.Size(270, 455)
            Me.GroupBox4.TabIndex = 35
            Me.GroupBox4.Text = "Plan de vol"
            '
            'newvol
            '
            Me.newvol.Location = New System.Drawing.Point(10, 20)
            Me.newvol.Name = "newvol"
            Me.newvol.Size = New System.Drawing.Size(120, 30)
            Me.newvol.TabIndex = 36
            Me.newvol.Text = "NOUVEAU VOL"
            Me.newvol.UseVisualStyleBackColor = True
            '
            'ANNULVOL
            '
            Me.ANNULVOL.Location = New System.Drawing.Point(140, 20)
            Me.ANNULVOL.Name = "ANNULVOL"
            Me.ANNULVOL.Size = New System.Drawing.Size(120, 30)
            Me.ANNULVOL.TabIndex = 37
            Me.ANNULVOL.Text = "ANNULER"
            Me.ANNULVOL.UseVisualStyleBackColor = True
            '
            'capPilot
            '
            Me.capPilot.Location = New System.Drawing.Point(10, 63)
            Me.capPilot.Name = "capPilot"
            Me.capPilot.Size = New System.Drawing.Size(98, 15)
            Me.capPilot.TabIndex = 38
            Me.capPilot.Text = "Pilote"
            '
            'Pilot
            '
            Me.Pilot.Location = New System.Drawing.Point(110, 60)
            Me.Pilot.Name = "Pilot"
            Me.Pilot.Size = New System.Drawing.Size(120, 21)
            Me.Pilot.TabIndex = 39
            AddHandler Me.Pilot.KeyPress, AddressOf Me.Pilot_KeyPress
            '
            'PictureBox1
            '
            Me.PictureBox1.Image = System.Drawing.SystemIcons.Information.ToBitmap()
            Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
            Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
            Me.PictureBox1.Location = New System.Drawing.Point(236, 60)
            Me.PictureBox1.Name = "PictureBox1"
            Me.PictureBox1.Size = New System.Drawing.Size(24, 21)
            Me.PictureBox1.TabIndex = 40
            Me.ToolTip1.SetToolTip(Me.PictureBox1, "Recharger la liste des pilotes")
            '
            'capNVol
            '
            Me.capNVol.Location = New System.Drawing.Point(10, 90)
            Me.capNVol.Name = "capNVol"
            Me.capNVol.Size = New System.Drawing.Size(98, 15)
            Me.capNVol.TabIndex = 41
            Me.capNVol.Text = "N° de vol"
            '
            'NVol
            '
            Me.NVol.Location = New System.Drawing.Point(110, 87)
            Me.NVol.Name = "NVol"
            Me.NVol.Size = New System.Drawing.Size(150, 21)
            Me.NVol.TabIndex = 42
            '
            'capDep
            '
            Me.capDep.Location = New System.Drawing.Point(10, 117)
            Me.capDep.Name = "capDep"
            Me.capDep.Size = New System.Drawing.Size(98, 15)
            Me.capDep.TabIndex = 43
            Me.capDep.Text = "Départ"
            '
            'Comb_DEP
            '
            Me.Comb_DEP.Location = New System.Drawing.Point(110, 114)
            Me.Comb_DEP.Name = "Comb_DEP"
            Me.Comb_DEP.Size = New System.Drawing.Size(150, 21)
            Me.Comb_DEP.TabIndex = 44
            '
            'capAr
            '
            Me.capAr.Location = New System.Drawing.Point(10, 144)
            Me.capAr.Name = "capAr"
            Me.capAr.Size = New System.Drawing.Size(98, 15)
            Me.capAr.TabIndex = 45
            Me.capAr.Text = "Destination"
            '
            'Comb_AR
            '
            Me.Comb_AR.Location = New System.Drawing.Point(110, 141)
            Me.Comb_AR.Name = "Comb_AR"
            Me.Comb_AR.Size = New System.Drawing.Size(150, 21)
            Me.Comb_AR.TabIndex = 46
            '
            'capClients
            '
            Me.capClients.Location = New System.Drawing.Point(10, 171)
            Me.capClients.Name = "capClients"
            Me.capClients.Size = New System.Drawing.Size(98, 15)
            Me.capClients.TabIndex = 47
            Me.capClients.Text = "Passagers"
            '
            'Clients
            '
            Me.Clients.Location = New System.Drawing.Point(110, 168)
            Me.Clients.Name = "Clients"
            Me.Clients.Size = New System.Drawing.Size(150, 21)
            Me.Clients.TabIndex = 48
            '
            'capDuree
            '
            Me.capDuree.Location = New System.Drawing.Point(10, 198)
            Me.capDuree.Name = "capDuree"
            Me.capDuree.Size = New System.Drawing.Size(98, 15)
            Me.capDuree.TabIndex = 49
            Me.capDuree.Text = "Durée (h : min)"
            '
            'Comboheure
            '
            Me.Comboheure.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
            Me.Comboheure.Location = New System.Drawing.Point(110, 195)
            Me.Comboheure.Name = "Comboheure"
            Me.Comboheure.Size = New System.Drawing.Size(48, 21)
            Me.Comboheure.TabIndex = 50
            '
            'Combomin
            '
            Me.Combomin.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
            Me.Combomin.Location = New System.Drawing.Point(162, 195)
            Me.Combomin.Name = "Combomin"
            Me.Combomin.Size = New System.Drawing.Size(48, 21)
            Me.Combomin.TabIndex = 51
            '
            'duration
            '
            Me.duration.Location = New System.Drawing.Point(214, 195)
            Me.duration.Name = "duration"
            Me.duration.Size = New System.Drawing.Size(46, 20)
            Me.duration.TabIndex = 52
            '
            'ButtonGO
            '
            Me.ButtonGO.Location = New System.Drawing.Point(10, 225)
            Me.ButtonGO.Name = "ButtonGO"
            Me.ButtonGO.Size = New System.Drawing.Size(250, 30)
            Me.ButtonGO.TabIndex = 53
            Me.ButtonGO.Text = "VOL"
            Me.ButtonGO.UseVisualStyleBackColor = True
            '
            'capElapsed
            '
            Me.capElapsed.Location = New System.Drawing.Point(10, 268)
            Me.capElapsed.Name = "capElapsed"
            Me.capElapsed.Size = New System.Drawing.Size(98, 15)
            Me.capElapsed.TabIndex = 54
            Me.capElapsed.Text = "Temps écoulé"
            '
            'lblElapsed
            '
            Me.lblElapsed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lblElapsed.Location = New System.Drawing.Point(110, 265)
            Me.lblElapsed.Name = "lblElapsed"
            Me.lblElapsed.Size = New System.Drawing.Size(150, 20)
            Me.lblElapsed.TabIndex = 55
            Me.lblElapsed.Text = "00:00:00"
            '
            'capRemaining
            '
            Me.capRemaining.Location = New System.Drawing.Point(10, 295)
            Me.capRemaining.Name = "capRemaining"
            Me.capRemaining.Size = New System.Drawing.Size(98, 15)
            Me.capRemaining.TabIndex = 56
            Me.capRemaining.Text = "Temps restant"
            '
            'TextBox3
            '
            Me.TextBox3.ReadOnly = True
            Me.TextBox3.Location = New System.Drawing.Point(110, 292)
            Me.TextBox3.Name = "TextBox3"
            Me.TextBox3.Size = New System.Drawing.Size(150, 21)
            Me.TextBox3.TabIndex = 57
            '
            'stoppe
            '
            Me.stoppe.Enabled = False
            Me.stoppe.Location = New System.Drawing.Point(10, 320)
            Me.stoppe.Name = "stoppe"
            Me.stoppe.Size = New System.Drawing.Size(120, 28)
            Me.stoppe.TabIndex = 58
            Me.stoppe.Text = "Pause"
            Me.stoppe.UseVisualStyleBackColor = True
            '
            'btnStart
            '
            Me.btnStart.Visible = False
            Me.btnStart.Location = New System.Drawing.Point(140, 320)
            Me.btnStart.Name = "btnStart"
            Me.btnStart.Size = New System.Drawing.Size(120, 28)
            Me.btnStart.TabIndex = 59
            Me.btnStart.Text = "Start"
            Me.btnStart.UseVisualStyleBackColor = True
            '
            'ProgressBar1
            '
            Me.ProgressBar1.Location = New System.Drawing.Point(10, 355)
            Me.ProgressBar1.Name = "ProgressBar1"
            Me.ProgressBar1.Size = New System.Drawing.Size(250, 18)
            Me.ProgressBar1.TabIndex = 60
            '
            'Enreg
            '
            Me.Enreg.Location = New System.Drawing.Point(10, 380)
            Me.Enreg.Name = "Enreg"
            Me.Enreg.Size = New System.Drawing.Size(250, 30)
            Me.Enreg.TabIndex = 61
            Me.Enreg.Text = "TERMINER LE VOL"
            Me.Enreg.UseVisualStyleBackColor = True
            '
            'capDate
            '
            Me.capDate.Location = New System.Drawing.Point(10, 423)
            Me.capDate.Name = "capDate"
            Me.capDate.Size = New System.Drawing.Size(98, 15)
            Me.capDate.TabIndex = 62
            Me.capDate.Text = "Date du vol"
            '
            'DateTimePicker1
            '
            Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
            Me.DateTimePicker1.Location = New System.Drawing.Point(110, 420)
            Me.DateTimePicker1.Name = "DateTimePicker1"
            Me.DateTimePicker1.Size = New System.Drawing.Size(150, 21)
            Me.DateTimePicker1.TabIndex = 63
            '
            'GroupBox10
            '
            Me.GroupBox10.Controls.Add(Me.RadioButton5)
            Me.GroupBox10.Controls.Add(Me.ProgressBar2)
            Me.GroupBox10.Controls.Add(Me.Label47)
            Me.GroupBox10.Controls.Add(Me.RadioButton6)
            Me.GroupBox10.Controls.Add(Me.ProgressBar3)
            Me.GroupBox10.Controls.Add(Me.Label48)
            Me.GroupBox10.Controls.Add(Me.RadioButton7)
            Me.GroupBox10.Controls.Add(Me.ProgressBar4)
            Me.GroupBox10.Controls.Add(Me.Label49)
            Me.GroupBox10.Controls.Add(Me.Label45)
            Me.GroupBox10.Controls.Add(Me.Label1)
            Me.GroupBox10.Controls.Add(Me.Label6)
            Me.GroupBox10.Controls.Add(Me.Label13)
            Me.GroupBox10.Controls.Add(Me.LabelTot)
            Me.GroupBox10.Location = New System.Drawing.Point(535, 5)
            Me.GroupBox10.Name = "GroupBox10"
            Me.GroupBox10.Size = New System.Drawing.Size(250, 455)
            Me.GroupBox10.TabIndex = 64
            Me.GroupBox10.Text = "Service en cabine"
            '
            'RadioButton5
            '
            Me.RadioButton5.Location = New System.Drawing.Point(10, 20)
            Me.RadioButton5.Name = "RadioButton5"
            Me.RadioButton5.Size = New System.Drawing.Size(230, 20)
            Me.RadioButton5.TabIndex = 65
            Me.RadioButton5.Text = "Boissons"
            Me.RadioButton5.UseVisualStyleBackColor = True
            '
            'ProgressBar2
            '
            Me.ProgressBar2.Location = New System.Drawing.Point(10, 42)
            Me.ProgressBar2.Name = "ProgressBar2"
            Me.ProgressBar2.Size = New System.Drawing.Size(230, 15)
            Me.ProgressBar2.TabIndex = 66
            '
            'Label47
            '
            Me.Label47.Location = New System.Drawing.Point(10, 60)
            Me.Label47.Name = "Label47"
            Me.Label47.Size = New System.Drawing.Size(230, 15)
            Me.Label47.TabIndex = 67
            Me.Label47.Text = ""
            '
            'RadioButton6
            '
            Me.RadioButton6.Location = New System.Drawing.Point(10, 85)
            Me.RadioButton6.Name = "RadioButton6"
            Me.RadioButton6.Size = New System.Drawing.Size(230, 20)
            Me.RadioButton6.TabIndex = 68
            Me.RadioButton6.Text = "Sandwichs"
            Me.RadioButton6.UseVisualStyleBackColor = True
            '
            'ProgressBar3
            '
            Me.ProgressBar3.Location = New System.Drawing.Point(10, 107)
            Me.ProgressBar3.Name = "ProgressBar3"
            Me.ProgressBar3.Size = New System.Drawing.Size(230, 15)
            Me.ProgressBar3.TabIndex = 69
            '
            'Label48
            '
            Me.Label48.Location = New System.Drawing.Point(10, 125)
            Me.Label48.Name = "Label48"
            Me.Label48.Size = New System.Drawing.Size(230, 15)
            Me.Label48.TabIndex = 70
            Me.Label48.Text = ""
            '
            'RadioButton7
            '
            Me.RadioButton7.Location = New System.Drawing.Point(10, 150)
            Me.RadioButton7.Name = "RadioButton7"
            Me.RadioButton7.Size = New System.Drawing.Size(230, 20)
            Me.RadioButton7.TabIndex = 71
            Me.RadioButton7.Text = "Repas"
            Me.RadioButton7.UseVisualStyleBackColor = True
            '
            'ProgressBar4
            '
            Me.ProgressBar4.Location = New System.Drawing.Point(10, 172)
            Me.ProgressBar4.Name = "ProgressBar4"
            Me.ProgressBar4.Size = New System.Drawing.Size(230, 15)
            Me.ProgressBar4.TabIndex = 72
            '
            'Label49
            '
            Me.Label49.Location = New System.Drawing.Point(10, 190)
            Me.Label49.Name = "Label49"
            Me.Label49.Size = New System.Drawing.Size(230, 15)
            Me.Label49.TabIndex = 73
            Me.Label49.Text = ""
            '
            'Label45
            '
            Me.Label45.Location = New System.Drawing.Point(10, 215)
            Me.Label45.Name = "Label45"
            Me.Label45.Size = New System.Drawing.Size(230, 28)
            Me.Label45.TabIndex = 74
            Me.Label45.Text = " "
            '
            'Label1
            '
            Me.Label1.Location = New System.Drawing.Point(10, 245)
            Me.Label1.Name = "Label1"
            Me.Label1.Size = New System.Drawing.Size(230, 28)
            Me.Label1.TabIndex = 75
            Me.Label1.Text = " "
            '
            'Label6
            '
            Me.Label6.Location = New System.Drawing.Point(10, 275)
            Me.Label6.Name = "Label6"
            Me.Label6.Size = New System.Drawing.Size(230, 28)
            Me.Label6.TabIndex = 76
            Me.Label6.Text = " "
            '
            'Label13
            '
            Me.Label13.Location = New System.Drawing.Point(10, 305)
            Me.Label13.Name = "Label13"
            Me.Label13.Size = New System.Drawing.Size(230, 28)
            Me.Label13.TabIndex = 77
            Me.Label13.Text = " "
            '
            'LabelTot
            '
            Me.LabelTot.Location = New System.Drawing.Point(10, 335)
            Me.LabelTot.Name = "LabelTot"
            Me.LabelTot.Size = New System.Drawing.Size(230, 112)
            Me.LabelTot.TabIndex = 78
            Me.LabelTot.Text = ""
            '
            'capGrid
            '
            Me.capGrid.Location = New System.Drawing.Point(5, 468)
            Me.capGrid.Name = "capGrid"
            Me.capGrid.Size = New System.Drawing.Size(250, 15)
            Me.capGrid.TabIndex = 79
            Me.capGrid.Text = "Aéroports à moins de 5 NM"
            '
            'dataGridView2
            '
            Me.dataGridView2.AllowUserToAddRows = False
            Me.dataGridView2.ReadOnly = True
            Me.dataGridView2.RowHeadersVisible = False
            Me.dataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
            Me.dataGridView2.Location = New System.Drawing.Point(5, 485)
            Me.dataGridView2.Name = "dataGridView2"
            Me.dataGridView2.Size = New System.Drawing.Size(250, 120)
            Me.dataGridView2.TabIndex = 80
            '
            'capOACI
            '
            Me.capOACI.Location = New System.Drawing.Point(265, 471)
            Me.capOACI.Name = "capOACI"
            Me.capOACI.Size = New System.Drawing.Size(130, 15)
            Me.capOACI.TabIndex = 81
            Me.capOACI.Text = "Aéroport le plus proche"
            '
            'OACI
            '
            Me.OACI.ReadOnly = True
            Me.OACI.Location = New System.Drawing.Point(400, 468)
            Me.OACI.Name = "OACI"
            Me.OACI.Size = New System.Drawing.Size(130, 20)
            Me.OACI.TabIndex = 82
            '
            'capBonus
            '
            Me.capBonus.Location = New System.Drawing.Point(265, 498)
            Me.capBonus.Name = "capBonus"
            Me.capBonus.Size = New System.Drawing.Size(130, 15)
            Me.capBonus.TabIndex = 83
            Me.capBonus.Text = "Bonus"
            '
            'bon
            '
            Me.bon.ReadOnly = True
            Me.bon.Location = New System.Drawing.Point(400, 495)
            Me.bon.Name = "bon"
            Me.bon.Size = New System.Drawing.Size(130, 20)
            Me.bon.TabIndex = 84
            '
            'capMalus
            '
            Me.capMalus.Location = New System.Drawing.Point(265, 525)
            Me.capMalus.Name = "capMalus"
            Me.capMalus.Size = New System.Drawing.Size(130, 15)
            Me.capMalus.TabIndex = 85
            Me.capMalus.Text = "Pénalités"
            '
            'mal
            '
            Me.mal.ReadOnly = True
            Me.mal.Location = New System.Drawing.Point(400, 522)
            Me.mal.Name = "mal"
            Me.mal.Size = New System.Drawing.Size(130, 20)
            Me.mal.TabIndex = 86
            '
            'Button1
            '
            Me.Button1.Location = New System.Drawing.Point(540, 468)
            Me.Button1.Name = "Button1"
            Me.Button1.Size = New System.Drawing.Size(120, 30)
            Me.Button1.TabIndex = 87
            Me.Button1.Text = "Carnet de vol"
            Me.Button1.UseVisualStyleBackColor = True
            '
            'Button4
            '
            Me.Button4.Location = New System.Drawing.Point(665, 468)
            Me.Button4.Name = "Button4"
            Me.Button4.Size = New System.Drawing.Size(120, 30)
            Me.Button4.TabIndex = 88
            Me.Button4.Text = "Quitter"
            Me.Button4.UseVisualStyleBackColor = True
            '
            'speedText
            '
            Me.speedText.Visible = False
            Me.speedText.Location = New System.Drawing.Point(0, 0)
            Me.speedText.Name = "speedText"
            Me.speedText.Size = New System.Drawing.Size(10, 20)
            Me.speedText.TabIndex = 89
            Me.speedText.Text = "0"
            '
            'Texttem
            '
            Me.Texttem.Visible = False
            Me.Texttem.Location = New System.Drawing.Point(0, 0)
            Me.Texttem.Name = "Texttem"
            Me.Texttem.Size = New System.Drawing.Size(10, 20)
            Me.Texttem.TabIndex = 90
            '
            'TextBoxpbrake
            '
            Me.TextBoxpbrake.Visible = False
            Me.TextBoxpbrake.Location = New System.Drawing.Point(0, 0)
            Me.TextBoxpbrake.Name = "TextBoxpbrake"
            Me.TextBoxpbrake.Size = New System.Drawing.Size(10, 20)
            Me.TextBoxpbrake.TabIndex = 91
            '
            'TextBoxspolier
            '
            Me.TextBoxspolier.Visible = False
            Me.TextBoxspolier.Location = New System.Drawing.Point(0, 0)
            Me.TextBoxspolier.Name = "TextBoxspolier"
            Me.TextBoxspolier.Size = New System.Drawing.Size(10, 20)
            Me.TextBoxspolier.TabIndex = 92
            '
            'TextBoxtrain
            '
            Me.TextBoxtrain.Visible = False
            Me.TextBoxtrain.Location = New System.Drawing.Point(0, 0)
            Me.TextBoxtrain.Name = "TextBoxtrain"
            Me.TextBoxtrain.Size = New System.Drawing.Size(10, 20)
            Me.TextBoxtrain.TabIndex = 93
            '
            'ListBox1
            '
            Me.ListBox1.Visible = False
            Me.ListBox1.Location = New System.Drawing.Point(0, 0)
            Me.ListBox1.Name = "ListBox1"
            Me.ListBox1.Size = New System.Drawing.Size(10, 20)
            Me.ListBox1.TabIndex = 94
            '
            'Timer1
            '
            Me.Timer1.Interval = 1000
            '
            'Timer2
            '
            Me.Timer2.Interval = 1000
            '
            'Timer3
            '
            Me.Timer3.Interval = 1000
            '
            'Timer4
            '
            Me.Timer4.Interval = 1000
            '
            'BC003_ReadingOffsets
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.Controls.Add(Me.GroupBox3)
            Me.Controls.Add(Me.GroupBox4)
            Me.Controls.Add(Me.GroupBox10)
            Me.Controls.Add(Me.capGrid)
            Me.Controls.Add(Me.dataGridView2)
            Me.Controls.Add(Me.capOACI)
            Me.Controls.Add(Me.OACI)
            Me.Controls.Add(Me.capBonus)
            Me.Controls.Add(Me.bon)
            Me.Controls.Add(Me.capMalus)
            Me.Controls.Add(Me.mal)
            Me.Controls.Add(Me.Button1)
            Me.Controls.Add(Me.Button4)
            Me.Controls.Add(Me.speedText)
            Me.Controls.Add(Me.Texttem)
            Me.Controls.Add(Me.TextBoxpbrake)
            Me.Controls.Add(Me.TextBoxspolier)
            Me.Controls.Add(Me.TextBoxtrain)
            Me.Controls.Add(Me.ListBox1)
            Me.Name = "BC003_ReadingOffsets"
            Me.Size = New System.Drawing.Size(790, 615)
            CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
            Me.GroupBox3.ResumeLayout(False)
            Me.GroupBox3.PerformLayout()
            Me.GroupBox4.ResumeLayout(False)
            Me.GroupBox4.PerformLayout()
            Me.GroupBox10.ResumeLayout(False)
            Me.GroupBox10.PerformLayout()
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub

        Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
        Private WithEvents VSText As System.Windows.Forms.TextBox
        Private WithEvents TexParkbrake As System.Windows.Forms.TextBox
        Private WithEvents dataGridView2 As System.Windows.Forms.DataGridView
        Friend WithEvents Comb_DEP As System.Windows.Forms.ComboBox
        Friend WithEvents Comb_AR As System.Windows.Forms.ComboBox
        Private WithEvents Label8 As System.Windows.Forms.Label
        Private WithEvents Label9 As System.Windows.Forms.Label
        Private WithEvents TexModelatc As System.Windows.Forms.TextBox
        Private WithEvents Label11 As System.Windows.Forms.Label
        Private WithEvents Label12 As System.Windows.Forms.Label
        Friend WithEvents Clients As System.Windows.Forms.TextBox
        Private WithEvents Texdoorstat As System.Windows.Forms.TextBox
        Friend WithEvents Timer2 As System.Windows.Forms.Timer
        Private WithEvents Label24 As System.Windows.Forms.Label
        Friend WithEvents Comboheure As System.Windows.Forms.ComboBox
        Private WithEvents duration As System.Windows.Forms.TextBox
        Private WithEvents Label25 As System.Windows.Forms.Label
        Private WithEvents Label26 As System.Windows.Forms.Label
        Friend WithEvents btnStart As System.Windows.Forms.Button
        Friend WithEvents lblElapsed As System.Windows.Forms.Label
        Friend WithEvents Timer1 As System.Windows.Forms.Timer
        Friend WithEvents stoppe As System.Windows.Forms.Button
        Private WithEvents TextBox3 As System.Windows.Forms.TextBox
        Friend WithEvents Combomin As System.Windows.Forms.ComboBox
        Private WithEvents textPAUSEFS As System.Windows.Forms.TextBox
        Private WithEvents newvol As System.Windows.Forms.Button
        Private WithEvents Label21 As System.Windows.Forms.Label
        Private WithEvents Label23 As System.Windows.Forms.Label
        Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
        Private WithEvents ButtonGO As System.Windows.Forms.Button
        Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
        Private WithEvents ANNULVOL As System.Windows.Forms.Button
        Private WithEvents Enreg As System.Windows.Forms.Button
        Friend WithEvents OACIBindingSource As System.Windows.Forms.BindingSource
        Friend WithEvents SampleDataSet As Global.FSUIPCExampleCode_VB.SampleDataSet
        Friend WithEvents OACITableAdapter As Global.FSUIPCExampleCode_VB.SampleDataSetTableAdapters.OACITableAdapter
        Friend WithEvents NVol As System.Windows.Forms.TextBox
        Private WithEvents Label10 As System.Windows.Forms.Label
        Private WithEvents Button1 As System.Windows.Forms.Button
        Friend WithEvents textreverse As System.Windows.Forms.TextBox
        Friend WithEvents textspoiler As System.Windows.Forms.TextBox
        Private WithEvents speedText As System.Windows.Forms.TextBox
        Private WithEvents speedText1 As System.Windows.Forms.TextBox
        Friend WithEvents OACI As System.Windows.Forms.TextBox
        Friend WithEvents altitudeText As System.Windows.Forms.TextBox
        Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
        Private WithEvents Label3 As System.Windows.Forms.Label
        Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
        Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
        Private WithEvents Label36 As System.Windows.Forms.Label
        Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
        Private WithEvents Label37 As System.Windows.Forms.Label
        Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
        Private WithEvents Label45 As System.Windows.Forms.Label
        Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
        Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
        Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
        Private WithEvents Label48 As System.Windows.Forms.Label
        Private WithEvents Label49 As System.Windows.Forms.Label
        Private WithEvents Label47 As System.Windows.Forms.Label
        Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
        Private WithEvents Label54 As System.Windows.Forms.Label
        Friend WithEvents mal As System.Windows.Forms.TextBox
        Friend WithEvents bon As System.Windows.Forms.TextBox
        Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
        Friend WithEvents ProgressBar4 As System.Windows.Forms.ProgressBar
        Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
        Friend WithEvents Timer3 As System.Windows.Forms.Timer
        ' Captions of the boxes
        Private capPilot As System.Windows.Forms.Label
        Private capNVol As System.Windows.Forms.Label
        Private capDep As System.Windows.Forms.Label
        Private capAr As System.Windows.Forms.Label
        Private capClients As System.Windows.Forms.Label
        Private capDuree As System.Windows.Forms.Label
        Private capElapsed As System.Windows.Forms.Label
        Private capRemaining As System.Windows.Forms.Label
        Private capDate As System.Windows.Forms.Label
        Private capGrid As System.Windows.Forms.Label
        Private capOACI As System.Windows.Forms.Label
        Private capBonus As System.Windows.Forms.Label
        Private capMalus As System.Windows.Forms.Label
        Private ToolTip1 As System.Windows.Forms.ToolTip
    End Class
End Namespace
