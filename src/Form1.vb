''' <summary>
''' The flight log window: BC003 lists the saved flights (or the pilots) in DGV_VOL.
''' </summary>
Public Class Form1

End Class
