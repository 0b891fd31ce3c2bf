' Stand-in for the simulator link library: an offset is a value at an address of the simulator's
' 64 KB offset area, which the stand-in keeps in the file offsets.txt of its folder.

''' <summary>
''' What FSUIPCConnection.Process needs of every offset, whatever its type.
''' </summary>
Public MustInherit Class OffsetBase
    Friend ReadOnly Address As Integer
    Friend ReadOnly Group As String
    Friend ReadOnly Length As Integer
    Friend ReadOnly IsWriteOnly As Boolean

    Protected Sub New(ByVal group As String, ByVal address As Integer, ByVal length As Integer, ByVal [writeOnly] As Boolean)
        Me.Group = group
        Me.Address = address
        Me.Length = length
        IsWriteOnly = [writeOnly]
        FSUIPCConnection.Register(Me)
    End Sub

    ''' <summary>The text of a value set since the last Process, Nothing when none was set; clears it.</summary>
    Friend MustOverride Function TakeWrite() As String

    ''' <summary>Takes the value from its text in the offsets file (Nothing: not in the file).</summary>
    Friend MustOverride Sub Read(ByVal text As String)
End Class

Public Class Offset(Of T)
    Inherits OffsetBase

    Private currentValue As T
    Private written As Boolean

    Public Sub New(ByVal address As Integer)
        MyBase.New(Nothing, address, 0, False)
    End Sub

    Public Sub New(ByVal address As Integer, ByVal [writeOnly] As Boolean)
        MyBase.New(Nothing, address, 0, [writeOnly])
    End Sub

    Public Sub New(ByVal address As Integer, ByVal length As Integer)
        MyBase.New(Nothing, address, length, False)
    End Sub

    Public Sub New(ByVal group As String, ByVal address As Integer, ByVal length As Integer)
        MyBase.New(group, address, length, False)
    End Sub

    ''' <summary>The value read by the last Process; a value set here is sent by the next one.</summary>
    Public Property Value() As T
        Get
            Return currentValue
        End Get
        Set(ByVal newValue As T)
            currentValue = newValue
            written = True
        End Set
    End Property

    Friend Overrides Function TakeWrite() As String
        If Not written Then Return Nothing
        written = False
        Return Fit(Convert.ToString(currentValue, CultureInfo.InvariantCulture))
    End Function

    Friend Overrides Sub Read(ByVal text As String)
        If GetType(T) Is GetType(String) Then
            currentValue = CType(CObj(Fit(If(text, ""))), T)
        ElseIf text Is Nothing Then
            currentValue = Nothing
        Else
            currentValue = CType(Convert.ChangeType(text, GetType(T), CultureInfo.InvariantCulture), T)
        End If
    End Sub

    ''' <summary>A string offset holds at most Length characters.</summary>
    Private Function Fit(ByVal text As String) As String
        If Length > 0 AndAlso text.Length > Length Then Return text.Substring(0, Length)
        Return text
    End Function
End Class
