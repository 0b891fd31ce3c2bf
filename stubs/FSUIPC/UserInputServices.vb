' Stand-in for the simulator link library's user input services: joystick button presses and the
' simulator's menu. The buttons' states are the file buttons.txt of the simulator's folder, which a
' person edits; the menu is the file menu.txt, where the items the program adds are written and
' where a person selects one.

''' <summary>Which changes of a button's state raise ButtonPressed.</summary>
Public Enum StateChange
    Pressed
    Either
End Enum

Public Class UserInputButtonEventArgs
    Inherits EventArgs

    ''' <summary>The ID given to AddJoystickButtonPress.</summary>
    Public ReadOnly Property ID As String
    ''' <summary>True when the button was pressed, False when it was released.</summary>
    Public ReadOnly Property ButtonState As Boolean

    Friend Sub New(ByVal id As String, ByVal buttonState As Boolean)
        Me.ID = id
        Me.ButtonState = buttonState
    End Sub
End Class

Public Class UserInputMenuEventArgs
    Inherits EventArgs

    ''' <summary>The ID given to AddMenuItem or AddSubMenuItem.</summary>
    Public ReadOnly Property ID As String

    Friend Sub New(ByVal id As String)
        Me.ID = id
    End Sub
End Class

Partial Public Class FSUIPCConnection
    Public Shared ReadOnly Property UserInputServices As UserInputServices = New UserInputServices()
End Class

