''' <summary>
''' The table window: Form1 loads a data or result file into workTable, which DataGridView1 shows.
''' </summary>
Public Class Form5
    Public workTable As DataTable
End Class
