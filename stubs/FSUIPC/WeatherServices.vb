' Stand-in for the simulator link library's weather services. The simulator's weather is the file
' weather.txt of the stand-in's folder: a section [GLOBAL] (the weather the aircraft flies in), then
' one section a weather station, headed by its ICAO code, e.g. [LFPG]. A section's lines:
'   wind=direction speed             degrees, knots; one line a layer
'   temperature=day dewpoint         degrees Celsius; one line a layer
'   pressure=millibars
'   visibility=kilometres
'   cloud=base top type octas precipitation rate precipitationbase
'                                    feet, feet, FsCloudType, 0-8, FsPrecipitationType,
'                                    FsPrecipitationRate, metres; one line a layer
' Reads come from the file; SetGlobalWeather, SetWeatherStation and ClearWeather write to it.

Partial Public Class FSUIPCConnection
    Public Shared ReadOnly Property WeatherServices As WeatherServices = New WeatherServices()
End Class

''' <summary>Reads and sets the simulator's weather, globally and at weather stations.</summary>
Public Class WeatherServices
    Private Const GlobalSection As String = "GLOBAL"

    ''' <summary>How long a station's weather may take to arrive, in milliseconds (the stand-in's file needs no wait).</summary>
    Public Property LocationReadTimeout As Integer = 1000

    ''' <summary>The global weather, the one the aircraft flies in.</summary>
    Public Function GetWeatherAtAircraft() As FsWeather
        Return Read(GlobalSection)
    End Function

    ''' <summary>The weather of a station; throws FSUIPCException when the simulator has no such station.</summary>
    Public Function GetWeatherAtLocation(ByVal icao As String) As FsWeather
        Return Read(icao)
    End Function

    Public Sub SetGlobalWeather(ByVal weather As FsWeather)
        Write(GlobalSection, weather)
    End Sub

    Public Sub SetWeatherStation(ByVal icao As String, ByVal weather As FsWeather)
        Write(icao, weather)
    End Sub

    ''' <summary>Clear skies everywhere: every cloud layer, and the precipitation it carries, goes.</summary>
    Public Sub ClearWeather()
        Dim lines As List(Of String) = ReadLines()
        lines.RemoveAll(Function(l) l.Trim().StartsWith("cloud", StringComparison.OrdinalIgnoreCase))
        File.WriteAllLines(FSUIPCConnection.SimFile("weather.txt"), lines)
    End Sub

    Private Shared Function ReadLines() As List(Of String)
        Dim path As String = FSUIPCConnection.SimFile("weather.txt")
        Return If(File.Exists(path), File.ReadAllLines(path).ToList(), New List(Of String))
    End Function

    ''' <summary>The index of a section's header (-1 when there is none) and the number of lines up to the next header.</summary>
    Private Shared Function FindSection(ByVal lines As List(Of String), ByVal name As String, ByRef count As Integer) As Integer
        Dim start As Integer = lines.FindIndex(Function(l) String.Equals(l.Trim(), "[" & name & "]", StringComparison.OrdinalIgnoreCase))
        If start < 0 Then Return -1
        Dim [next] As Integer = lines.FindIndex(start + 1, Function(l) l.Trim().StartsWith("["))
        count = If([next] < 0, lines.Count, [next]) - start - 1
        Return start
    End Function

    Private Shared Function Read(ByVal name As String) As FsWeather
        Dim lines As List(Of String) = ReadLines()
        Dim count As Integer
        Dim start As Integer = FindSection(lines, name, count)
        If start < 0 Then Throw New FSUIPCException("FSUIPC Error: no weather station " & name & " is known to the simulator.")
        Dim weather As New FsWeather()
        For Each line As String In lines.GetRange(start + 1, count)
            If line.Trim() = "" OrElse line.Trim().StartsWith("#") Then Continue For
            Dim key As String = line.Substring(0, line.IndexOf("="c)).Trim().ToLowerInvariant()
            Dim v() As String = line.Substring(line.IndexOf("="c) + 1).Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            Select Case key
                Case "wind"
                    weather.WindLayers.Add(New FsWindLayer() With {.Direction = Num(v(0)), .SpeedKnots = Num(v(1))})
                Case "temperature"
                    weather.TemperatureLayers.Add(New FsTemperatureLayer() With {.DayCelsius = Num(v(0)), .DewPointCelsius = Num(v(1))})
                Case "pressure"
                    weather.Pressure.PressureMillibars = Num(v(0))
                Case "visibility"
                    weather.Visibility.RangeKilometres = Num(v(0))
                Case "cloud"
                    weather.CloudLayers.Add(New FsCloudLayer() With {
                        .LowerAltitudeFeet = Num(v(0)), .UpperAltitudeFeet = Num(v(1)),
                        .CloudType = CType([Enum].Parse(GetType(FsCloudType), v(2), True), FsCloudType),
                        .CoverageOctas = CType(CInt(v(3)), FsCloudCoverage),
                        .PrecipitationType = CType([Enum].Parse(GetType(FsPrecipitationType), v(4), True), FsPrecipitationType),
                        .PrecipitationRate = CType([Enum].Parse(GetType(FsPrecipitationRate), v(5), True), FsPrecipitationRate),
                        .PrecipitationBaseMetres = CShort(Num(v(6)))})
            End Select
        Next
        Return weather
    End Function

    ''' <summary>Replaces a section's lines with the weather given (adds the section when there is none).</summary>
    Private Shared Sub Write(ByVal name As String, ByVal weather As FsWeather)
        Dim lines As List(Of String) = ReadLines()
        Dim count As Integer
        Dim start As Integer = FindSection(lines, name, count)
        If start < 0 Then
            lines.Add("[" & name & "]")
            start = lines.Count - 1
        Else
            lines.RemoveRange(start + 1, count)
        End If
        Dim section As New List(Of String)
        section.AddRange(weather.WindLayers.Select(Function(w) Line("wind", w.Direction, w.SpeedKnots)))
        section.AddRange(weather.TemperatureLayers.Select(Function(t) Line("temperature", t.DayCelsius, t.DewPointCelsius)))
        section.Add(Line("pressure", weather.Pressure.PressureMillibars))
        section.Add(Line("visibility", weather.Visibility.RangeKilometres))
        section.AddRange(weather.CloudLayers.Select(Function(c) Line("cloud", c.LowerAltitudeFeet, c.UpperAltitudeFeet, c.CloudType,
                                                                     CInt(c.CoverageOctas), c.PrecipitationType, c.PrecipitationRate, c.PrecipitationBaseMetres)))
        lines.InsertRange(start + 1, section)
        File.WriteAllLines(FSUIPCConnection.SimFile("weather.txt"), lines)
    End Sub

    Private Shared Function Num(ByVal text As String) As Double
        Return Double.Parse(text, CultureInfo.InvariantCulture)
    End Function

    Private Shared Function Line(ByVal key As String, ByVal ParamArray values() As Object) As String
        Return key & "=" & String.Join(" ", values.Select(Function(v) Convert.ToString(v, CultureInfo.InvariantCulture)))
    End Function
End Class
