Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

''' <summary>
''' The flight log database: Sample.db beside the program, made from Sample.sql when it is missing.
''' A query's failure is kept in Exception (empty when the last query worked), never thrown.
''' </summary>
Public Class DBControl

    Private Const ConnectionString As String = "Data Source=|DataDirectory|Sample.db"

    Private ReadOnly Params As New List(Of Object)

    ''' <summary>The rows of the last query.</summary>
    Public DBDT As New DataTable
    ''' <summary>The message of the last query's failure, empty when it worked.</summary>
    Public Exception As String = ""

    Public Sub New()
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        If Not IO.File.Exists(IO.Path.Combine(folder, "Sample.db")) Then
            ExecQuery(IO.File.ReadAllText(IO.Path.Combine(folder, "Sample.sql")))
        End If
    End Sub

    ''' <summary>
    ''' Adds a value for the next query. As with OLE DB, values go to the query's parameters by
    ''' position: the n-th value added fills the n-th parameter named in the query.
    ''' </summary>
    Public Sub AddParam(ByVal name As String, ByVal value As Object)
        Params.Add(value)
    End Sub

    ''' <summary>Runs the query with the values added since the last one, then forgets them.</summary>
    Public Sub ExecQuery(ByVal query As String)
        Exception = ""
        DBDT = New DataTable
        Try
            Using con As New SqliteConnection(ConnectionString), cmd As New SqliteCommand(query, con)
                Dim names = Regex.Matches(query, "@\w+").Cast(Of Match)().Select(Function(m) m.Value).ToList()
                For i As Integer = 0 To Math.Min(names.Count, Params.Count) - 1
                    cmd.Parameters.AddWithValue(names(i), Params(i))
                Next
                con.Open()
                Using reader As SqliteDataReader = cmd.ExecuteReader()
                    DBDT.Load(reader)
                End Using
            End Using
        Catch ex As System.Exception
            Exception = ex.Message
        Finally
            Params.Clear()
        End Try
    End Sub

End Class
