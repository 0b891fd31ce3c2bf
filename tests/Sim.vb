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
        WriteFile("offsets.txt", offsets)
        Environment.SetEnvironmentVariable("FSUIPC_SIM", Folder)
        Main.Show()
    End Sub

    ''' <summary>Writes one of the stand-in's files in the folder, a line each.</summary>
    Public Sub WriteFile(ByVal name As String, ParamArray lines() As String)
        File.WriteAllLines(Path.Combine(Folder, name), lines)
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

    ''' <summary>Runs the message loop (timers included) until the condition holds, for at most the given seconds (5).</summary>
    Public Shared Function Until(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 5) As Boolean
        Dim limit = DateTime.Now.AddSeconds(seconds)
        Do Until condition() OrElse DateTime.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    ''' <summary>The texts of the dialogs answered so far, in turn.</summary>
    Public ReadOnly Said As New List(Of String)

    ''' <summary>
    ''' Answers the next dialogs the code opens in turn with the given results: a timer started before
    ''' the click finds each open dialog, keeps its text in Said and closes it.
    ''' </summary>
    Public Sub Answer(ByVal ParamArray results() As DialogResult)
        Dim left As New Queue(Of DialogResult)(results)
        Dim t As New Timer() With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.DialogResult = DialogResult.None)
                               If dialog Is Nothing Then Return
                               ' Mono's message box draws its text itself and keeps it in a field
                               Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                               Said.Add(If(text Is Nothing, dialog.Text, CStr(text.GetValue(dialog))))
                               dialog.DialogResult = left.Dequeue()
                               If left.Count = 0 Then t.Stop()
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
