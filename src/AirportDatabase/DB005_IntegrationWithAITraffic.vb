Imports FSUIPC
Imports System.Windows.Forms

Namespace AirportDatabase
Public Partial Class DB005_IntegrationWithAITraffic
    Inherits ctlExample

    ''' <summary>
    ''' Attempt to load the airport database
    ''' </summary>
    Private Sub btnLoad_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Attempt to load the database
        txtDBLoaded.Text = "Loading..."
        ' Lets the "Loading..." text repaint before Load blocks the UI thread.
        Application.DoEvents
        FSUIPCConnection.AirportsDatabase.Load()
        ' Runs whether or not Load succeeded; IsLoaded decides what the screen shows.
        configureScreen()
    End Sub

    ''' <summary>
    ''' Update the AI Traffic and show a "lite" general purpose DataGridView with this data..
    ''' </summary>
    Private Sub btnUpdateAITraffic_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Refresh first so the departures read below reflect current traffic.
        FSUIPCConnection.AITrafficServices.RefreshAITrafficInformation()
        'Then get the airport that the user has entered
        Dim curAirport As FsAirport = FSUIPCConnection.AirportsDatabase.Airports(txtICAO.Text.ToUpper())
        ' When the entered code matches no airport, the grid keeps its previous rows.
        If (curAirport IsNot Nothing) Then
            DGV_VOL.DataSource = curAirport.AITrafficDepartures
        End If
    End Sub
    
    ''' <summary>
    ''' Update the Text on the screen to show how many airports are loaded.
    ''' </summary>
    Private Sub configureScreen()
        Dim APDB As AirportsDatabase = FSUIPCConnection.AirportsDatabase
        Dim loaded As Boolean = APDB.IsLoaded

        ' The database is loaded once; the traffic button needs it, so that button is enabled only
        ' when loaded.
        btnLoad.Enabled = Not loaded
        txtDBLoaded.Text  = If(loaded, ("Database Loaded (" + APDB.Airports.Count.ToString() + " Airports)"), "Database Not Loaded")
        txtDBLoaded.BackColor  = If(loaded, Color.LightGreen, Color.LightPink)
        btnUpdateAITraffic.Enabled = loaded
    End Sub
    
    ''' <summary>
    ''' Designer automatic constructor generation
    ''' </summary>
    Public Sub New()
        Me.InitializeComponent()

        ' Without this, every public property of the bound items would get a column; only the four
        ' below are wanted.
        DGV_VOL.AutoGenerateColumns  = False
        ' Setup the columns
        Dim columns As DataGridViewColumnCollection = DGV_VOL.Columns
        columns.Add(createColumn("ATCIdentifier",	150))
        columns.Add(createColumn("State",			160))
        columns.Add(createColumn("ArrivalAirportInfo",240))
        columns.Add(createColumn("GateInfo",			200))
    End Sub


    ''' <summary>
    ''' Code is setup so that it will run automatically assuming that properly mapped Members
    ''' are passed.
    ''' </summary>
    Private Function createColumn(ByVal propertyName As String, ByVal width As Integer) As DataGridViewColumn
        Dim nColumn As DataGridViewColumn = New DataGridViewTextBoxColumn()

   		' Must match a property name of the bound items exactly, or the column stays empty.
   		nColumn.DataPropertyName = propertyName
		nColumn.HeaderText 						 = propertyName		' This is the Text
		nColumn.Name 							 = propertyName		' Just an internal property
        nColumn.ReadOnly  						 = True
		nColumn.Resizable 						 = DataGridViewTriState.[True] 
        nColumn.Width 							 = width

        Return nColumn
    End Function
    
    ''' <summary>
    ''' Once we are connected we can then perform all of the connection configuration logic that we need 
    ''' </summary>
    Protected Overrides Sub onConnected()
        MyBase.onConnected()
         ' Sets the buttons from the database state once a connection exists.
         configureScreen()
    End Sub

    Protected Overrides ReadOnly Property referencePages() As System.Collections.Generic.List(Of String)
        Get
            Return New List(Of String) _
                    ({ "classFSUIPC_1_1AirportsDatabase.html", _
                       "classFSUIPC_1_1FsAirportCollection.html", _
                       "classFSUIPC_1_1FsAirport.html", _
                       "classFSUIPC_1_1AITrafficServices.html", _
                       "classFSUIPC_1_1AIPlaneInfo.html" })
        End Get
    End Property

End Class
End Namespace
