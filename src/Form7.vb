''' <summary>
''' The running-status window: TextBox1 holds the output of the analysis engine's run.
''' </summary>
Public Class Form7
End Class
