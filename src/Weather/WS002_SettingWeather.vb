' Changes simulator weather through the FSUIPC connection's WeatherServices by reading it, editing
' it and writing it back. The rain handlers read the weather of the station named in the ICAO box,
' edit its cloud layers and write it back to that same station with SetWeatherStation. The fog
' handlers read the weather at the aircraft, change the first temperature layer and the
' visibility, and apply the result everywhere with SetGlobalWeather. Those four handlers show any
' exception in a message box. The button group is enabled only from onConnected until StopExample.
Imports FSUIPC

Namespace Weather
    Partial Public Class WS002_SettingWeather
        Inherits ctlExample
        ''' <summary>
        ''' Takes no input from the form and has no try block, so any exception from ClearWeather
        ''' leaves this handler.
        ''' </summary>
        Private Sub btnClearWeather_Click(sender As Object, e As EventArgs)
            FSUIPCConnection.WeatherServices.ClearWeather()
        End Sub

        Private Sub btnAddRain_Click(sender As Object, e As EventArgs)
            Dim ws As WeatherServices = FSUIPCConnection.WeatherServices
            Try

                Dim weather As FsWeather = ws.GetWeatherAtLocation(txtICAO.Text.ToUpper())

                Dim cloudLayer As FsCloudLayer = Nothing

                ' Rain goes on the lowest listed layer when one exists; otherwise a new layer from
                ' 2000 to 3000 ft is created and added, so there is always a layer to rain from.
                If weather.CloudLayers.Count > 0 Then
                    ' Weather station already has cloud, edit existing cloud layer
                    cloudLayer = weather.CloudLayers(0)
                Else
                    ' No clouds defined at weather station, we must add a layer of them
                    cloudLayer = New FsCloudLayer()
                    cloudLayer.LowerAltitudeFeet = 2000
                    cloudLayer.UpperAltitudeFeet = 3000
                    weather.CloudLayers.Add(cloudLayer)
                End If

                ' Both values are cast from plain numbers; by the reading example's display, a
                ' coverage of 6 is 6/8 of the sky.
                cloudLayer.CloudType = CType(8, FsCloudType)
                cloudLayer.CoverageOctas = CType(6, FsCloudCoverage)
                cloudLayer.PrecipitationType = FsPrecipitationType.Rain
                cloudLayer.PrecipitationRate = FsPrecipitationRate.Heavy
                ' The precipitation base is set to the layer's base; CShort rounds to the nearest
                ' whole number, so 609.6 becomes 610, and an out-of-range value throws and is
                ' caught below.
                cloudLayer.PrecipitationBaseMetres = CShort(cloudLayer.LowerAltitudeMetres)

                ' The edited copy only affects the simulator once it is written back, here to the
                ' same upper-cased station it was read from.
                ws.SetWeatherStation(txtICAO.Text.ToUpper(), weather)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "FSUIPC Examples", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End Try
        End Sub

        Private Sub btnStopRain_Click(sender As Object, e As EventArgs)
            Dim ws As WeatherServices = FSUIPCConnection.WeatherServices
            Try
                Dim weather As FsWeather = ws.GetWeatherAtLocation(txtICAO.Text.ToUpper())
                ' Every layer's precipitation is switched off; a station with no cloud layers is
                ' written back unchanged.
                For Each cloudLayer As FsCloudLayer In weather.CloudLayers
                    cloudLayer.PrecipitationType = FsPrecipitationType.None
                Next
                ws.SetWeatherStation(txtICAO.Text.ToUpper(), weather)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "FSUIPC Examples", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End Sub


        Private Sub btnAddFog_Click(sender As Object, e As EventArgs)
            Dim ws As WeatherServices = FSUIPCConnection.WeatherServices
            Try
                Dim weather As FsWeather = ws.GetWeatherAtAircraft()
                ' Indexing the first layer throws when there are no temperature layers, and that
                ' is reported through the catch.
                Dim tempLayer As FsTemperatureLayer = weather.TemperatureLayers(0)
                ' Making the temperature equal to the dew point saturates the air, and together
                ' with half a kilometre of visibility this gives the fog.
                tempLayer.DayCelsius = tempLayer.DewPointCelsius
                Dim visibility As FsVisibilityLayer = weather.Visibility
                visibility.RangeKilometres = 0.5
                ' The weather was read at the aircraft but is applied globally, so the fog appears
                ' everywhere, not just at one station.
                ws.SetGlobalWeather(weather)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "FSUIPC Examples", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try

        End Sub

        Private Sub btnClearFog_Click(sender As Object, e As EventArgs)
            Dim ws As WeatherServices = FSUIPCConnection.WeatherServices
            Try
                Dim weather As FsWeather = ws.GetWeatherAtAircraft()
                Dim tempLayer As FsTemperatureLayer = weather.TemperatureLayers(0)
                ' Raising the temperature 15 degrees above the dew point removes saturation; a dew
                ' point of 8 gives 23, converted back to Short.
                tempLayer.DayCelsius = CShort(tempLayer.DewPointCelsius + 15)
                Dim visibility As FsVisibilityLayer = weather.Visibility
                ' Visibility is reset to a fixed 35 km, not to its value before the fog was added.
                visibility.RangeKilometres = 35
                ws.SetGlobalWeather(weather)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "FSUIPC Examples", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End Sub

        Public Sub New()
            InitializeComponent()

        End Sub
        ''' <summary>
        ''' Enabling the group only after connecting keeps every button from calling WeatherServices
        ''' while no connection exists.
        ''' </summary>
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
