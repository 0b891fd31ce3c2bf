' Stand-in for the simulator link library's payload services. The simulator's payload stations are
' kept in the file payload.txt of its folder, one "name=weight" line a station, the weight in pounds
' (lbs) as the simulator keeps it; lines starting with # are comments. No file: no stations.

Partial Public Class FSUIPCConnection
    Public Shared ReadOnly Property PayloadServices As PayloadServices = New PayloadServices()
End Class

Public Class PayloadServices
    Private Const FileName As String = "payload.txt"

    ''' <summary>The stations read by the last RefreshData, in the simulator's order.</summary>
    Public ReadOnly Property PayloadStations As New List(Of FsPayloadStation)

    ''' <summary>Reads the payload stations from the simulator, dropping changes not yet written.</summary>
    Public Sub RefreshData()
        Dim file As String = FSUIPCConnection.SimFile(FileName)
        PayloadStations.Clear()
        If Not IO.File.Exists(file) Then Return
        For Each line As String In IO.File.ReadAllLines(file).Where(AddressOf IsStation)
            Dim i As Integer = line.LastIndexOf("="c)
            PayloadStations.Add(New FsPayloadStation(line.Substring(0, i).Trim(),
                Double.Parse(line.Substring(i + 1).Trim(), CultureInfo.InvariantCulture)))
        Next
    End Sub

    ''' <summary>Sends the stations' weights to the simulator: the n-th station line of the file gets the n-th station's weight.</summary>
    Public Sub WriteChanges()
        Dim file As String = FSUIPCConnection.SimFile(FileName)
        Dim lines As List(Of String) = If(IO.File.Exists(file), IO.File.ReadAllLines(file).ToList(), New List(Of String))
        Dim n As Integer = 0
        For i As Integer = 0 To lines.Count - 1
            If IsStation(lines(i)) AndAlso n < PayloadStations.Count Then
                lines(i) = PayloadStations(n).Name & "=" & PayloadStations(n).WeightLbs.ToString(CultureInfo.InvariantCulture)
                n += 1
            End If
        Next
        IO.File.WriteAllLines(file, lines)
    End Sub

    Private Shared Function IsStation(ByVal line As String) As Boolean
        Return Not line.StartsWith("#") AndAlso line.Contains("=")
    End Function
End Class

''' <summary>
''' One payload station. Its weight is kept in pounds; the other units are worked out from it:
''' 1 lb = 0.45359237 kg, 1 kg weighs 9.80665 N, 1 slug = 32.174049 lb.
''' </summary>
Public Class FsPayloadStation
    Private Const KgsPerLb As Double = 0.45359237
    Private Const NewtonsPerKg As Double = 9.80665
    Private Const LbsPerSlug As Double = 32.174049

    Private weight As Double

    Friend Sub New(ByVal name As String, ByVal weightLbs As Double)
        Me.Name = name
        weight = weightLbs
    End Sub

    Public ReadOnly Property Name As String

    Public Property WeightLbs As Double
        Get
            Return weight
        End Get
        Set(ByVal value As Double)
            weight = value
        End Set
    End Property

    Public Property WeightKgs As Double
        Get
            Return weight * KgsPerLb
        End Get
        Set(ByVal value As Double)
            weight = value / KgsPerLb
        End Set
    End Property

    Public Property WeightNewtons As Double
        Get
            Return WeightKgs * NewtonsPerKg
        End Get
        Set(ByVal value As Double)
            WeightKgs = value / NewtonsPerKg
        End Set
    End Property

    Public Property WeightSlugs As Double
        Get
            Return weight / LbsPerSlug
        End Get
        Set(ByVal value As Double)
            weight = value * LbsPerSlug
        End Set
    End Property
End Class
