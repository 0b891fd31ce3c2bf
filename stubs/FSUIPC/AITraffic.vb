' Stand-in for the simulator link library's AI traffic: the simulator's AI planes are the file
' traffic.txt of the stand-in's folder, one line a plane:
' "ATC identifier;state;departure ICAO;arrival ICAO;arrival airport info;gate info"
' (the state is one of the names of AIPlaneState); lines starting with # are comments.

Partial Public Class FSUIPCConnection
    Public Shared ReadOnly Property AITrafficServices As AITrafficServices = New AITrafficServices()
End Class

''' <summary>The AI traffic as read by the last refresh.</summary>
Public Class AITrafficServices
    Private planes As New List(Of AIPlaneInfo)

    ''' <summary>Reads the AI planes from the simulator; no traffic file means no AI traffic.</summary>
    Public Sub RefreshAITrafficInformation()
        Dim file As String = FSUIPCConnection.SimFile("traffic.txt")
        Dim list As New List(Of AIPlaneInfo)
        If IO.File.Exists(file) Then
            For Each line As String In IO.File.ReadAllLines(file)
                If line.Trim() = "" OrElse line.StartsWith("#") Then Continue For
                Dim f() As String = line.Split(";"c).Select(Function(s) s.Trim()).ToArray()
                list.Add(New AIPlaneInfo(f(0), CType([Enum].Parse(GetType(AIPlaneState), f(1), True), AIPlaneState), f(2), f(3), f(4), f(5)))
            Next
        End If
        planes = list
    End Sub

    ''' <summary>Every AI plane of the last refresh.</summary>
    Public ReadOnly Property AllTraffic() As List(Of AIPlaneInfo)
        Get
            Return planes
        End Get
    End Property
End Class

''' <summary>What an AI plane is doing.</summary>
Public Enum AIPlaneState
    Parked
    Pushback
    TaxiingOut
    TakingOff
    Climbing
    Cruising
    Descending
    Approaching
    Landing
    TaxiingIn
End Enum

''' <summary>One AI plane.</summary>
Public Class AIPlaneInfo
    Private ReadOnly identifier As String
    Private ReadOnly planeState As AIPlaneState
    Private ReadOnly departure As String
    Private ReadOnly arrival As String
    Private ReadOnly arrivalInfo As String
    Private ReadOnly gate As String

    Friend Sub New(ByVal atcIdentifier As String, ByVal state As AIPlaneState, ByVal departureICAO As String, ByVal arrivalICAO As String, ByVal arrivalAirportInfo As String, ByVal gateInfo As String)
        identifier = atcIdentifier
        planeState = state
        departure = departureICAO
        arrival = arrivalICAO
        arrivalInfo = arrivalAirportInfo
        gate = gateInfo
    End Sub

    Public ReadOnly Property ATCIdentifier() As String
        Get
            Return identifier
        End Get
    End Property

    Public ReadOnly Property State() As AIPlaneState
        Get
            Return planeState
        End Get
    End Property

    Public ReadOnly Property DepartureICAO() As String
        Get
            Return departure
        End Get
    End Property

    Public ReadOnly Property ArrivalICAO() As String
        Get
            Return arrival
        End Get
    End Property

    ''' <summary>The arrival airport and runway, as the simulator describes them.</summary>
    Public ReadOnly Property ArrivalAirportInfo() As String
        Get
            Return arrivalInfo
        End Get
    End Property

    ''' <summary>The gate or parking the plane uses, as the simulator describes it.</summary>
    Public ReadOnly Property GateInfo() As String
        Get
            Return gate
        End Get
    End Property
End Class
