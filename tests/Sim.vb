''' <summary>
''' Test helpers: a stand-in simulator folder of the test's own, the main window as the program
''' starts it, and pumping of its message loop.
''' </summary>
Public Class Sim
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "fsuipc-sim-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Main As New frmMain()

    ''' <summary>Makes the folder with the given offsets ("address=value" lines) and points the stand-in at it.</summary>
    Public Sub New(ParamArray offsets() As String)
        Directory.CreateDirectory(Folder)
        File.WriteAllLines(Path.Combine(Folder, "offsets.txt"), offsets)
        Environment.SetEnvironmentVariable("FSUIPC_SIM", Folder)
        Main.Show()
    End Sub

    Public Function Find(Of T As Control)(ByVal name As String) As T
        Return CType(Main.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>Chooses an example in the main window's list, as a user does; returns it.</summary>
    Public Function Open(ByVal folder As String, ByVal example As Type) As ctlExample
        Dim tv = Find(Of TreeView)("tvExamples")
        tv.SelectedNode = tv.Nodes(folder).Nodes(example.FullName)
        Return Find(Of Panel)("pnlExample").Controls.OfType(Of ctlExample)().Single()
    End Function

    Public Sub Connect()
        Find(Of Button)("btnConnect").PerformClick()
    End Sub

    ''' <summary>Clicks a button, or a check box, which has no PerformClick, as a mouse click does.</summary>
    Public Sub Click(ByVal name As String)
        Dim c = Find(Of ButtonBase)(name)
        If TypeOf c Is IButtonControl Then
            CType(c, IButtonControl).PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        End If
    End Sub

    ''' <summary>The value of an offset in the folder's offsets file, Nothing when it isn't there.</summary>
    Public Function Offset(ByVal address As String) As String
        Dim line = File.ReadAllLines(Path.Combine(Folder, "offsets.txt")).FirstOrDefault(Function(l) l.StartsWith(address & "="))
        Return If(line Is Nothing, Nothing, line.Substring(address.Length + 1))
    End Function

    ''' <summary>Runs the message loop (timers included) until the condition holds, for at most 5 s.</summary>
    Public Shared Function Until(ByVal condition As Func(Of Boolean)) As Boolean
        Dim limit = DateTime.Now.AddSeconds(5)
        Do Until condition() OrElse DateTime.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    ''' <summary>
    ''' Answers the next dialog the code opens: a timer started before the click finds the open
    ''' dialog, keeps its text in DialogText and closes it with the given result.
    ''' </summary>
    Public DialogText As String
    Public Sub Answer(ByVal result As DialogResult)
        Dim t As New Timer() With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                               If dialog Is Nothing Then Return
                               t.Stop()
                               ' Mono draws a message box's text itself and keeps it in a field of the dialog
                               DialogText = String.Join(" ", dialog.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                                                          Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) f.GetValue(dialog)))
                               dialog.DialogResult = result
                           End Sub
        t.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Close()
        Main.Dispose()
        Environment.SetEnvironmentVariable("FSUIPC_SIM", Nothing)
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
    End Sub
End Class
