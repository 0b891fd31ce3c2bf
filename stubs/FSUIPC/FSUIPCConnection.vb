' Stand-in for the simulator link library's connection. The simulator is a folder of plain text
' files, named by the environment variable FSUIPC_SIM, else the folder sim beside the program;
' a missing folder means no simulator is running.
Imports System.Windows.Forms

Partial Public Class FSUIPCConnection

    ''' <summary>Where SendKeyToFS records the key and its modifiers.</summary>
    Private Const KeyOffset As Integer = &H3200
    Private Const KeyModifiersOffset As Integer = &H3204

    Private Shared ReadOnly offsets As New List(Of OffsetBase)
    Private Shared simFolder As String

    Friend Shared Sub Register(ByVal offset As OffsetBase)
        offsets.Add(offset)
    End Sub

    Public Shared Sub Open()
        Dim folder As String = Environment.GetEnvironmentVariable("FSUIPC_SIM")
        If String.IsNullOrEmpty(folder) Then folder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sim")
        If Not Directory.Exists(folder) Then
            Throw New FSUIPCException("FSUIPC Error #2: FSUIPC_ERR_NOFS. No flight simulator is running (no folder " & folder & ").")
        End If
        simFolder = folder
    End Sub

    Public Shared Sub Close()
        simFolder = Nothing
    End Sub

    ''' <summary>The path of one of the simulator's files; throws when no connection is open or the simulator has gone.</summary>
    Friend Shared Function SimFile(ByVal name As String) As String
        If simFolder Is Nothing Then Throw New FSUIPCException("FSUIPC Error #9: FSUIPC_ERR_NOTOPEN. The connection to FSUIPC is not open.")
        If Not Directory.Exists(simFolder) Then Throw New FSUIPCException("FSUIPC Error #12: FSUIPC_ERR_SENDMSG. The flight simulator has closed.")
        Return Path.Combine(simFolder, name)
    End Function

    ''' <summary>
    ''' Sends the values set since the last Process, then reads back every offset that is not
    ''' write-only. Offsets declared with a group name wait for a Process of that group.
    ''' </summary>
    Public Shared Sub Process()
        Dim area As New OffsetArea(SimFile("offsets.txt"))
        Dim ungrouped = offsets.Where(Function(o) o.Group Is Nothing).ToList()
        For Each o As OffsetBase In ungrouped
            Dim text As String = o.TakeWrite()
            If text IsNot Nothing Then area.Write(o.Address, text)
        Next
        area.Save()
        For Each o As OffsetBase In ungrouped.Where(Function(x) Not x.IsWriteOnly)
            o.Read(area.Read(o.Address))
        Next
    End Sub

    ''' <summary>Sends a control with its parameter: the parameter goes to 0x3114, the control to 0x3110.</summary>
    Public Shared Sub SendControlToFS(ByVal control As Integer, ByVal parameter As Integer)
        Dim area As New OffsetArea(SimFile("offsets.txt"))
        area.Write(&H3114, parameter.ToString(CultureInfo.InvariantCulture))
        area.Write(&H3110, control.ToString(CultureInfo.InvariantCulture))
        ' As the simulator does, PAUSE_OFF takes the pause off
        If control = FsControl.PAUSE_OFF Then area.Write(&H262, "0")
        area.Save()
    End Sub

    Public Shared Sub SendControlToFS(ByVal control As FsControl, ByVal parameter As Integer)
        SendControlToFS(CInt(control), parameter)
    End Sub

    Public Shared Sub SendControlToFS(ByVal control As FSUIPCControl, ByVal parameter As Integer)
        SendControlToFS(CInt(control), parameter)
    End Sub

    Public Shared Sub SendKeyToFS(ByVal key As Keys, ByVal form As Form)
        SendKeyToFS(key, 0, form)
    End Sub

    ''' <summary>Sends a key press to the simulator, then gives the focus back to the form.</summary>
    Public Shared Sub SendKeyToFS(ByVal key As Keys, ByVal modifiers As SendModifierKeys, ByVal form As Form)
        Dim area As New OffsetArea(SimFile("offsets.txt"))
        area.Write(KeyModifiersOffset, CInt(modifiers).ToString(CultureInfo.InvariantCulture))
        area.Write(KeyOffset, CInt(key).ToString(CultureInfo.InvariantCulture))
        area.Save()
        If form IsNot Nothing Then form.Activate()
    End Sub

End Class
