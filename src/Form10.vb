''' <summary>
''' The text window: Form1 shows a project's text files, such as its analysis parameters, in TextBox1.
''' </summary>
Public Class Form10
End Class