Public Class UserInputServices

    Private Const ButtonsFile As String = "buttons.txt"
    Private Const MenuFile As String = "menu.txt"
    Private Const Selected As String = "selected="

    ''' <summary>A joystick button the program listens to, with its state at the last check.</summary>
    Private Class ButtonWatch
        Public ID As String
        Public Joystick As Integer
        Public Button As Integer
        Public Change As StateChange
        Public LastState As Boolean
    End Class

    ''' <summary>An item the program added to the simulator's menu; ParentID is Nothing for a top item.</summary>
    Private Class MenuItem
        Public ID As String
        Public ParentID As String
        Public Text As String
        Public PauseSim As Boolean
    End Class

    Private ReadOnly buttons As New List(Of ButtonWatch)
    Private ReadOnly menuItems As New List(Of MenuItem)

    Public Event ButtonPressed As EventHandler(Of UserInputButtonEventArgs)
    Public Event MenuSelected As EventHandler(Of UserInputMenuEventArgs)

    ''' <summary>Listens to a joystick button; its state now is the starting point for the changes.</summary>
    Public Sub AddJoystickButtonPress(ByVal id As String, ByVal joystick As Integer, ByVal button As Integer, ByVal stateChange As StateChange)
        RemoveJoystickButtonPress(id)
        Dim states = ReadButtons()
        buttons.Add(New ButtonWatch With {.ID = id, .Joystick = joystick, .Button = button, .Change = stateChange,
                                          .LastState = states.Contains(Tuple.Create(joystick, button))})
    End Sub

    Public Sub RemoveJoystickButtonPress(ByVal id As String)
        buttons.RemoveAll(Function(b) b.ID = id)
    End Sub

    Public Sub AddMenuItem(ByVal id As String, ByVal text As String, ByVal pauseSim As Boolean)
        menuItems.Add(New MenuItem With {.ID = id, .Text = text, .PauseSim = pauseSim})
        WriteMenu()
    End Sub

    Public Sub AddSubMenuItem(ByVal id As String, ByVal parentId As String, ByVal text As String)
        menuItems.Add(New MenuItem With {.ID = id, .ParentID = parentId, .Text = text})
        WriteMenu()
    End Sub

    ''' <summary>Takes an item out of the simulator's menu, with its sub items.</summary>
    Public Sub RemoveMenuItem(ByVal id As String)
        menuItems.RemoveAll(Function(m) m.ID = id OrElse m.ParentID = id)
        WriteMenu()
    End Sub

    ''' <summary>Writes the program's items to the simulator's menu again, in case they were lost.</summary>
    Public Sub KeepMenuItemsAlive()
        WriteMenu()
    End Sub

    ''' <summary>
    ''' Raises ButtonPressed for each button whose state changed since the last check (a release
    ''' only when it listens to Either), and MenuSelected for an item selected since the last check.
    ''' </summary>
    Public Sub CheckForInput()
        If buttons.Count > 0 Then
            Dim states = ReadButtons()
            For Each b As ButtonWatch In buttons.ToList()
                Dim pressed As Boolean = states.Contains(Tuple.Create(b.Joystick, b.Button))
                If pressed = b.LastState Then Continue For
                b.LastState = pressed
                If pressed OrElse b.Change = StateChange.Either Then RaiseEvent ButtonPressed(Me, New UserInputButtonEventArgs(b.ID, pressed))
            Next
        End If
        If menuItems.Count > 0 Then
            Dim file As String = FSUIPCConnection.SimFile(MenuFile)
            If Not IO.File.Exists(file) Then Return
            Dim lines = IO.File.ReadAllLines(file)
            Dim i As Integer = Array.FindIndex(lines, Function(l) l.StartsWith(Selected))
            If i < 0 Then Return
            Dim id As String = lines(i).Substring(Selected.Length).Trim()
            If id = "" Then Return
            ' The selection is taken once: the menu closes
            lines(i) = Selected
            IO.File.WriteAllLines(file, lines)
            Dim item = menuItems.FirstOrDefault(Function(m) m.ID = id)
            If item Is Nothing Then Return
            If item.PauseSim Then
                Dim area As New OffsetArea(FSUIPCConnection.SimFile("offsets.txt"))
                area.Write(&H262, "1")
                area.Save()
            End If
            RaiseEvent MenuSelected(Me, New UserInputMenuEventArgs(id))
        End If
    End Sub

    ''' <summary>The pressed buttons of buttons.txt: lines "joystick button state", state 1 = pressed.</summary>
    Private Function ReadButtons() As HashSet(Of Tuple(Of Integer, Integer))
        Dim pressed As New HashSet(Of Tuple(Of Integer, Integer))
        Dim file As String = FSUIPCConnection.SimFile(ButtonsFile)
        If Not IO.File.Exists(file) Then Return pressed
        For Each line As String In IO.File.ReadAllLines(file)
            Dim f = line.Split({" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If line.StartsWith("#") OrElse f.Length < 3 Then Continue For
            If f(2) = "1" Then pressed.Add(Tuple.Create(CInt(f(0)), CInt(f(1))))
        Next
        Return pressed
    End Function

    ''' <summary>
    ''' Writes the simulator's menu: the program's items as "id=text" (sub items indented under their
    ''' parent), and the selection line, kept as it was.
    ''' </summary>
    Private Sub WriteMenu()
        Dim file As String = FSUIPCConnection.SimFile(MenuFile)
        Dim selection As String = Selected
        If IO.File.Exists(file) Then
            selection = If(IO.File.ReadAllLines(file).FirstOrDefault(Function(l) l.StartsWith(Selected)), Selected)
        End If
        Dim lines As New List(Of String) From {
            "# The simulator's menu: the items the program added, ""id=text"", sub items indented under",
            "# their parent; ""(pauses)"": selecting it pauses the simulator.",
            "# To select an item, write its id after ""selected="" (e.g. selected=Start).",
            selection}
        For Each m As MenuItem In menuItems.Where(Function(x) x.ParentID Is Nothing)
            lines.Add(m.ID & "=" & m.Text & If(m.PauseSim, " (pauses)", ""))
            For Each s As MenuItem In menuItems.Where(Function(x) x.ParentID = m.ID)
                lines.Add("    " & s.ID & "=" & s.Text)
            Next
        Next
        IO.File.WriteAllLines(file, lines)
    End Sub

End Class
