' Reads simulator weather through the FSUIPC connection's WeatherServices and shows it on the
' form, either at the aircraft or at an airport given by its ICAO code. Both button handlers fetch
' an FsWeather and pass it to displayWeather. displayWeather gives the whole object to the
' property grid and writes a summary into text boxes and a list: the first wind and temperature
' layers, pressure, visibility and every cloud layer. The controls group is enabled in onConnected
' and disabled in StopExample.
Imports System.ComponentModel
Imports FSUIPC

Namespace Weather
    Partial Public Class WS001_ReadingWeather
        Inherits ctlExample
        Private Sub btnGetWeatherAtAircraft_Click(sender As Object, e As EventArgs)
            Dim ws As WeatherServices = FSUIPCConnection.WeatherServices

            Dim weather As FsWeather = ws.GetWeatherAtAircraft()
            displayWeather(weather)
        End Sub

        Private Sub btnGetWeatherAtAirport_Click(sender As Object, e As EventArgs)
            Dim ws As WeatherServices = FSUIPCConnection.WeatherServices
            ' The timeout is set again on every click, so it holds for this lookup even if other
            ' code has changed it.
            ws.LocationReadTimeout = 2000 ' Increase connection timeout for locations thta are a few miles away
            Try

                ' The typed code is upper-cased before the lookup, so "egll" and "EGLL" ask for
                ' the same station.
                Dim weather As FsWeather = ws.GetWeatherAtLocation(txtICAO.Text.ToUpper())
                displayWeather(weather)
            Catch ex As Exception
                ' On failure only a message is shown, so the grid and text boxes keep whatever the
                ' previous read displayed.
                MessageBox.Show(ex.Message, "FSUIPC Examples", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End Sub

        Private Sub displayWeather(weather As FsWeather)
            propertyGrid1.SelectedObject = weather

            ' Only the first wind layer is summarised, and an empty list shows "No data" instead
            ' of indexing past the end; for example, 12.4 knots from 45 degrees shows as "12kts @
            ' 045".
            If weather.WindLayers.Count > 0 Then
                Dim layer As FsWindLayer = weather.WindLayers(0)
                txtWind.Text = layer.SpeedKnots.ToString("F0") & "kts @ " & layer.Direction.ToString("000")
            Else
                txtWind.Text = "No data"
            End If

            ' Only the first temperature layer is summarised; "F0" rounds, so 14.6 shows as "15C".
            If weather.TemperatureLayers.Count > 0 Then
                Dim layer As FsTemperatureLayer = weather.TemperatureLayers(0)
                txtTemperature.Text = layer.DayCelsius.ToString("F0") & "C (" & layer.DayFahrenheit.ToString("F0") & "F)"
            Else
                txtTemperature.Text = "No data"
            End If

            Dim pressure As FsPressure = weather.Pressure
            ' For example, 1013.25 mb shows as "1013mb (29.92 inHg)", with pressure rounded to
            ' whole millibars and inches shown to two places.
            txtPressure.Text = pressure.PressureMillibars.ToString("F0") & "mb (" & pressure.PressureInchesOfMercury.ToString("F2") & " inHg)"

            Dim visibility As FsVisibilityLayer = weather.Visibility
            txtVisibility.Text = visibility.RangeKilometres.ToString("F0") & "km (" & visibility.RangeNauticalMiles.ToString("F0") & "NM)"

            ' Clearing first stops repeated reads from piling up layers from earlier stations.
            lstClouds.Items.Clear()

            For Each cloudLayer As FsCloudLayer In weather.CloudLayers
                Dim coverage As FsCloudCoverage = cloudLayer.CoverageOctas
                ' Takes the coverage enum member's name and drops its last two characters before
                ' showing it.
                Dim coverageString = coverage.ToString().Substring(0, coverage.ToString().Length - 2)
                ' The enum's underlying number is the coverage in octas, so a value of 6 appends
                ' "(6/8)".
                coverageString = coverageString & " (" & (CInt(coverage)).ToString() & "/8)"

                Dim precip As String = ""
                ' Precipitation text is added only when the layer has some, so dry layers end
                ' right after the coverage.
                If cloudLayer.PrecipitationType <> FsPrecipitationType.None Then
                    precip = " - " & cloudLayer.PrecipitationRate.ToString() & " " & cloudLayer.PrecipitationType.ToString()
                End If

                ' Only the layer's base altitude is listed; its upper altitude appears only in the
                ' property grid.
                Dim layerString As String = cloudLayer.LowerAltitudeFeet & "ft - " & cloudLayer.CloudType.ToString() & " - " & coverageString & precip
                lstClouds.Items.Add(layerString)
            Next
        End Sub

        Public Sub New()
            InitializeComponent()

        End Sub

        Protected Overrides Sub onConnected()
            groupBox1.Enabled = True
            MyBase.onConnected()
        End Sub

        Public Overrides Sub StopExample()
            groupBox1.Enabled = False
            MyBase.StopExample()
        End Sub

        Protected Overrides ReadOnly Property referencePages() As List(Of String)
            Get
                Return New List(Of String) From {"classFSUIPC_1_1WeatherServices.html",
                                                 "classFSUIPC_1_1FsWeather.html",
                                                 "classFSUIPC_1_1FsCloudLayer.html",
                                                 "classFSUIPC_1_1FsPressure.html",
                                                 "classFSUIPC_1_1FsTemperatureLayer.html",
                                                 "classFSUIPC_1_1FsVisibilityLayer.html",
                                                 "classFSUIPC_1_1FsWindLayer.html"}
            End Get
        End Property
    End Class
End Namespace
