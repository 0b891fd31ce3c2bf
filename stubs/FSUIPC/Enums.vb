' Stand-in for the simulator link library: the controls and key modifiers that the examples send.

''' <summary>Simulator controls, by their control number.</summary>
Public Enum FsControl
    PAUSE_OFF = 66491
    Pushback_Toggle = 66483
    View_Zoom_Set = 65702
End Enum

''' <summary>Controls handled by the link module itself rather than by the simulator.</summary>
Public Enum FSUIPCControl
    LogShow = 1073
    LogHide = 1074
End Enum

''' <summary>Modifier keys sent with a key press; combine them by adding their values.</summary>
<Flags()> _
Public Enum SendModifierKeys
    Shift = 1
    Ctrl = 2
End Enum
