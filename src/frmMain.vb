Imports FSUIPC

''' <summary>
''' The main window: lists every example by its folder, hosts the chosen one and opens or closes the
''' connection to the simulator.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Every ctlExample subclass is listed in a tree, grouped by the last part of its namespace,
    ''' and the chosen one is built by reflection and hosted in the panel. The connected flag, set
    ''' only through showConnection, decides whether a newly chosen example starts at once, and
    ''' connecting or disconnecting starts or stops the hosted example to match. Before a new
    ''' example replaces the old one, the old one is stopped, removed and disposed. A lost link
    ''' reported by the example closes the connection and shows its message.
    ''' </summary>
    Private currentExample As ctlExample
    Private connected As Boolean

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Every class that inherits ctlExample is an example, listed under its folder's namespace
        Dim examples = From t In GetType(ctlExample).Assembly.GetTypes()
                       Where t.IsSubclassOf(GetType(ctlExample))
                       Order By t.Namespace, t.Name
        For Each t As Type In examples
            ' The folder is the text after the last dot, so namespace "App.Examples.Airports"
            ' gives "Airports"; with no dot, LastIndexOf returns -1 and the whole namespace is
            ' used.
            Dim folder As String = t.Namespace.Substring(t.Namespace.LastIndexOf("."c) + 1)
            If Not tvExamples.Nodes.ContainsKey(folder) Then tvExamples.Nodes.Add(folder, folder)
            ' The node is keyed by the full name, and its Tag holds the Type that AfterSelect
            ' creates; folder nodes get no Tag.
            tvExamples.Nodes(folder).Nodes.Add(t.FullName, t.Name).Tag = t
        Next
        tvExamples.ExpandAll()
    End Sub

    Private Sub tvExamples_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles tvExamples.AfterSelect
        ' Folder nodes have no Tag, so selecting one leaves the current example running.
        If e.Node.Tag Is Nothing Then Return
        If currentExample IsNot Nothing Then
            currentExample.StopExample()
            pnlExample.Controls.Remove(currentExample)
            currentExample.Dispose()
        End If
        currentExample = CType(Activator.CreateInstance(CType(e.Node.Tag, Type)), ctlExample)
        AddHandler currentExample.ConnectionLost, AddressOf example_ConnectionLost
        pnlExample.Controls.Add(currentExample)
        lstReferencePages.DataSource = currentExample.ReferencePageList
        If connected Then currentExample.StartExample()
    End Sub

    Private Sub btnConnect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnConnect.Click
        Try
            FSUIPCConnection.Open()
        Catch ex As FSUIPCException
            showConnection(False, ex.Message)
            Return
        End Try
        showConnection(True, "Connected")
        If currentExample IsNot Nothing Then currentExample.StartExample()
    End Sub

    Private Sub btnDisconnect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDisconnect.Click
        If currentExample IsNot Nothing Then currentExample.StopExample()
        FSUIPCConnection.Close()
        showConnection(False, "Disconnected")
    End Sub

    ''' <summary>
    ''' The example stopped itself before raising this event, so only the link and the status
    ''' display are reset here.
    ''' </summary>
    Private Sub example_ConnectionLost(ByVal message As String)
        FSUIPCConnection.Close()
        showConnection(False, "Disconnected: " & message)
    End Sub

    Private Sub showConnection(ByVal isConnected As Boolean, ByVal status As String)
        connected = isConnected
        btnConnect.Enabled = Not isConnected
        btnDisconnect.Enabled = isConnected
        lblConnectionStatus.ForeColor = If(isConnected, Color.Green, Color.Red)
        lblConnectionStatus.Text = status
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If currentExample IsNot Nothing Then currentExample.StopExample()
        FSUIPCConnection.Close()
    End Sub

End Class
