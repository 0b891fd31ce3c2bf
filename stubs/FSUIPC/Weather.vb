' Stand-in for the simulator link library: the weather (wind, temperature, pressure, visibility and
' cloud layers) as WeatherServices reads and sets it. Each class keeps one unit; the others are
' computed from it.
Imports System.ComponentModel

''' <summary>The weather at one place: its layers, pressure and visibility.</summary>
Public Class FsWeather
    Public Property WindLayers As New List(Of FsWindLayer)
    Public Property TemperatureLayers As New List(Of FsTemperatureLayer)
    Public Property Pressure As New FsPressure()
    Public Property Visibility As New FsVisibilityLayer()
    Public Property CloudLayers As New List(Of FsCloudLayer)
End Class

<TypeConverter(GetType(ExpandableObjectConverter))>
Public Class FsWindLayer
    Public Property SpeedKnots As Double
    ''' <summary>Where the wind blows from, in degrees.</summary>
    Public Property Direction As Double
End Class

<TypeConverter(GetType(ExpandableObjectConverter))>
Public Class FsTemperatureLayer
    Public Property DayCelsius As Double
    Public Property DewPointCelsius As Double

    Public ReadOnly Property DayFahrenheit As Double
        Get
            Return DayCelsius * 9 / 5 + 32
        End Get
    End Property
End Class

<TypeConverter(GetType(ExpandableObjectConverter))>
Public Class FsPressure
    Public Property PressureMillibars As Double

    ''' <summary>1 inch of mercury is 33.8639 mb.</summary>
    Public ReadOnly Property PressureInchesOfMercury As Double
        Get
            Return PressureMillibars / 33.8639
        End Get
    End Property
End Class

<TypeConverter(GetType(ExpandableObjectConverter))>
Public Class FsVisibilityLayer
    Public Property RangeKilometres As Double

    ''' <summary>1 nautical mile is 1.852 km.</summary>
    Public ReadOnly Property RangeNauticalMiles As Double
        Get
            Return RangeKilometres / 1.852
        End Get
    End Property
End Class

<TypeConverter(GetType(ExpandableObjectConverter))>
Public Class FsCloudLayer
    Public Property LowerAltitudeFeet As Double
    Public Property UpperAltitudeFeet As Double
    Public Property CloudType As FsCloudType
    Public Property CoverageOctas As FsCloudCoverage
    Public Property PrecipitationType As FsPrecipitationType
    Public Property PrecipitationRate As FsPrecipitationRate
    Public Property PrecipitationBaseMetres As Short

    ''' <summary>1 ft is 0.3048 m.</summary>
    Public ReadOnly Property LowerAltitudeMetres As Double
        Get
            Return LowerAltitudeFeet * 0.3048
        End Get
    End Property
End Class

''' <summary>The ten cloud genera, numbered as the WMO's cloud code table numbers them.</summary>
Public Enum FsCloudType
    Cirrus = 0
    Cirrocumulus = 1
    Cirrostratus = 2
    Altocumulus = 3
    Altostratus = 4
    Nimbostratus = 5
    Stratocumulus = 6
    Stratus = 7
    Cumulus = 8
    Cumulonimbus = 9
End Enum

''' <summary>Cloud cover in eighths of the sky (the value); each name ends in "_" and the octas.</summary>
Public Enum FsCloudCoverage
    Clear_0 = 0
    Few_1 = 1
    Few_2 = 2
    Scattered_3 = 3
    Scattered_4 = 4
    Broken_5 = 5
    Broken_6 = 6
    Broken_7 = 7
    Overcast_8 = 8
End Enum

Public Enum FsPrecipitationType
    None = 0
    Rain = 1
    Snow = 2
End Enum

Public Enum FsPrecipitationRate
    Light = 0
    Moderate = 1
    Heavy = 2
End Enum
