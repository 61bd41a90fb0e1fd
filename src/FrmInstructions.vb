''' <summary>
''' The window that the About button opens, showing the program's instructions.
''' </summary>
Public Class FrmInstructions

End Class
