Imports FSUIPC
Imports FSUIPCExampleCode_VB.Weather

Public Class WeatherTests

    ''' <summary>A stand-in folder whose weather file holds the given lines.</summary>
    Private Shared Function WithWeather(ParamArray weather() As String) As Sim
        Dim sim As New Sim()
        sim.WriteFile("weather.txt", weather)
        Return sim
    End Function

    <Fact>
    Public Sub WS001ShowsTheWeatherAtTheAircraftAndAtAStation()
        Using sim = WithWeather("[GLOBAL]", "wind=5 12", "wind=270 30", "temperature=15 9", "pressure=1013.25", "visibility=20",
                                "cloud=2500 4000 Cumulus 6 Rain Heavy 762", "cloud=9000 10000 Cirrus 2 None Light 0",
                                "[LFPO]", "wind=220 7", "pressure=1000", "visibility=9.26")
            sim.Open("Weather", GetType(WS001_ReadingWeather))
            sim.Connect()
            Dim shown = Function() String.Join("|", {"txtWind", "txtTemperature", "txtPressure", "txtVisibility"}.Select(Function(n) sim.Find(Of TextBox)(n).Text))
            Dim clouds = sim.Find(Of ListBox)("lstClouds")

            sim.Click("btnGetWeatherAtAircraft")
            Assert.Equal("12kts @ 005|15C (59F)|1013mb (29.92 inHg)|20km (11NM)", shown())
            Assert.Equal({"2500ft - Cumulus - Broken (6/8) - Heavy Rain", "9000ft - Cirrus - Few (2/8)"}, clouds.Items.Cast(Of String)())

            ' Typed in lower case; a station with no temperature layer and no cloud
            sim.Find(Of TextBox)("txtICAO").Text = "lfpo"
            sim.Click("btnGetWeatherAtAirport")
            Assert.Equal("7kts @ 220|No data|1000mb (29.53 inHg)|9km (5NM)", shown())
            Assert.Empty(clouds.Items)

            ' An unknown station: a warning naming it, the boxes as they were
            sim.Find(Of TextBox)("txtICAO").Text = "EGLL"
            sim.Answer(DialogResult.OK)
            sim.Click("btnGetWeatherAtAirport")
            Assert.Contains("EGLL", sim.Said.Last())
            Assert.Equal("7kts @ 220|No data|1000mb (29.53 inHg)|9km (5NM)", shown())
        End Using
    End Sub

    <Fact>
    Public Sub WS002SetsRainAndFogAndClearsTheWeather()
        Using sim = WithWeather("[GLOBAL]", "temperature=12 7", "temperature=2 -3", "pressure=1015", "visibility=25",
                                "cloud=3500 5000 Stratocumulus 5 None Light 0",
                                "[LFPG]", "pressure=1015", "visibility=20",
                                "cloud=1800 4000 Nimbostratus 7 None Light 0", "cloud=9000 11000 Altostratus 3 Snow Light 0",
                                "[LFPO]", "pressure=1016", "visibility=30")
            sim.Open("Weather", GetType(WS002_SettingWeather))
            sim.Connect()
            Dim ws = FSUIPCConnection.WeatherServices
            Dim icao = sim.Find(Of TextBox)("txtICAO")

            ' A station with no cloud gets a 2000-3000 ft layer of heavy rain from 610 m
            icao.Text = "lfpo"
            sim.Click("btnAddRain")
            Dim layer = ws.GetWeatherAtLocation("LFPO").CloudLayers.Single()
            Assert.Equal({2000.0, 3000.0}, {layer.LowerAltitudeFeet, layer.UpperAltitudeFeet})
            Assert.Equal({8, 6, FsPrecipitationType.Rain, FsPrecipitationRate.Heavy, 610},
                         {CInt(layer.CloudType), CInt(layer.CoverageOctas), layer.PrecipitationType, layer.PrecipitationRate, layer.PrecipitationBaseMetres})

            ' A station with cloud: its first layer rains, from its own base
            icao.Text = "LFPG"
            sim.Click("btnAddRain")
            Dim layers = ws.GetWeatherAtLocation("LFPG").CloudLayers
            Assert.Equal(2, layers.Count)
            Assert.Equal({1800.0, FsPrecipitationType.Rain, 549}, {layers(0).LowerAltitudeFeet, layers(0).PrecipitationType, layers(0).PrecipitationBaseMetres})

            ' Stop rain: no layer of the station precipitates any more
            sim.Click("btnStopRain")
            Assert.All(ws.GetWeatherAtLocation("LFPG").CloudLayers, Sub(c) Assert.Equal(FsPrecipitationType.None, c.PrecipitationType))

            ' Fog and clear fog change the global weather's first temperature layer and its visibility
            sim.Click("btnAddFog")
            Dim g = ws.GetWeatherAtAircraft()
            Assert.Equal({7.0, 2.0, 0.5}, {g.TemperatureLayers(0).DayCelsius, g.TemperatureLayers(1).DayCelsius, g.Visibility.RangeKilometres})
            sim.Click("btnClearFog")
            g = ws.GetWeatherAtAircraft()
            Assert.Equal({22.0, 35.0}, {g.TemperatureLayers(0).DayCelsius, g.Visibility.RangeKilometres})

            ' Clear weather: no cloud, so no precipitation, anywhere
            sim.Click("btnClearWeather")
            Assert.Empty(ws.GetWeatherAtAircraft().CloudLayers)
            Assert.Empty(ws.GetWeatherAtLocation("LFPG").CloudLayers.Concat(ws.GetWeatherAtLocation("LFPO").CloudLayers))

            ' An unknown station: a warning naming it
            icao.Text = "EGLL"
            sim.Answer(DialogResult.OK)
            sim.Click("btnAddRain")
            Assert.Contains("EGLL", sim.Said.Last())
        End Using
    End Sub

End Class
