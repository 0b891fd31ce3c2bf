' Stand-in for the simulator link library's airports database: the simulator's airports are the
' file airports.txt of the stand-in's folder, one "ICAO;name;latitude;longitude" line an airport
' (degrees, north and east positive); lines starting with # are comments.
Imports System.ComponentModel

Partial Public Class FSUIPCConnection
    Public Shared ReadOnly Property AirportsDatabase As AirportsDatabase = New AirportsDatabase()
End Class

''' <summary>
''' The simulator's airports, and the reference location that distances are measured from.
''' </summary>
Public Class AirportsDatabase
    Private loadedAirports As New FsAirportCollection(New List(Of FsAirport), Me)
    Private loaded As Boolean
    Friend ReferenceLatitude As Double
    Friend ReferenceLongitude As Double

    ''' <summary>Reads the airports from the simulator; with no airports file the database stays not loaded.</summary>
    Public Sub Load()
        Dim file As String = FSUIPCConnection.SimFile("airports.txt")
        If Not IO.File.Exists(file) Then Return
        Dim list As New List(Of FsAirport)
        For Each line As String In IO.File.ReadAllLines(file)
            If line.Trim() = "" OrElse line.StartsWith("#") Then Continue For
            Dim f() As String = line.Split(";"c)
            list.Add(New FsAirport(f(0).Trim(), f(1).Trim(), Double.Parse(f(2), CultureInfo.InvariantCulture), Double.Parse(f(3), CultureInfo.InvariantCulture)))
        Next
        loadedAirports = New FsAirportCollection(list, Me)
        loaded = True
    End Sub

    Public ReadOnly Property IsLoaded() As Boolean
        Get
            Return loaded
        End Get
    End Property

    ''' <summary>Takes the aircraft's current position (offsets 0x6010 and 0x6018, degrees) as the reference location.</summary>
    Public Sub SetReferenceLocation()
        Dim area As New OffsetArea(FSUIPCConnection.SimFile("offsets.txt"))
        ReferenceLatitude = Degrees(area.Read(&H6010))
        ReferenceLongitude = Degrees(area.Read(&H6018))
    End Sub

    Private Shared Function Degrees(ByVal text As String) As Double
        If text Is Nothing Then Return 0
        Return Double.Parse(text, CultureInfo.InvariantCulture)
    End Function

    ''' <summary>All the loaded airports.</summary>
    Public ReadOnly Property Airports() As FsAirportCollection
        Get
            Return loadedAirports
        End Get
    End Property
End Class

''' <summary>
''' A list of airports, also found by ICAO code. Bound to a grid, it shows one row an airport with
''' the ICAO code in the first column.
''' </summary>
Public Class FsAirportCollection
    Inherits ObjectModel.ReadOnlyCollection(Of FsAirport)

    Private ReadOnly database As AirportsDatabase

    Friend Sub New(ByVal airports As IList(Of FsAirport), ByVal database As AirportsDatabase)
        MyBase.New(airports)
        Me.database = database
    End Sub

    ''' <summary>The airport with that ICAO code, Nothing when there is none.</summary>
    Default Public Overloads ReadOnly Property Item(ByVal icao As String) As FsAirport
        Get
            Return Me.FirstOrDefault(Function(a) a.ICAO = icao)
        End Get
    End Property

    ''' <summary>The airports within that great-circle distance of the reference location, nearest first.</summary>
    Public Function InRangeOfNauticalMiles(ByVal nauticalMiles As Double) As FsAirportCollection
        Dim inRange = Me.Select(Function(a) New With {.Airport = a, .Distance = a.DistanceNauticalMiles(database.ReferenceLatitude, database.ReferenceLongitude)}) _
                        .Where(Function(x) x.Distance <= nauticalMiles).OrderBy(Function(x) x.Distance) _
                        .Select(Function(x) x.Airport).ToList()
        Return New FsAirportCollection(inRange, database)
    End Function
End Class

''' <summary>One airport of the simulator.</summary>
Public Class FsAirport
    ''' <summary>The earth's mean radius in nautical miles.</summary>
    Private Const EarthRadiusNauticalMiles As Double = 6371008.8 / 1852

    Private ReadOnly icaoCode As String
    Private ReadOnly airportName As String
    Private ReadOnly lat As Double
    Private ReadOnly lon As Double

    Friend Sub New(ByVal icao As String, ByVal name As String, ByVal latitude As Double, ByVal longitude As Double)
        icaoCode = icao
        airportName = name
        lat = latitude
        lon = longitude
    End Sub

    Public ReadOnly Property ICAO() As String
        Get
            Return icaoCode
        End Get
    End Property

    Public ReadOnly Property Name() As String
        Get
            Return airportName
        End Get
    End Property

    Public ReadOnly Property Latitude() As Double
        Get
            Return lat
        End Get
    End Property

    Public ReadOnly Property Longitude() As Double
        Get
            Return lon
        End Get
    End Property

    ''' <summary>The AI planes of the last traffic refresh that depart from this airport.</summary>
    <Browsable(False)> _
    Public ReadOnly Property AITrafficDepartures() As List(Of AIPlaneInfo)
        Get
            Return FSUIPCConnection.AITrafficServices.AllTraffic.Where(Function(p) p.DepartureICAO = icaoCode).ToList()
        End Get
    End Property

    ''' <summary>The great-circle distance (haversine) from the given position in degrees.</summary>
    Friend Function DistanceNauticalMiles(ByVal latitude As Double, ByVal longitude As Double) As Double
        Dim toRad As Double = Math.PI / 180
        Dim dLat As Double = (lat - latitude) * toRad
        Dim dLon As Double = (lon - longitude) * toRad
        Dim h As Double = Math.Sin(dLat / 2) ^ 2 + Math.Cos(latitude * toRad) * Math.Cos(lat * toRad) * Math.Sin(dLon / 2) ^ 2
        Return 2 * EarthRadiusNauticalMiles * Math.Asin(Math.Min(1, Math.Sqrt(h)))
    End Function
End Class
