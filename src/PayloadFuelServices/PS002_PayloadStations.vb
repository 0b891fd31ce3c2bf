' Reads the aircraft's payload stations through FSUIPC PayloadServices, lists each with its weight
' in the unit picked in cbxMassUnits, lets the user change the selected station's weight and
' writes the changes back. The read button refreshes the service and keeps its station list in
' payloadStations. populatePayloadStationList rebuilds the list view from that list, and
' configureScreen syncs the edit box with the current selection. Editing changes a station object
' and redraws the list, while the write button sends changes to the sim. Stopping clears the list
' and the selection.
Imports System.ComponentModel

Namespace PayloadFuelServices
Public Class PS002_PayloadStations
    Inherits FSUIPCExampleCode_VB.ctlExample
    Private Sub btnReadPayloadStations_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' RefreshData is called before PayloadStations is read, so the list is taken after a
        ' refresh.
        FSUIPC.FSUIPCConnection.PayloadServices.RefreshData()
        payloadStations = FSUIPC.FSUIPCConnection.PayloadServices.PayloadStations

        populatePayloadStationList()
    End Sub

    Private Sub populatePayloadStationList()
        lvPayloadStations.Items.Clear()
        If payloadStations IsNot Nothing Then

            'What units are we reporting in?
            Dim units As Char = cbxMassUnits.Text(0)

            ' The unit is picked by the combo text's first character, so "kg" and "kilograms" both
            ' match "k".
            For Each S As FSUIPC.FsPayloadStation In payloadStations

                Dim lvItem As New ListViewItem(S.Name)

                Dim Weight As String = ""
                ' A first character other than k, p, n or s leaves the weight column blank.
                Select Case units
                    Case "k"c
                        Weight = S.WeightKgs.ToString("F2") & " kg"
                    Case "p"c
                        Weight = S.WeightLbs.ToString("F2") & " lbs"
                    Case "n"c
                        Weight = S.WeightNewtons.ToString("F2") & " N"
                    Case "s"c
                        Weight = S.WeightSlugs.ToString("F2") & " slug"
                End Select

                lvItem.SubItems.Add(Weight)

                lvPayloadStations.Items.Add(lvItem)
            Next S

            ' Writing is enabled once any list has been shown and is only disabled through
            ' groupBox1 on stop.
            btnWritePayloadStations.Enabled = True

        End If

        ' The list items were just cleared, so there is no selection and this empties and disables
        ' the edit box.
        configureScreen()

    End Sub

    Private Sub configureScreen()

        If lvPayloadStations.SelectedIndices.Count > 0 Then

            grpEditBox.Enabled = True

            ' Rows were added in list order, so a list view index is also an index into
            ' payloadStations.
            Dim I As Integer = lvPayloadStations.SelectedIndices(0)
            Dim X As FSUIPC.FsPayloadStation = payloadStations(I)

            txtName.Text = X.Name

            Select Case cbxMassUnits.Text(0)
                Case "k"c
                    nudWeight.Value = CDec(X.WeightKgs)
                Case "p"c
                    nudWeight.Value = CDec(X.WeightLbs)
                Case "n"c
                    nudWeight.Value = CDec(X.WeightNewtons)
                Case "s"c
                    nudWeight.Value = CDec(X.WeightSlugs)
            End Select

        Else
            txtName.Text = ""
            nudWeight.Value = 0D
            grpEditBox.Enabled = False
        End If


    End Sub

    Private Sub btnSetNewWeight_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Reads the first selected index, so a station must still be selected when the button is
        ' clicked.
        Dim I As Integer = lvPayloadStations.SelectedIndices(0)
        Dim X As FSUIPC.FsPayloadStation = payloadStations(I)

        Select Case cbxMassUnits.Text(0)
            Case "k"c
                X.WeightKgs = CDbl(nudWeight.Value)
            Case "p"c
                X.WeightLbs = CDbl(nudWeight.Value)
            Case "n"c
                X.WeightNewtons = CDbl(nudWeight.Value)
            Case "s"c
                X.WeightSlugs = CDbl(nudWeight.Value)
        End Select

        ' Redrawing shows the new weight and drops the selection.
        populatePayloadStationList()

    End Sub

    Private Sub btnWritePayloadStations_Click(ByVal sender As Object, ByVal e As EventArgs)
        FSUIPC.FSUIPCConnection.PayloadServices.WriteChanges()
    End Sub

    ''' <summary>
    ''' Changing units only redraws the list from the same station values, now converted.
    ''' </summary>
    Private Sub cbxMassUnits_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        populatePayloadStationList()
    End Sub

    Private Sub lvPayloadStations_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        'We've selected a payload station in the list

        configureScreen()

    End Sub

    ''' <summary>
    ''' Nothing until the first read, and reset to Nothing when the example stops.
    ''' </summary>
    Private payloadStations As List(Of FSUIPC.FsPayloadStation) = Nothing

    Public Sub New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub 'New

    Protected Overrides Sub onConnected()
        'When we first connect to the sim
        groupBox1.Enabled = True
    End Sub

    Public Overrides Sub StopExample()
        'When we disconnect from FSUIPC, or FSUIPC disconnects from the sim.
        groupBox1.Enabled = False
        ' The cache and rows are cleared before configureScreen, so it finds no selection and
        ' resets the editor.
        payloadStations = Nothing
        lvPayloadStations.Items.Clear()
        configureScreen()

        MyBase.StopExample()
    End Sub

    Protected Overrides ReadOnly Property referencePages() As List(Of String)
        Get
            ' These are the reference page names shown for this example.
            Dim htmlPages As New List(Of String)
            htmlPages.Add("classFSUIPC_1_1PayloadServices.html")
            htmlPages.Add("classFSUIPC_1_1FsPayloadStation.html")
            Return htmlPages
        End Get
    End Property
End Class
End Namespace
