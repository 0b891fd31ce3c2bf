Imports System.Windows.Forms
Imports FSUIPC

Namespace TrafficServices
Public Partial Class AI001_GettingAITraffic
    Inherits ctlExample

    Private Sub btnGetAITraffic_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Get the traffic from the connection
        Dim aiTraffic As AITrafficServices = FSUIPCConnection.AITrafficServices
        
        
        ' Refresh the cache and Then display all of the traffic 
        aiTraffic.RefreshAITrafficInformation()

		Dim allPlanes As List(Of AIPlaneInfo) = aiTraffic.AllTraffic

        ' Clearing first keeps repeated refreshes from listing each plane twice.
        lvTraffic.Items.Clear()

		For Each plane As AIPlaneInfo In allPlanes
            addToList(plane)
        Next   
    End Sub
    
    ' Add an individual plane to the list view.
    Private Sub addToList(ByVal plane As AIPlaneInfo)
        Dim item As ListViewItem = New ListViewItem()
        item.Text = plane.ATCIdentifier
        ' Sub-items must follow the column order State, From, To after the callsign text.
        item.SubItems.Add(plane.State.ToString())
        item.SubItems.Add(plane.DepartureICAO)
        item.SubItems.Add(plane.ArrivalICAO)
        ' The plane is kept on the item so a selection can show it without a lookup.
        item.Tag = plane

        Me.lvTraffic.Items.Add(item)

    End Sub

    ' Allow the user to click on a plane and see its properties on screen.
    Private Sub lvTraffic_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' The event also fires when the selection is cleared, for example by Items.Clear; the grid
        ' then keeps showing the last plane.
        If lvTraffic.SelectedItems.Count > 0 Then
            propertyGrid1.SelectedObject = lvTraffic.SelectedItems(0).Tag
        End If
    End Sub

    Public Sub New()
       
        Me.InitializeComponent()
    End Sub

    ' Once the user has connected then enable access to the button as a post-connection tasks
    Protected Overrides Sub onConnected()
        btnGetAITraffic.Enabled = True
    End Sub

    ' As we are closing the example down, mark this button as disabled.
    Public Overrides Sub StopExample()
        ' Undoes the enabling done in onConnected.
        btnGetAITraffic.Enabled = False
        MyBase.StopExample()
    End Sub
    
    ''' <summary>
    ''' Give back the reference pages for this example
    ''' </summary>
    ''' <value>The reference locations</value>
    Protected Overrides ReadOnly Property referencePages() As System.Collections.Generic.List(Of String)
        Get
            Return New List(Of String) _
                    ({ "classFSUIPC_1_1AITrafficServices.html", _
                    	"classFSUIPC_1_1AIPlaneInfo.html"})
        End Get
    End Property
    
End Class
End Namespace
