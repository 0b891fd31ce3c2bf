' Mirrors three simulator values on the form and lets the user change them through FSUIPC offsets.
' Each timer tick calls FSUIPCConnection.Process, which exchanges the declared offsets with the
' simulator. The tick then shows the avionics and pause states in two check boxes and the
' altimeter setting in millibars. The click handlers only set offset values, which reach the
' simulator at the next Process call.
Imports FSUIPC
Namespace BasicConcepts
Partial Public Class BC004_WritingOffsets
    Inherits ctlExample

    Dim avionicsMaster As New Offset(Of UInt32)(&H2E80)


    Dim simPaused As New Offset(Of UInt16)(&H264)


    ''' <summary>
    ''' True makes this offset write-only, so Process sends it without reading it back; the
    ''' displayed pause state comes from simPaused.
    ''' </summary>
    Dim pauseControl As New Offset(Of UInt16)(&H262, True)

    ''' <summary>
    ''' Holds millibars times 16.
    ''' </summary>
    Dim altimeterPressure As New Offset(Of UInt16)(&H330)

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub timerMain_Tick(ByVal sender As Object, ByVal e As EventArgs)
        ' Process runs before the reads so the values are current.
        FSUIPCConnection.Process()


        '---- Avionics master
        If (avionicsMaster.Value = 1) Then
            chkAvionics.Checked = True
            chkAvionics.ForeColor = System.Drawing.Color.Red
            chkAvionics.Text = "ON"
        ElseIf (avionicsMaster.Value = 0) Then
            chkAvionics.Checked = False
            chkAvionics.ForeColor = System.Drawing.Color.Gray
            chkAvionics.Text = "OFF"
        End If
      
        '---- Paused
        If (simPaused.Value = 1) Then
            chkPause.Checked = True
            chkPause.ForeColor = System.Drawing.Color.Red
            chkPause.Text = "Paused"
        ElseIf (simPaused.Value = 0) Then
            chkPause.Checked = False
            chkPause.ForeColor = System.Drawing.Color.Gray
            chkPause.Text = "Not paused"
        End If

        '----- Altimeter press.
        Dim alt As Double = altimeterPressure.Value / 16.0
        ' A raw 16212 shows as 1013.25.
        txtAltimeterPressure.Text = alt.ToString("F2")

    End Sub

    Private Sub chkAvionics_Click(ByVal sender As Object, ByVal e As EventArgs)
        If (chkAvionics.Checked = True) Then
            avionicsMaster.Value = 1
        Else
            avionicsMaster.Value = 0
        End If
    End Sub


    Private Sub chkPause_Click(ByVal sender As Object, ByVal e As EventArgs)
        If (chkPause.Checked = True) Then
            pauseControl.Value = 1
        Else
            pauseControl.Value = 0
        End If
    End Sub

    Private Sub btnSetStandardPressure_Click(ByVal sender As Object, ByVal e As EventArgs)
        'Set the pressure for MSL to be 1013.25
        Dim pressure As Double = 1013.25 * 16.0
        ' 1013.25 × 16 is exactly 16212, so truncation loses nothing.
        altimeterPressure.Value = CUShort(Math.Truncate(pressure))
    End Sub

    Protected Overrides ReadOnly Property referencePages() As List(Of String)
        Get
            Dim rv As New List(Of String)
            rv.Add("classFSUIPC_1_1FSUIPCConnection.html")
            Return rv
        End Get
    End Property

End Class
End Namespace
